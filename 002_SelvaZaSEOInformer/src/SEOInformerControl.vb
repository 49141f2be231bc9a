' Hosts the add-in's tool window, which holds a stack of task panes, each linked to a toolbar
' button through the button's Tag; the checked button decides which pane is current. It follows
' the active Visual Studio document through DTE window and document events and stores that
' document's URL and relative path. Page statistics load asynchronously: LoadPageStats starts
' PageStats.LoadHTML with a callback, the callback marshals to the UI thread, and ShowStats then
' refreshes every pane. Initialize must run after construction, because it sets the Connect
' reference that almost every other member uses.
Imports System.Windows.Forms
Imports Microsoft.VisualStudio.CommandBars
Imports EnvDTE
Imports EnvDTE80
Imports System.ComponentModel

Partial Public Class SEOInformerControl

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Chooses how LoadRTF splits the keyword: fullMatchOnly bolds the whole phrase as one unit,
    ''' and matchAny bolds each word returned by PageStats.ConvertToKeywordArray.
    ''' </summary>
    Enum KeywordMatchType
        fullMatchOnly
        matchAny
    End Enum

    Private Enum images
        folder
        folderOpen
        aspxPage
    End Enum
#Region " Form Variables "
    ' Variables used for heading and seo stats
    Dim _selectedKeyword As String
    Dim _bActivationChecked As Boolean

    ''' <summary>
    ''' Set by Initialize and exposed through the Connect property; DTE access, project lookups and
    ''' browsing all go through it.
    ''' </summary>
    Dim _connect As Connect

    ''' <summary>
    ''' An empty value means no document; HaveDocument tests it, and SetCurrentDocument compares
    ''' against it to tell whether a document is new.
    ''' </summary>
    Private _currentDocumentURL As String = String.Empty
    ''' <summary>
    ''' Empty for a URL typed into RemotePageAnalyzer, which turns off pageword storage and the
    ''' domain-name lookup for that page.
    ''' </summary>
    Private _currentDocumentRelativePath As String = String.Empty

    ''' <summary>
    ''' Created on first read of Data and reused after that.
    ''' </summary>
    Private _seoData As SEOData
    ''' <summary>
    ''' Captured the first time this add-in's own tool window is activated.
    ''' </summary>
    Private _myToolWin As Window
    ''' <summary>
    ''' Nothing when there is no document or before the first load; its IsLoading flag stops a
    ''' second load from starting while one is in progress.
    ''' </summary>
    Private _pageStats As PageStats = Nothing
    ''' <summary>
    ''' The button that was checked before the last switch; the heading's close button returns to
    ''' it.
    ''' </summary>
    Private _previousButton As ToolStripButton = Nothing

    Private mouseOverColor As System.Drawing.Color = Drawing.Color.FromArgb(255, 238, 194)
    Private mouseDownColor As System.Drawing.Color = Drawing.Color.FromArgb(254, 128, 62)

    ''' <summary>
    ''' The pane last brought to front. ResetPanelHeading reads it for the density analysis pane,
    ''' because CurrentPanel only finds panes whose toolbar button is checked.
    ''' </summary>
    Private _currentpanel As TaskPaneBase

