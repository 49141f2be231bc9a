''' <summary>
''' A dialog for editing meta keywords: setting SEOMetaKeywords disables OK, each later edit
''' re-enables it and refreshes the count label, and OK or Cancel sets the dialog result and closes.
''' </summary>
Public Class frmMetaKeywords

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Public Property SEOMetaKeywords() As String
        Get
            Return txtKeywords.Text
        End Get
        Set(ByVal value As String)
            txtKeywords.Text = value
            ' Loaded text counts as unchanged, so OK stays disabled until the user edits.
            txtKeywords.Modified = False
            OK_Button.Enabled = False
        End Set
    End Property

    Private Sub txtKeywords_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKeywords.TextChanged
        OK_Button.Enabled = txtKeywords.Modified
        ' The keyword count comes from Globals.GetKeywordCount, while the character count is the
        ' raw text length, with spaces and separators included.
        lblKeywordsCount.Text = String.Format("({0} keywords, {1} characters)", Globals.GetKeywordCount(txtKeywords.Text), txtKeywords.Text.Length)
    End Sub

End Class
