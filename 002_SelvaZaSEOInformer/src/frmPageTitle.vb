''' <summary>
''' Edits a page title in a dialog: the caller assigns SEOTitle, OK stays disabled until the user
''' changes the text, and a label shows the title's length.
''' </summary>
Public Class frmPageTitle

#Region " Public Methods "

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Public Property SEOTitle() As String
        Get
            Return txtTitle.Text
        End Get
        Set(ByVal value As String)
            txtTitle.Text = value
            ' Cleared after assigning so the preset value doesn't count as an edit.
            txtTitle.Modified = False
            EnableControls()
        End Set
    End Property
#End Region

#Region " Private Methods "

    Private Sub EnableControls()
        ' Any user edit enables OK, even one that restores the original text.
        OK_Button.Enabled = txtTitle.Modified
    End Sub

    Private Sub DisplayTitleChars()
        ' For example, "Home page" shows "(9 characters)".
        lblTitleCharacters.Text = String.Format("({0} characters)", txtTitle.Text.Length)
    End Sub

    Private Sub txtTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTitle.TextChanged
        EnableControls()
        DisplayTitleChars()
    End Sub

    Private Sub frmPageTitle_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so typing replaces the whole title.
        txtTitle.SelectAll()
        txtTitle.Focus()
    End Sub

#End Region


End Class