#End Region
    ''' <summary>
    ''' Kept as fields so the Handles clauses below stay attached to these DTE event sources.
    ''' </summary>
    Private WithEvents _WindowEvents As WindowEvents
    Private WithEvents _documentEvents As DocumentEvents

    Public Sub Initialize(ByVal addinConnect As Connect)
        Try
            _connect = addinConnect

            ' Passing Nothing subscribes to events from all windows and documents instead of one.
            _WindowEvents = _connect.ApplicationObject.DTE.Events.WindowEvents(Nothing)
            _documentEvents = _connect.ApplicationObject.DTE.Events.DocumentEvents(Nothing)
            ' All panes share one SEOElements instance for their help controls.
            Dim el As New SEOElements

            ' Each call pairs a pane with its button; Next and Previous follow tbrMain's item
            ' order, not the order of these calls.
            InitializeHelper(New TaskPaneHome, Me.ToolStripBtnHome, el)
            InitializeHelper(New TaskPaneSummary, Me.ToolStripBtnSummary, el)
            InitializeHelper(New TaskPanePageURL, Me.ToolStripBtnPageURL, el)
            InitializeHelper(New TaskPaneTitle, Me.ToolStripBtnTitle, el)
            InitializeHelper(New TaskPaneMetaDescription, Me.ToolStripBtnMetaDescription, el)
            InitializeHelper(New TaskPaneMetaKeywords, Me.ToolStripBtnMetaKeywords, el)
            InitializeHelper(New TaskPaneBody, Me.ToolStripBtnBody, el)
            InitializeHelper(New TaskPaneStylizedText, Me.ToolStripBtnStylizedText, el)
            InitializeHelper(New TaskPaneHeadings, Me.ToolStripBtnHeadings, el)
            InitializeHelper(New TaskPaneImageAlt, Me.ToolStripBtnImageAlt, el)
            InitializeHelper(New TaskPaneLinking, Me.ToolStripBtnLinking, el)
            InitializeHelper(New TaskPanePageIssues, Me.ToolStripBtnPageIssues, el)
            InitializeHelper(New TaskPaneDensityAnalysis, Me.mnuDensityAnalysis, el)

            ' Checking Home first gives CurrentPanel and the nav buttons a starting point.
            SelectToolStripItem(Me.ToolStripBtnHome)

            'ensure webserver is running
            addinConnect.EnsureWebServerIsRunning()
        Catch ex As Exception
            ' The error is shown and execution continues, so the active document is still picked
            ' up below even if pane setup failed.
            MsgBox(ex.Message)
        End Try

        SetCurrentDocument(addinConnect.getActiveDocument)

    End Sub

    ''' <summary>
    ''' Every pane is docked Fill in the same panel, so showing one only needs BringToFront; the Tag
    ''' set here is the link that SelectToolStripItem and CurrentPanel follow from a button to its
    ''' pane.
    ''' </summary>
    Private Sub InitializeHelper(ByVal pane As TaskPaneBase, ByVal btn As ToolStripItem, ByVal elements As SEOElements)
        Try
            pane.InitializeHelpControls(elements)
            Me.panelTaskPanes.Controls.Add(pane)
            pane.Dock = DockStyle.Fill
            btn.Tag = pane
            btn.ToolTipText = pane.Title
            AddHandler btn.Click, AddressOf ToolStripItemHandler
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' An index past the end of the toolbar is ignored.
    ''' </summary>
    Friend Sub SelectToolStripItem(ByVal buttonIndex As Integer)
        If buttonIndex < tbrMain.Items.Count Then _
            SelectToolStripItem(tbrMain.Items(buttonIndex))
    End Sub

    ''' <summary>
    ''' Switches panes: it may save or discard pending changes, remembers the previous button,
    ''' brings the new pane to front, updates the heading and the checked state, then refreshes the
    ''' nav buttons.
    ''' </summary>
    Private Sub SelectToolStripItem(ByVal btn As ToolStripItem)
        Try
            Dim current As TaskPaneBase = CurrentPanel()
            ' Reselecting the pane already shown does nothing, so no save prompt appears.
            If current Is btn.Tag Then Exit Sub
            If Not IsNothing(current) AndAlso current.HasChanges Then
                ' Panel has changes which have not been saved
                Dim result As MsgBoxResult
                result = MsgBox("Pending changes will be lost." & vbCrLf & vbCrLf _
                            & "Would you like to save your changes before switching views?", _
                            MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Exclamation)

                ' Cancel stops the switch. Only a Yes result saves first, and any other result
                ' switches and drops the pending changes.
                If result = MsgBoxResult.Cancel Then Exit Sub
                If result = MsgBoxResult.Yes Then
                    CurrentPanel.SaveChanges()
                End If
            End If
            Dim index As Integer
            ' Read before the checked state changes, so the close button can come back to this
            ' button.
            index = GetCheckedButtonIndex()
            If index >= 0 Then _previousButton = tbrMain.Items(index)
            Dim pnl As TaskPaneBase = btn.Tag
            pnl.BringToFront()
            PanelHeading1.Heading = pnl.Title
            _currentpanel = pnl

            Dim btn1 As ToolStripButton
            ' Only the target button stays checked, because the checked button is what
            ' CurrentPanel and navigation read.
            For Each btn1 In tbrMain.Items
                btn1.Checked = (btn1 Is btn)
            Next

            EnableNavButtons()
            ' Lets the new pane and heading paint before control returns.
            Application.DoEvents()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripItemHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectToolStripItem(CType(sender, ToolStripItem))
    End Sub

    ''' <summary>
    ''' Moves one toolbar item in the direction of the sign. For example, with index 3 checked, +1
    ''' selects item 4. When no button is checked (index -1), +1 selects item 0 and -1 does nothing.
    ''' </summary>
    Private Sub PanelHeading1_NavButtonSelected(ByVal direction As Integer) Handles PanelHeading1.NavButtonSelected
        Dim index As Integer
        index = GetCheckedButtonIndex()
        If (direction > 0) And (index < (tbrMain.Items.Count - 1)) Then
            SelectToolStripItem(tbrMain.Items(index + 1))
        ElseIf (direction < 0) And (index > 0) Then
            SelectToolStripItem(tbrMain.Items(index - 1))
        End If
    End Sub

    ''' <summary>
    ''' Returns the first checked toolbar item, or -1 when none is checked, which happens when a
    ''' pane is shown without a toolbar button.
    ''' </summary>
    Private Function GetCheckedButtonIndex() As Integer
        Dim i As Integer
        For i = 0 To tbrMain.Items.Count - 1
            If (CType(tbrMain.Items(i), ToolStripButton).Checked) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' With no checked button, the close button appears and Next is enabled because it leads to
    ''' item 0; Previous keeps its earlier state in that case.
    ''' </summary>
    Private Sub EnableNavButtons()
        Dim index As Integer
        index = GetCheckedButtonIndex()
        PanelHeading1.CloseButtonVisible = (index < 0)
        If index < 0 Then
            PanelHeading1.NavNextEnabled = True
        Else
            PanelHeading1.NavNextEnabled = (index < tbrMain.Items.Count - 1)
            PanelHeading1.NavPreviousEnabled = (index > 0)
        End If
    End Sub

    Private Sub PanelHeading1_CloseButtonSelected() Handles PanelHeading1.CloseButtonSelected
        SelectPreviousButton()
    End Sub

    ''' <summary>
    ''' Falls back to Home when no earlier button was recorded.
    ''' </summary>
    Friend Sub SelectPreviousButton()
        If Not IsNothing(_previousButton) _
            Then SelectToolStripItem(_previousButton) _
        Else SelectToolStripItem(ToolStripBtnHome)

    End Sub

    Private Function CurrentPanel() As TaskPaneBase
        Dim i As Integer
        i = GetCheckedButtonIndex()
        If i >= 0 Then Return CType(tbrMain.Items(i).Tag, TaskPaneBase) _
        Else : Return Nothing
    End Function

    ''' <summary>
    ''' With reloadSeoStats set, or with no stats yet, a fresh PageStats load starts. Otherwise the
    ''' existing stats are only redisplayed, and only when the keyword has changed.
    ''' </summary>
    Friend Sub LoadPageStats(ByVal reloadSeoStats As Boolean)
        Try

            If Not HaveDocument() Then
                SetPageError("No Document Selected", "Please use (VS) Solution Explorer to select a web page for processing." & vbCrLf & vbCrLf & _
                "The following document types are accepted:" & vbCrLf & _
                "-> .aspx" & vbCrLf & _
                "-> .asp" & vbCrLf & _
                "-> .html" & vbCrLf & vbCrLf & _
                "If a page is already selected, you may try one of the following: " & vbCrLf & vbCrLf & _
                "1) Setting focus to the page by clicking anywhere in the toolwindow." & vbCrLf & _
                "2) Hitting the refresh button, located on the toolbar above.")

                ' Cleared so the next document always triggers a fresh load.
                _pageStats = Nothing
                Exit Sub

            End If

            ' Have document
            If (IsNothing(_pageStats) Or reloadSeoStats) Then
                ' stats needs to be loaded first
                If (Not IsNothing(_pageStats)) AndAlso (_pageStats.IsLoading) Then Exit Sub
                ' already loading
                PanelHeading1.Heading = "[Loading]"
                ' Lets "[Loading]" paint before the web-server check and the load begin.
                Application.DoEvents()
                ' verify the web-server is still running
                Connect.EnsureWebServerIsRunning()

                If String.IsNullOrEmpty(_currentDocumentURL) Then
                    SetCurrentDocument(Nothing, True)
                    Exit Sub
                End If

                Dim domainName As String = String.Empty
                ' Failures in the domain lookup are ignored, and an empty domain name is passed
                ' on.
                Try
                    ' Only project pages have a relative path; remote URLs skip the project
                    ' lookup.
                    If Not String.IsNullOrEmpty(_currentDocumentRelativePath) Then
                        domainName = ProjectDomainName
                    End If
                Catch ex As Exception

                End Try

                ' A new instance replaces the old one, and LoadHTMLCallback fires when the HTML
                ' has loaded.
                _pageStats = New PageStats
                _pageStats.LoadHTML(_currentDocumentURL, domainName, AddressOf LoadHTMLCallback)

            Else
                'check for keyword change
                If Me.SelectedKeyword <> _selectedKeyword Then
                    ' Stored so that repeating the same keyword does not redisplay the stats
                    ' again.
                    _selectedKeyword = Me.SelectedKeyword

                    ShowStats()
                End If

            End If
        Catch ex As Exception
            ' Shows the error over the panes and puts the heading back from "[Loading]".
            SetPageError("Error loading page", ex.Message)
            ResetPanelHeading()

        End Try
    End Sub

    ''' <summary>
    ''' The density analysis pane has no checked button, so its title comes from _currentpanel;
    ''' otherwise the checked pane's title is used, or an empty heading when none is checked.
    ''' </summary>
    Private Sub ResetPanelHeading()
        If TypeOf (_currentpanel) Is TaskPaneDensityAnalysis Then
            PanelHeading1.Heading = _currentpanel.Title
        Else
            If Not IsNothing(Me.CurrentPanel) Then _
            PanelHeading1.Heading = Me.CurrentPanel.Title _
            Else PanelHeading1.Heading = String.Empty

        End If
    End Sub

    ''' <summary>
    ''' An empty heading hides the message and re-enables the toolbar, heading, keyword box and
    ''' density menu. A non-empty heading shows the message and disables them, so panes cannot be
    ''' switched while the error is up.
    ''' </summary>
    Private Sub SetPageError(ByVal heading As String, ByVal message As String)
        Dim hasMessage As Boolean = Not String.IsNullOrEmpty(heading)
        MessageControl1.Heading = heading
        MessageControl1.Message = message
        MessageControl1.Visible = hasMessage
        If hasMessage Then MessageControl1.BringToFront()
        tbrMain.Enabled = Not hasMessage
        PanelHeading1.btnNext.Enabled = Not hasMessage
        PanelHeading1.Enabled = Not hasMessage

        ToolStripComboPagewords.Enabled = Not hasMessage
        Me.mnuDensityAnalysis.Enabled = Not hasMessage


    End Sub

    ''' <summary>
    ''' The load may complete on another thread; Invoke runs ShowStats on the UI thread and waits
    ''' for it.
    ''' </summary>
    Private Sub LoadHTMLCallback(ByVal sender As Object, ByVal e As System.EventArgs)
        Invoke(New System.EventHandler(AddressOf Me.ShowStats))
    End Sub

    ''' <summary>
    ''' Matches the EventHandler signature so Invoke can call it. It does nothing while stats are
    ''' still loading.
    ''' </summary>
    Private Sub ShowStats(Optional ByVal sender As Object = Nothing, Optional ByVal e As System.EventArgs = Nothing)

        If Not IsNothing(_pageStats) AndAlso Not _pageStats.IsLoading Then
            Try
                _pageStats.LoadSeoElements(Me.SelectedKeyword, "default", "default")
                Dim ctl As Control
                ' Every pane is reloaded, including hidden ones, so switching panes later needs no
                ' new load.
                For Each ctl In panelTaskPanes.Controls
                    If TypeOf (ctl) Is TaskPaneBase Then _
                     CType(ctl, TaskPaneBase).LoadPanelContent()
                Next
                ' A successful refresh clears any earlier error message.
                SetPageError(Nothing, Nothing)
            Catch ex As Exception
                SetPageError("Error loading stats", ex.Message)
            End Try
            ResetPanelHeading()
        End If
    End Sub

    ''' <summary>
    ''' Typed text in the combo takes priority over the selected list item.
    ''' </summary>
    ReadOnly Property SelectedKeyword() As String
        Get
            With ToolStripComboPagewords
                If Not (.Text Is Nothing) Then
                    Return .Text.ToString
                ElseIf Not .SelectedItem Is Nothing Then
                    Return .SelectedItem.ToString
                Else : Return String.Empty
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' Enter applies the typed keyword, then selects the text so the next keystrokes replace it.
    ''' </summary>
    Private Sub ToolStripComboPagewords_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripComboPagewords.KeyUp
        If e.KeyCode = Keys.Enter Then

            LoadPageStats(False)
            ToolStripComboPagewords.SelectAll()
            ToolStripComboPagewords.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Choosing from the list applies the keyword at once; LoadPageStats(False) redisplays only if
    ''' the keyword actually changed.
    ''' </summary>
    Private Sub ToolStripComboPagewords_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboPagewords.SelectedIndexChanged
        LoadPageStats(False)
    End Sub
    Private Sub ToolStripComboPagewords_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboPagewords.TextChanged

    End Sub

    ''' <summary>
    ''' Reads SEO.config from the project's folder, chosen by the FullPath project property, on
    ''' first use.
    ''' </summary>
    Public ReadOnly Property Data() As SEOData
        Get
            If _seoData Is Nothing Then
                Dim xmlFile As String = System.IO.Path.Combine(Connect.getProjectProperty("FullPath").ToString, "SEO.config")
                _seoData = New SEOData(xmlFile)
            End If

            Return _seoData

        End Get
    End Property

    Friend ReadOnly Property PageStats() As PageStats
        Get
            Return _pageStats
        End Get
    End Property

    ''' <summary>
    ''' Stored as a project global, and VariablePersists makes it save with the project. The getter
    ''' returns an empty string when there is no project or the variable is not set.
    ''' </summary>
    Friend Property ProjectDomainName() As String
        Get
            Dim p As Project = Connect.GetProject
            If Not IsNothing(p) AndAlso p.Globals.VariableExists("domainname") Then
                Return CStr(p.Globals.VariableValue("domainname"))

            End If
            Return String.Empty

        End Get
        Set(ByVal Value As String)
            Dim p As Project = Connect.GetProject
            If Not IsNothing(p) Then
                p.Globals.VariableValue("domainname") = Value
                p.Globals.VariablePersists("domainname") = True
            End If
        End Set
    End Property

    Public ReadOnly Property Connect() As Connect
        Get
            Return _connect
        End Get
    End Property

    Private Sub showHelp()
        Dim keyword As String = "default"
        Connect.BrowseURL(webManager.GetHelpPage("documentation", keyword))

    End Sub

    Private Sub ShowSupport()
        Connect.BrowseURL(webManager.GetSupportPage())
    End Sub

    Private Sub ShowPurchase()
        Connect.BrowseURL(webManager.GetBuyPage())
    End Sub

    ''' <summary>
    ''' The dialog's choices are read before it is disposed and acted on after it closes.
    ''' </summary>
    Private Sub showAbout()
        Dim download As Boolean
        Dim showRPA As Boolean
        Using f As New frmAbout
            f.ShowDialog()

            download = f.GoToWebSite
            showRPA = f.showPageAnalyzer
        End Using

        If download Then
            Connect.BrowseURL(webManager.GetDefaultPage)
        End If
        If showRPA Then
            Me.RemotePageAnalyzer()
        End If

    End Sub

    Friend Sub ResearchKeywords()
        Connect.ShowKeywordResearchToolWindow()
    End Sub

    ''' <summary>
    ''' Returns True only for ASPX or HTML document kinds; Nothing and any other kind return the
    ''' default False.
    ''' </summary>
    Private Function DocumentIsParseable(ByVal doc As Document) As Boolean
        If Not IsNothing(doc) AndAlso (doc.Kind = Connect.Constants.documentKindASPX _
            Or doc.Kind = Connect.Constants.documentKindHTML) _
            Then DocumentIsParseable = True

    End Function

    ''' <summary>
    ''' Matches by URL, so the result is False whenever no current document is set.
    ''' </summary>
    Private Function IsCurrentDocument(ByVal doc As Document) As Boolean
        If Not String.IsNullOrEmpty(_currentDocumentURL) AndAlso _currentDocumentURL = _connect.getURL(doc) Then _
            Return True

    End Function

    ''' <summary>
    ''' isNewDocument is computed before url is normalized; VB treats Nothing and an empty string as
    ''' equal, so passing Nothing when no document is set does not count as new. A real document URL
    ''' falls back to relative path for display, when present.
    ''' </summary>
    Friend Sub SetCurrentDocument(ByVal url As String, ByVal relativePath As String, ByVal forceLoadPageStats As Boolean)
        Dim displayName As String = url
        Dim isNewDocument As Boolean = _currentDocumentURL <> url

        If String.IsNullOrEmpty(url) Then
            url = String.Empty
            relativePath = String.Empty
            displayName = "No document selected"
        ElseIf Not String.IsNullOrEmpty(relativePath) Then
            displayName = relativePath
        End If
        _currentDocumentURL = url
        _currentDocumentRelativePath = relativePath
        btnCurrentDocumentName.Text = displayName

        ' Pagewords reload only for a new document, so a typed keyword survives a forced refresh
        ' of the same page.
        If isNewDocument Then LoadPagewords()
        ' A new document always forces a fresh stats load, even when the caller did not ask for
        ' one.
        LoadPageStats(isNewDocument Or forceLoadPageStats)
    End Sub

    ''' <summary>
    ''' Non-parseable documents become Nothing. Without forceLoadPageStats they are ignored, so
    ''' moving to a code file keeps the last page's stats.
    ''' </summary>
    Private Sub SetCurrentDocument(ByVal doc As Document, Optional ByVal forceLoadPageStats As Boolean = False)

        If DocumentIsParseable(doc) = False Then doc = Nothing
        If Not IsNothing(doc) OrElse forceLoadPageStats Then
            If IsNothing(doc) Then
                SetCurrentDocument(Nothing, Nothing, forceLoadPageStats)
            Else
                Try
                    SetCurrentDocument(_connect.getURL(doc), _connect.getRelativeURL(doc), forceLoadPageStats)
                Catch ex As Exception
                    ' If the URL cannot be resolved, the document is treated as no document.
                    SetCurrentDocument(Nothing, Nothing, forceLoadPageStats)

                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' Ignores blank or whitespace-only words and pages with no relative path. A successful add
    ''' reloads the combo, which reselects its first word.
    ''' </summary>
    Friend Sub AddPageWord(ByVal pageword As String, ByVal primaryWord As Boolean)

        If Not String.IsNullOrEmpty(pageword) Then
            If String.IsNullOrEmpty(pageword.Trim) Then Exit Sub

            Dim rpPath As String = getRelativeDocumentPath()
            If Not String.IsNullOrEmpty(rpPath) Then
                Try
                    Data.AddPageWord(rpPath, pageword, primaryWord)
                    LoadPagewords()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads only the Home pane, without reloading the page stats.
    ''' </summary>
    Friend Sub RefreshHomePanel()
        Dim ctl As Control
        For Each ctl In panelTaskPanes.Controls
            If TypeOf (ctl) Is TaskPaneHome Then _
             CType(ctl, TaskPaneHome).LoadPanelContent()
        Next
    End Sub
    ''' <summary>
    ''' Returns an empty list, never Nothing, when there is no relative path or the lookup fails.
    ''' </summary>
    Friend Function getPageWords() As List(Of String)
        Try
            Dim rpPath As String = getRelativeDocumentPath()
            If Not String.IsNullOrEmpty(rpPath) Then
                Return Me.Data.GetOptimizationKeywords(rpPath)
            End If

        Catch ex As Exception

        End Try

        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Setting SelectedIndex to 0 raises SelectedIndexChanged, which calls LoadPageStats(False)
    ''' with the first word.
    ''' </summary>
    Public Sub LoadPagewords()
        Dim words As List(Of String)
        Try
            words = getPageWords()

            ToolStripComboPagewords.Items.Clear()
            ToolStripComboPagewords.Text = String.Empty

            For i As Integer = 0 To words.Count - 1
                ToolStripComboPagewords.Items.Add(words(i))
            Next
            If ToolStripComboPagewords.Items.Count > 0 Then
                ToolStripComboPagewords.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub
    Friend Function HaveDocument() As Boolean
        Return Not String.IsNullOrEmpty(_currentDocumentURL)
    End Function

    ''' <summary>
    ''' Saving the page being analysed reloads its stats from scratch.
    ''' </summary>
    Private Sub _documentEvents_DocumentSaved(ByVal doc As EnvDTE.Document) Handles _documentEvents.DocumentSaved
        If IsCurrentDocument(doc) Then
            LoadPageStats(True)
        End If
    End Sub

    ''' <summary>
    ''' Activating this tool window only records it, the meta manager window gets refreshed, and any
    ''' other window that has a document becomes the current document. Windows without a document
    ''' leave it unchanged.
    ''' </summary>
    Private Sub _WindowEvents_WindowActivated(ByVal GotFocus As EnvDTE.Window, ByVal LostFocus As EnvDTE.Window) Handles _WindowEvents.WindowActivated
        ' Active Window/Document Changed.

        If GotFocus.ObjectKind = Connect.Constants.SEOToolWinGuid Then

            If _myToolWin Is Nothing Then
                _myToolWin = GotFocus
            End If
        ElseIf GotFocus.ObjectKind = Connect.Constants.MetaManagerToolWinGuid Then
            Connect.RefreshMetaManagerToolWindow()
        Else
            If Not IsNothing(GotFocus) AndAlso Not IsNothing(GotFocus.Document) Then SetCurrentDocument(GotFocus.Document)
        End If
    End Sub
    Public Function getRelativeDocumentPath() As String
        Return _currentDocumentRelativePath
    End Function

    ''' <summary>
    ''' Replaces the control's content with plain text, then bolds every whole-word occurrence of
    ''' each keyword.
    ''' </summary>
    Friend Sub LoadRTF(ByVal rtfControl As RichTextBox, ByVal text As String, ByVal keyword As String, ByVal enMatchType As KeywordMatchType)
        Dim startPos As Integer
        Dim boldFont As New System.Drawing.Font(rtfControl.Font, System.Drawing.FontStyle.Bold)

        Dim keywords As New List(Of String)
        With rtfControl
            .Rtf = ""
            .Text = text

            Select Case enMatchType
                Case KeywordMatchType.matchAny
                    keywords = PageStats.ConvertToKeywordArray(keyword)

                Case KeywordMatchType.fullMatchOnly
                    keywords.Add(keyword)

            End Select

            If Not IsNothing(keywords) Then


                ' Find selects each match, so SelectionFont bolds just that match. Adding 1 moves
                ' the search past the start of the match. Example: in "seo tools seo", "seo" is
                ' found at 0, then at 10, then Find returns -1 and the loop ends.
                For Each keyword In keywords
                    startPos = 0
                    Do While startPos < text.Length
                        ' An empty keyword finds nothing, as on .NET (Mono's Find throws for it).
                        startPos = If(keyword = "", -1, .Find(keyword, startPos, RichTextBoxFinds.WholeWord))
                        If startPos < 0 Then Exit Do

                        .SelectionFont = boldFont
                        startPos += 1
                    Loop
                Next
            End If

        End With
        ' The bold font is disposed here after the loop has applied it.
        boldFont.Dispose()
    End Sub

    Friend Sub ShowMetaManager()
        Connect.showMetaManagerToolWindow()

    End Sub

    Private Sub mnuMetaManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMetaManager.Click
        ShowMetaManager()

    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        showHelp()
    End Sub

    Private Sub mnuMore_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMore.DropDownOpened
        Try
            ' Checked each time the menu opens, so Purchase hides once activation succeeds; errors
            ' leave its previous state.
            mnuPurchase.Available = Not SelvaZa.SEOInformer.Activation.IsActived()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub mnuPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPurchase.Click
        ShowPurchase()

    End Sub

    Private Sub mnuSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSupport.Click
        ShowSupport()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        showAbout()
    End Sub

    ''' <summary>
    ''' The Static prevUrl keeps the last URL entered between calls and offers it as the default.
    ''' </summary>
    Private Sub RemotePageAnalyzer()
        Static prevUrl As String = String.Empty

        Dim url As String = InputBox("Please enter URL", "Seo Informer", prevUrl)

        If Not String.IsNullOrEmpty(url) Then
            prevUrl = url

            ' With no relative path, pageword storage and the domain lookup are off for this page,
            ' and the load is forced even if the same URL is entered again.
            SetCurrentDocument(url, Nothing, True)
        End If
    End Sub

    Private Sub mnuResearchKeywords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResearchKeywords.Click
        ResearchKeywords()

    End Sub

    ''' <summary>
    ''' Forces a full reload of the current page's stats.
    ''' </summary>
    Private Sub btnLoadKeyword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadKeyword.Click
        LoadPageStats(True)
    End Sub

    Private Sub mnuActivate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuActivate.Click
        Using f As New frmActivate
            f.ShowDialog()

            ' A successful activation reloads the stats; cancelling or failing leaves them
            ' unchanged.
            If Activation.IsActived Then
                LoadPageStats(True)
            End If

        End Using
    End Sub
End Class
