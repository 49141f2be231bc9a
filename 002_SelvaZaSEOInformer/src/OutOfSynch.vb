''' <summary>
''' Two exception types; catching SettingsOutOfSynchException also catches the derived
''' OutOfSynchException.
''' </summary>
Public Class SettingsOutOfSynchException
    Inherits Exception
    Public Sub New()
        MyBase.new()
    End Sub

End Class
Public Class OutOfSynchException
    Inherits SettingsOutOfSynchException
End Class
