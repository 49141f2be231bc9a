''' <summary>
''' Stores activation and a 30-day demo start in user settings, saving after each change; DemoDays
''' sets the start on first call, while FirstDate's year is 1961.
''' </summary>
Public Class Activation
    Public Shared Sub Activate(ByVal activated As Boolean, ByVal productKey As String, ByVal email As String)
        My.Settings.ProductKey = productKey
        My.Settings.user = email
        My.Settings.Activated = activated
        My.Settings.Save()
    End Sub

    Public Shared Sub ResetDemo(ByVal email As String)
        My.Settings.user = email
        My.Settings.FirstDate = Now.Date
        My.Settings.Save()
    End Sub

    Public Shared Function IsActived() As Boolean
        Return My.Settings.Activated
    End Function

    Public Shared Function DemoDays() As Integer
        If My.Settings.FirstDate.Year = 1961 Then
            My.Settings.FirstDate = Now.Date
            My.Settings.Save()
        End If

        ' Counting to tomorrow counts today: a demo started today gives 1, leaving 29.
        Dim val As Long = DateDiff(DateInterval.Day, My.Settings.FirstDate, Now.AddDays(1))

        ' Outside 1 to 29 no Return runs, so the function yields 0.
        If val > 0 AndAlso val < 30 Then
            Return 30 - val
        End If
    End Function
End Class
