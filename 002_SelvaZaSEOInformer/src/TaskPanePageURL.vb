''' <summary>
''' A task pane that shows URL statistics for the current page, built on TaskPaneBase. It gives the
''' base class its table layout and element keys, then writes the page URL into a rich text box
''' through toolWindow.LoadRTF, passing the selected keyword with matchAny. Its link opens a domain
''' dialog; on OK, it saves the new domain and recomputes the page statistics.
''' </summary>
Public Class TaskPanePageURL
    Inherits TaskPaneBase

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Page URL"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "page_url_panel"
        End Get
    End Property

#Region "Methods"

    Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return tblStats
    End Function

    Protected Overrides Function GetElements() As String()
        ' In VB the bound is the last index, so this gives eight slots, 0 to 7, and slot 0 is left
        ' empty.
        Dim arrControls(7) As String
        arrControls(0) = String.Empty
        arrControls(1) = "url_word_count"
        arrControls(2) = "url_character_count"
        arrControls(3) = "url_keyword_frequency"
        arrControls(4) = "url_keyword_density"
        arrControls(5) = "url_keyword_prominence"
        arrControls(6) = "robots_blocking"
        arrControls(7) = "special_characters_in_url"
        Return arrControls
    End Function

    Friend Overrides Sub LoadPanelContent()
        ' The base content loads first; the URL box is filled only once page statistics exist.
        MyBase.LoadPanelContent()

        If Not IsNothing(toolWindow.PageStats) Then
            toolWindow.LoadRTF(rtxtPageURL, toolWindow.PageStats.PageURL, toolWindow.SelectedKeyword, _
                SEOInformerControl.KeywordMatchType.matchAny)
        End If
    End Sub

    Private Sub lnkConfigureDomain_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkConfigureDomain.LinkClicked
        Me.configureDomainName()
    End Sub

    Private Sub configureDomainName()
        Dim sProjectDomainName As String = String.Empty

        Try
            ' If reading the domain throws, the dialog still opens with an empty field.
            sProjectDomainName = Me.toolWindow.ProjectDomainName
        Catch ex As Exception
            sProjectDomainName = String.Empty
        End Try

        Dim frm As New frmConfigureDomain
        ' Specify the currently configured domain name
        frm.DomainName = sProjectDomainName.Trim()
        frm.ShowDialog(Me)
        If frm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            ' Get the relative path of the page in order to know our active folder.
            Try
                Dim sRelativeDocumentPath As String = toolWindow.getRelativeDocumentPath()
                ' Without a relative document path, the entered domain is silently dropped and
                ' nothing reloads.
                If Not String.IsNullOrEmpty(sRelativeDocumentPath) Then
                    Me.toolWindow.ProjectDomainName = frm.DomainName
                    Me.toolWindow.LoadPageStats(True)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here in
        ' every case.
        frm.Dispose()
    End Sub
#End Region

End Class
