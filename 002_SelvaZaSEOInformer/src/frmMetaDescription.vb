''' <summary>
''' Dialog for editing a meta description: the caller sets SEODescription, and after OK reads the
''' edited text back from the same property. OK is enabled only once the user has edited the text,
''' and a label shows the live character count.
''' </summary>
Public Class frmMetaDescription


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Public Property SEODescription() As String
        Get
            Return txtDescription.Text
        End Get
        Set(ByVal value As String)
            txtDescription.Text = value
            ' Clearing Modified after the assignment means text set from code does not count as an
            ' edit, so OK starts disabled.
            txtDescription.Modified = False
            EnableControls()
        End Set
    End Property

    Private Sub EnableControls()
        ' Modified stays True even if the user types the original text back, so OK remains
        ' enabled.
        OK_Button.Enabled = txtDescription.Modified
    End Sub

    Private Sub DisplayDescriptionChars()
        ' For example, a 155-character description shows "(155 characters)".
        lblDescriptionCharacters.Text = String.Format("({0} characters)", txtDescription.Text.Length)
    End Sub

    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        EnableControls()
        DisplayDescriptionChars()
    End Sub

    Private Sub frmMetaDescription_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' select the text
        txtDescription.SelectAll()
        ' This runs on every activation, so returning to the dialog selects all the text again.
        txtDescription.Focus()
    End Sub

End Class
