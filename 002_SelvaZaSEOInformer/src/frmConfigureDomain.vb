''' <summary>
''' A dialog for entering a domain name: OK and Cancel each set the dialog result before closing,
''' and DomainName writes the text box as given but reads it back trimmed.
''' </summary>
Public Class frmConfigureDomain

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Public Property DomainName() As String
        Get
            Return txtDomainName.Text.Trim()
        End Get
        Set(ByVal value As String)
            txtDomainName.Text = value
        End Set
    End Property

End Class
