Imports System.Windows.Forms

Public Class frmAbout

    Public GoToWebSite As Boolean
    Public showPageAnalyzer As Boolean

    ''' <summary>
    ''' Clicking the form background closes it without touching either flag.
    ''' </summary>
    Private Sub frmAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Me.Close()
    End Sub


    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        labelCopyright.Text = My.Application.Info.Copyright
        Me.Focus()
    End Sub

    Private Sub linkWebSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkWebSite.Click
        ' The flag is set before Close so it is already in place when the caller inspects the form
        ' after it closes.
        GoToWebSite = True
        Me.Close()
    End Sub

    Private Sub linkPageAnalyzer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkPageAnalyzer.Click
        ' The caller reads this flag after the form closes and asks for the page to analyse.
        showPageAnalyzer = True
        Me.Close()
    End Sub
End Class
