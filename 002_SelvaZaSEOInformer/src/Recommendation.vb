''' <summary>
''' What a measure is recommended to be. Test gives Pass when a value meets it and Fail when not.
''' </summary>
Public Class Recommendation

    Private _isDefault As Boolean

    Public Sub New(ByVal isDefault As Boolean)
        _isDefault = isDefault
    End Sub

    ''' <summary>
    ''' True when the recommendation comes from the "default" expert and engine.
    ''' </summary>
    Public ReadOnly Property IsDefault() As Boolean
        Get
            Return _isDefault
        End Get
    End Property

    Public ReadOnly Property Pass() As Boolean
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property Fail() As Boolean
        Get
            Return False
        End Get
    End Property

End Class
