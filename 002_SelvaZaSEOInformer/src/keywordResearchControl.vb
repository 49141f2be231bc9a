' Hosts an embedded web browser for keyword research. Initialize fills a drop-down with provider
' entries, each holding a display name and a URL, then shows a local welcome page. Choosing a
' provider or clicking refresh sends the browser to that entry's URL. The browser's status,
' history and progress events keep the status label, progress bar and back, forward and refresh
' buttons in step through EnableControls. Initialize must run before use, because the drop-down is
' empty until it does.
Imports System.Text

Public Class keywordResearchControl
    Private _connect As SelvaZa.SEOInformer.Connect



    ''' <summary>
    ''' Pairs a display name with a URL. ToString returns the name, so the combo box shows the name
    ''' while the selected item still carries the URL.
    ''' </summary>
    Private Class provider
        Private _providername As String
        Private _providerURL As String
        Friend Sub New(ByVal providername As String, ByVal providerUrl As String)
            _providername = providername
            _providerURL = providerUrl
        End Sub
        Public Overrides Function ToString() As String
            Return Me.ProviderName
        End Function

        Public Property ProviderUrl() As String
            Get
                Return _providerURL
            End Get
            Set(ByVal Value As String)
                _providerURL = Value
            End Set
        End Property


        Public Property ProviderName() As String
            Get
                Return _providername
            End Get
            Set(ByVal Value As String)
                _providername = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds items without clearing first, so a second call would list every provider twice. No item
    ''' is selected afterwards, so EnableControls leaves refresh disabled.
    ''' </summary>
    Public Sub Initialize(ByVal connect As SelvaZa.SEOInformer.Connect)
        _connect = connect
        comboProviders.Items.Add(New keywordResearchControl.provider("Google - USA", "https://adwords.google.com/select/KeywordToolExternal"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Overture - USA", "http://inventory.overture.com/d/searchinventory/suggestion/"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Overture - Italy", "http://inventory.it.overture.com/d/searchinventory/suggestion/"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Overture - France", "http://inventory.fr.overture.com/d/searchinventory/suggestion/"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Overture - Spain", "http://inventory.es.overture.com/d/searchinventory/suggestion/"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Overture - Norway", "http://inventory.no.overture.com/d/searchinventory/suggestion/"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Google Trends - USA", "http://www.google.com/trends"))
        comboProviders.Items.Add(New keywordResearchControl.provider("Wordtracker - USA", "http://freekeywords.wordtracker.com/"))
        Me.EnableControls()
        Me.ShowWelcomeHTML()
    End Sub

    ''' <summary>
    ''' Builds a static HTML page and assigns it to DocumentText, which loads it straight into the
    ''' browser. The help link is inserted through the {0} placeholder.
    ''' </summary>
    Private Sub ShowWelcomeHTML()
        Dim sb As New StringBuilder()
        sb.AppendLine(" <div style=""margin:20px 20px 0 20px;font-size: X-Small; font-family: verdana, arial"">")
        sb.AppendLine("<h2>Research Keywords</h2>")
        sb.AppendLine("<hr/>")
        sb.AppendLine("<p>Every effective search engine optimization campaign begins with keyword research which allows you to locate common keywords (or keyphrases) that search engine users are looking for. </p>")
        sb.AppendLine("<p>The goal is to find popular keywords that are relevant to your products and services. Initially you will want to focus on keyword popularity and keyword competition. Later, once conversion data is available, this will become a large contributing factor for keyword selection.</p>")
        sb.AppendLine("<strong>Instructions:</strong><br>")
        sb.AppendFormat("Please select one of the keyword suggestion providers from the drop-down list above (allow up to 20-seconds for response.) Try out the different tools and copy prospective keywords into SEO Informer using Windows Clipboard. <a href=""{0}"">Watch a video</a>", GetHelpURL())
        sb.AppendLine("</div>")
        Me.WebBrowser1.DocumentText = sb.ToString
    End Sub

    ''' <summary>
    ''' Refresh is enabled only while a provider is selected, since SelectedIndex is -1 when none
    ''' is. Back and forward follow the browser's own history flags.
    ''' </summary>
    Private Sub EnableControls()
        btnRefresh.Enabled = comboProviders.SelectedIndex > -1
        lblStatus.Text = WebBrowser1.StatusText
        btnBack.Enabled = WebBrowser1.CanGoBack
        btnForward.Enabled = WebBrowser1.CanGoForward
    End Sub


    ''' <summary>
    ''' This handles both selection changes and refresh clicks, so refresh navigates again to the
    ''' same URL. A null selection passes through DirectCast as Nothing, hence the check. A failed
    ''' cast or navigation shows a message instead of throwing.
    ''' </summary>
    Private Sub comboProviders_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboProviders.SelectedIndexChanged, btnRefresh.Click
        Try
            Dim provider As provider = DirectCast(Me.comboProviders.SelectedItem, keywordResearchControl.provider)
            If Not IsNothing(provider) Then
                WebBrowser1.Navigate(provider.ProviderUrl, False)
            End If
        Catch ex As Exception
            MsgBox("Keyword suggestion provider could not be found. Please select another.", MsgBoxStyle.Exclamation)
        End Try
        Me.EnableControls()
    End Sub

    ''' <summary>
    ''' Shared by the welcome page link and the help button, so both point at the same page.
    ''' </summary>
    Private Function GetHelpURL() As String
        Return SelvaZa.SEOInformer.webManager.GetHelpPage("video", "research_keywords")
    End Function

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' Open help file
        Try
            ' False keeps the help page in the embedded browser rather than opening a new window.
            Me.WebBrowser1.Navigate(GetHelpURL(), False)
        Catch ex As Exception
            MsgBox("Unable to locate online help.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' The button is only enabled when CanGoBack is true, but the call is still guarded.
        Try
            Me.WebBrowser1.GoBack()
        Catch ex As Exception
            MsgBox("Unable to go back", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        ' Guarded like GoBack, though the button is normally enabled only when CanGoForward is
        ' true.
        Try
            Me.WebBrowser1.GoForward()
        Catch ex As Exception
            MsgBox("Unable to go forward", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves three browser events, so status text and both history buttons refresh
    ''' together.
    ''' </summary>
    Private Sub WebBrowser1_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.StatusTextChanged, WebBrowser1.CanGoForwardChanged, WebBrowser1.CanGoBackChanged
        EnableControls()
    End Sub


    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' A maximum of 0 would divide by zero, and equal values mean loading has finished. Either
        ' case hides the bar.
        If e.MaximumProgress = 0 OrElse e.CurrentProgress = e.MaximumProgress Then
            Me.progressBar.Visible = False
        Else
            Try
                ' For example, 250 of 1000 gives 25. If the result falls outside the bar's range,
                ' the assignment throws and the catch hides the bar.
                Me.progressBar.Value = CInt(CDbl(e.CurrentProgress) / CDbl(e.MaximumProgress) * 100)
                Me.progressBar.Visible = True
            Catch ex As Exception
                Me.progressBar.Visible = False
            End Try
        End If
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        ' Halts the current load. The buttons and status update through the browser's change
        ' events rather than here.
        Me.WebBrowser1.Stop()
    End Sub
End Class
