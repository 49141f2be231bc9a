''' <summary>
''' Shows a page's meta keywords and their keyword statistics in a pane built on a shared base pane.
''' SetupPanelView picks which controls show from two facts: whether the page has meta keywords and
''' whether the SEO control is present. LoadPanelContent fills the rich text box with the keywords,
''' highlighting the selected keyword on full matches only, and then lets the base class load the
''' rest. The edit link opens a dialog whose result is written to the page's stored data, after
''' which the page stats are reloaded.
''' </summary>
Public Class TaskPaneMetaKeywords
    Inherits TaskPaneBase

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Meta Keywords"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "meta_keywords_panel"
        End Get
    End Property

    Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return Me.tblStats
    End Function

    Protected Overrides Function GetElements() As String()
        ' The bound 6 gives seven slots, indices 0 through 6, one tag per entry.
        Dim elements(6) As String
        elements(0) = String.Empty                                    'label doesn't have tag
        elements(1) = "meta_keywords_word_count"
        elements(2) = "meta_keywords_character_count"
        elements(3) = "meta_keywords_keyword_frequency"
        elements(4) = "meta_keywords_keyword_density"
        elements(5) = "meta_keywords_keyword_prominence"
        elements(6) = "meta_keywords_InBody"

        Return elements
    End Function

    Protected Overrides Sub SetupPanelView()    'use this to decide which panels will be visible based on the information
        Dim bHasMetaKeywords As Boolean = Not String.IsNullOrEmpty(toolWindow.PageStats.PageMetaKeywords)

        Dim bHaveSeoControl As Boolean = toolWindow.PageStats.HaveSeoControl

        ' The missing-control message shows only when there are neither keywords nor a control. If
        ' keywords exist without a control, it stays hidden and the label and learn-more link
        ' below take its place.
        msgctrlNoSeoControl.Visible = Not (bHaveSeoControl OrElse bHasMetaKeywords)

        rtxtMetaKeywords.Visible = bHasMetaKeywords Or bHaveSeoControl
        gboxContents.Visible = bHasMetaKeywords Or bHaveSeoControl

        gboxAnalysis.Visible = bHasMetaKeywords

        lnkEditKeywords.Visible = bHaveSeoControl
        msgctrlAlert.Visible = Not bHasMetaKeywords

        lblNoSeoControl.Visible = bHasMetaKeywords AndAlso Not bHaveSeoControl
        lnkLearnMore.Visible = bHasMetaKeywords AndAlso Not bHaveSeoControl

        ' Each spacer copies the visibility of the section it pads, so these lines must stay after
        ' the sections are set.
        lblAlertSpacer.Visible = msgctrlAlert.Visible

        lblContentsSpacer.Visible = gboxContents.Visible
    End Sub

    Friend Overrides Sub LoadPanelContent()
        ' With no stats loaded, the text box is left as it is, but the base content still loads.
        If Not IsNothing(toolWindow.PageStats) Then
            toolWindow.LoadRTF(Me.rtxtMetaKeywords, toolWindow.PageStats.PageMetaKeywords, Me.SelectedKeyword, SEOInformerControl.KeywordMatchType.fullMatchOnly)
        End If

        MyBase.LoadPanelContent()
    End Sub

    Private Sub EditMetaKeywords()
        Dim dlg As frmMetaKeywords
        Dim sKeywords As String = String.Empty

        ' If reading the stored keywords fails, the dialog still opens, starting from an empty
        ' string.
        Try
            sKeywords = toolWindow.Data.MetaKeywords(toolWindow.getRelativeDocumentPath())
        Catch ex As Exception
            sKeywords = String.Empty
        End Try

        dlg = New frmMetaKeywords
        dlg.SEOMetaKeywords = sKeywords.Trim
        dlg.lblPageName.Text = toolWindow.getRelativeDocumentPath()
        dlg.ShowDialog(Me)

        If (dlg.DialogResult = DialogResult.OK) Then
            Try
                Dim sPageName As String = toolWindow.getRelativeDocumentPath()

                ' Saves only when the page path is non-empty. A failed save is shown and leaves the
                ' old stats showing.
                If (Not String.IsNullOrEmpty(sPageName)) Then
                    toolWindow.Data.MetaKeywords(sPageName) = dlg.SEOMetaKeywords
                    toolWindow.LoadPageStats(True)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Both the OK and cancel paths reach this line, since a form shown with ShowDialog is not
        ' disposed when it closes.
        dlg.Dispose()
    End Sub

    Private Sub linkLearnMore_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLearnMore.LinkClicked
        toolWindow.Connect.BrowseURL(SelvaZa.SEOInformer.webManager.GetHelpPage("learn_more", "install_seo_control"))
    End Sub

    Private Sub lnkEditKeywords_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEditKeywords.LinkClicked
        EditMetaKeywords()
    End Sub

End Class
