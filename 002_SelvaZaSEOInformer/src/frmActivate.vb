''' <summary>
''' Sends the product key and e-mail address to the licence server; its answer decides whether the
''' product is activated.
''' </summary>
Public Class frmActivate

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            webManager.ActivateProduct(txtProductKey.Text.Trim(), txtEmail.Text.Trim())
            Activation.Activate(True, txtProductKey.Text.Trim(), txtEmail.Text.Trim())
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Activation.Activate(False, txtProductKey.Text.Trim(), txtEmail.Text.Trim())
            lblStatus.Text = ex.Message & If(ex.InnerException Is Nothing, String.Empty, ": " & ex.InnerException.Message)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
