' Shows the current page's title and title statistics in a task pane, with layout, element keys
' and loading supplied through overrides of its base class. SetupPanelView shows or hides controls
' depending on whether the page stats hold a title and whether the page has the SEO control.
' LoadPanelContent renders the title with keyword highlighting, then lets the base load the rest.
' The edit link opens a dialog holding the stored title and, on OK, saves the new title and
' reloads the page stats.
Imports SelvaZa.SEOInformer.webManager

Public Class TaskPaneTitle

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Page Title"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "page_title_panel"
        End Get
    End Property

    Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return tblStats
    End Function

    Protected Overrides Function GetElements() As String()
        ' Index 0 is left empty; the seven title statistic keys fill indices 1 to 7.
        Dim elements(7) As String
        elements(0) = String.Empty
        elements(1) = "title_word_count"
        elements(2) = "title_character_count"
        elements(3) = "title_keyword_frequency"
        elements(4) = "title_keyword_density"
        elements(5) = "title_keyword_prominence"
        elements(6) = "title_contains_stop_words"
        elements(7) = "all_caps_title"
        Return elements
    End Function

    Protected Overrides Sub SetupPanelView()

        Dim hasTitle As Boolean = Not String.IsNullOrEmpty(toolWindow.PageStats.PageTitle)
        Dim hasSeoControl As Boolean = toolWindow.PageStats.HaveSeoControl

        'Set the visibility of controls on the page
        msgctrlNoSeoControl.Visible = Not (hasSeoControl Or hasTitle) 'Only show when both are false.
        ' The contents box appears when either flag is true, even with no title, so the edit link
        ' stays reachable.
        rtxtPageTitle.Visible = hasTitle Or hasSeoControl
        gboxContents.Visible = hasTitle Or hasSeoControl
        gboxAnalysis.Visible = hasTitle 'Only show the analysis when there is a title.
        lnkEditPageTitle.Visible = hasSeoControl
        msgctrlAlert.Visible = Not hasTitle

        ' Not binds tighter than And, so this is true only when a title exists without the SEO
        ' control.
        lblNoSeoControl.Visible = Not hasSeoControl And hasTitle
        lnkLearnMore.Visible = Not hasSeoControl And hasTitle

        ' Spacers follow their sections so hidden sections leave no gap.
        lblAlertSpacer.Visible = msgctrlAlert.Visible
        lblContentsSpacer.Visible = gboxContents.Visible
    End Sub

    Friend Overrides Sub LoadPanelContent()

        ' With no page stats the title box is not filled, but the base load still runs.
        If Not IsNothing(toolWindow.PageStats) Then
            toolWindow.LoadRTF(rtxtPageTitle, toolWindow.PageStats.PageTitle, MyBase.SelectedKeyword, SEOInformerControl.KeywordMatchType.fullMatchOnly)
        End If

        MyBase.LoadPanelContent()
    End Sub

    Private Sub EditTitle()

        Dim objPageTitleDlg As frmPageTitle

        'Get Title
        Dim strTitle As String = String.Empty
        ' A failed lookup falls back to an empty title so the dialog still opens.
        Try
            strTitle = toolWindow.Data.Title(toolWindow.getRelativeDocumentPath())
        Catch ex As Exception
            strTitle = String.Empty
        End Try

        objPageTitleDlg = New frmPageTitle
        objPageTitleDlg.SEOTitle = strTitle.Trim
        objPageTitleDlg.lblPageName.Text = toolWindow.getRelativeDocumentPath

        objPageTitleDlg.ShowDialog(Me)

        If objPageTitleDlg.DialogResult = Windows.Forms.DialogResult.OK Then

            Dim strRelativePath As String
            Try
                ' The path is read again after the dialog; an empty path skips the save, and any
                ' error is shown in a message box.
                strRelativePath = toolWindow.getRelativeDocumentPath()

                If String.IsNullOrEmpty(strRelativePath) = False Then
                    toolWindow.Data.Title(strRelativePath) = objPageTitleDlg.SEOTitle
                    toolWindow.LoadPageStats(True)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' A form shown with ShowDialog is not disposed on close, so it is released here whatever
        ' the result.
        objPageTitleDlg.Dispose()
    End Sub

    Private Sub lnkLearnMore_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLearnMore.LinkClicked
        toolWindow.Connect.BrowseURL(GetHelpPage("learn_more", "install_seo_control"))
    End Sub

    Private Sub linkEditTitle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEditPageTitle.LinkClicked
        EditTitle()
    End Sub
End Class
