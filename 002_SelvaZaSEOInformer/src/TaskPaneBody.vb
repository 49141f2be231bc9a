Public Class TaskPaneBody

    Inherits TaskPaneBase

#Region " Declarations "

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Page Body"
        End Get
    End Property
    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "page_body_panel"
        End Get
    End Property
    Protected Overrides Function GetLayoutPanel() As TableLayoutPanel

        ' Must be overriden by Derived class so that the base class can provide TableLayoutPanel
        ' specific extended capabilities.

        Return Me.tblStats

    End Function
#End Region

    Friend Overrides Sub LoadPanelContent()

        ' With no stats loaded, the preview keeps its previous text, but the base class load still
        ' runs.
        If Not IsNothing(toolWindow.PageStats) Then
            toolWindow.LoadRTF(rtxtPageBody, toolWindow.PageStats.PageBodyBeginning, toolWindow.SelectedKeyword, SEOInformerControl.KeywordMatchType.fullMatchOnly)
        End If

        MyBase.LoadPanelContent()

    End Sub

#Region " Misc. Functions.. "


    Protected Overrides Function GetElements() As String()

        ' Must be overriden by Derived class so that the base class can create a hashtable of 
        ' control references that can be accessible on base class events. E.g. TextBoxBase, on text changed.

        Dim strElements(7) As String

        ' Each index matches a tblStats row. Row 0 holds the "Actual"/"Recommended" headers, so it
        ' gets no element name, and the order must follow the rows laid out in the designer.
        strElements(0) = String.Empty
        strElements(1) = "body_word_count"
        strElements(2) = "body_character_count"
        strElements(3) = "body_keyword_frequency"
        strElements(4) = "body_keyword_density"
        strElements(5) = "body_keyword_prominence"
        strElements(6) = "body_keyword_in_beginning"
        strElements(7) = "body_keyword_in_end"

        Return strElements

    End Function

#End Region

#Region " Handlers... "

    Private Sub lnkViewBody_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewBody.LinkClicked

        ' When link is clicked on the TaskPaneBody.vb, we will display page body in a dialog box.

        Using frmContainer As New frmBodyText
            ' Loads the whole body, unlike the pane preview, which only gets PageBodyBeginning.
            ' With no stats loaded the dialog opens empty. The Using block disposes the dialog
            ' once ShowDialog returns.
            If Not IsNothing(toolWindow.PageStats) Then
                toolWindow.LoadRTF(frmContainer.RichTextBox1, toolWindow.PageStats.PageBody, toolWindow.SelectedKeyword, SEOInformerControl.KeywordMatchType.fullMatchOnly)
            End If
            frmContainer.ShowDialog(Me)
        End Using

    End Sub
#End Region

End Class
