' Shows the current page's meta description with the selected keyword highlighted, alongside
' keyword statistics, and lets the user edit it. The base pane drives the work: it takes the
' layout panel and element keys from here, calls SetupPanelView to decide which sections appear,
' and calls LoadPanelContent to fill them. Visibility depends on two facts from the page
' statistics: whether a description exists and whether an SEO control is present. Editing reads
' the stored description by relative path, shows a dialog, writes the result back and reloads the
' page statistics.
Imports System.Windows.Forms

Public Partial Class TaskPaneMetaDescription 
    Inherits SelvaZa.SEOInformer.TaskPaneBase

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Meta Description"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "meta_description_panel"
        End Get
    End Property

    Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return tblStats
    End Function

    Protected Overrides Function GetElements() As String()
        ' The first entry is empty; the other five keys name the description statistics handed to
        ' the base pane.
        Dim elements() As String = _
            {String.Empty, "meta_description_word_count", "meta_description_character_count", "meta_description_keyword_frequency", _
             "meta_description_keyword_density", "meta_description_keyword_prominence"}
        Return elements
    End Function

    ''' <summary>
    ''' adds controls to the shared panels
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub SetupPanelView()
        Dim hasMetaDesc As Boolean = Not String.IsNullOrEmpty(toolWindow.PageStats.PageMetaDescription)
        Dim hasSeoControl As Boolean = toolWindow.PageStats.HaveSeoControl

        'analysis
        gboxAnalysis.Visible = hasMetaDesc

        'contents
        gboxContents.Visible = hasMetaDesc Or hasSeoControl

        lnkEditDesc.Visible = hasSeoControl

        ' Example: with no description and no SEO control, only the alert and the no-control
        ' message show; with a description but no control, analysis, contents, the no-control
        ' label and the learn-more link show.
        msgctrlAlert.Visible = (Not hasMetaDesc)

        msgctrlNoSeoControl.Visible = hasSeoControl = False AndAlso hasMetaDesc = False
        lblNoSeoControl.Visible = hasSeoControl = False AndAlso hasMetaDesc
        lnkLearnMore.Visible = hasSeoControl = False AndAlso hasMetaDesc
        ' Spacers copy the visibility already set on the alert and the contents box, so these two
        ' lines must stay after those assignments.
        lblAlertSpacer.Visible = msgctrlAlert.Visible
        lblContentsSpacer.Visible = gboxContents.Visible

    End Sub

    ''' <summary>
    ''' load the content into the panel
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub LoadPanelContent()
        ' Without page statistics nothing is rendered, but the base content load still runs.
        If Not IsNothing(toolWindow.PageStats) Then
            ' Highlighting counts only full matches of the selected keyword.
            toolWindow.LoadRTF(rtxtMetaDesc, _
                               toolWindow.PageStats.PageMetaDescription, _
                               toolWindow.SelectedKeyword, _
                               SelvaZa.SEOInformer.SEOInformerControl.KeywordMatchType.fullMatchOnly)

        End If
        MyBase.LoadPanelContent()
    End Sub

    ''' <summary>
    ''' shows the control for editing a meta desc
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EditMetaDescription()
        Dim desc As String = String.Empty
        ' Any failure while reading falls back to an empty description, so the dialog still opens,
        ' blank.
        Try
            desc = toolWindow.Data.MetaDescription(toolWindow.getRelativeDocumentPath()) 'the function ALWAYS treats the parameter as a relative path
        Catch ex As Exception
            desc = String.Empty
        End Try

        Dim form As New frmMetaDescription
        form.SEODescription = desc.Trim
        form.lblPageName.Text = toolWindow.getRelativeDocumentPath
        form.ShowDialog(Me)
        If form.DialogResult = Windows.Forms.DialogResult.OK Then
            'save the data & reload the window
            Try
                Dim path As String = toolWindow.getRelativeDocumentPath()
                ' Without a path nothing is saved. A failure while saving is shown, and the pane is
                ' not reloaded.
                If Not String.IsNullOrEmpty(path) Then
                    toolWindow.Data.MetaDescription(path) = form.SEODescription

                    'reload
                    toolWindow.LoadPageStats(True)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after its result is read.
        form.Dispose()
    End Sub

#Region " EVENTS "

    Private Sub lnkEditDesc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEditDesc.LinkClicked
        EditMetaDescription()
    End Sub

    Private Sub lnkLearnMore_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLearnMore.LinkClicked
        ' Opens the help page for installing the SEO control.
        toolWindow.Connect.BrowseURL(SelvaZa.SEOInformer.webManager.GetHelpPage("learn_more", "install_seo_control"))
    End Sub

#End Region

End Class
