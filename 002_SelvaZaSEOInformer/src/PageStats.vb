Imports System.Net
Imports System.Threading

''' <summary>
''' The analysis of one page for the panes: LoadHTML fetches and parses the page in the background,
''' LoadSeoElements works out every SEOElement for a keyword from it.
''' </summary>
Public Class PageStats

    ''' <summary>
    ''' In order from best to worst, so the worst of several is their Math.Max.
    ''' </summary>
    Public Enum SummaryStatus
        green
        yellow
        red
    End Enum

    ' The number of words at the start and end of the body that KeywordInBeginning and
    ' KeywordInEnd look at.
    Private Const BODY_EDGE_WORDS As Integer = 50
    ' The number of characters of the body that the Body pane previews.
    Private Const BODY_BEGINNING_LENGTH As Integer = 500

    Private _stats As New SEOStats
    Private _elements As New SEOElements
    Private _isLoading As Boolean
    Private _exception As Exception

    Public ReadOnly Property IsLoading() As Boolean
        Get
            Return _isLoading
        End Get
    End Property

    ''' <summary>
    ''' Why the last load failed, or Nothing.
    ''' </summary>
    Public ReadOnly Property Exception() As Exception
        Get
            Return _exception
        End Get
    End Property

    ''' <summary>
    ''' Fetches the page in the background and analyses it; domainName, where given, stands for the
    ''' page's own host in the analysis. The callback runs on the background thread once loading
    ''' ends, failed or not.
    ''' </summary>
    Public Sub LoadHTML(ByVal url As String, ByVal domainName As String, ByVal callback As EventHandler)
        _isLoading = True
        _exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         Using client As New WebClient()
                                             client.Encoding = Text.Encoding.UTF8
                                             _stats.LoadHTML(client.DownloadString(url), url, domainName)
                                         End Using
                                     Catch ex As Exception
                                         _exception = ex
                                     End Try
                                     _isLoading = False
                                     If callback IsNot Nothing Then callback(Me, EventArgs.Empty)
                                 End Sub)
        worker.IsBackground = True
        worker.Start()
    End Sub

    ''' <summary>
    ''' Works out the value of every element for the keyword and loads its recommendation.
    ''' </summary>
    Public Sub LoadSeoElements(ByVal keyword As String, ByVal expert As String, ByVal engine As String)
        If _exception IsNot Nothing Then Throw New Exception(_exception.Message, _exception)
        keyword = If(keyword, String.Empty).Trim()
        For Each element As SEOElement In _elements.Values
            element.Expert = expert
            element.Engine = engine
            element.LoadRecommendation()
            element.Value = GetValue(element.Key, keyword)
        Next
    End Sub

    Private Function GetValue(ByVal key As String, ByVal keyword As String) As Object
        Dim body As Body = _stats.Body
        Select Case key
            Case "all_caps_title" : Return _stats.Title IsNot Nothing AndAlso _stats.Title.HasAllCapsTitle()
            Case "title_contains_stop_words" : Return _stats.Title IsNot Nothing AndAlso _stats.Title.HasStopWords()
            Case "css_in_separate_file" : Return _stats.HasExternalCSS()
            Case "has_controls" : Return _stats.HasControls()
            Case "has_frames" : Return _stats.HasFrames()
            Case "internal_javascript", "internal_vbscript" : Return _stats.HasInternalScript()
            Case "tiny_text" : Return _stats.HasTinyText()
            Case "robots_blocking" : Return _stats.Robots IsNot Nothing AndAlso _stats.Robots.IsRobotsBlockingSpidering
            Case "keyword_contains_stop_words" : Return StringAnalyzer.HasStopWords(keyword)
            Case "special_characters_in_url" : Return _stats.URL IsNot Nothing AndAlso _stats.URL.HasSpecialCharacters()
            Case "meta_keywords_InBody" : Return _stats.MetaKeywords IsNot Nothing AndAlso Not _stats.MetaKeywordsNotInBody()
            Case "keyword_repeats" : Return body IsNot Nothing AndAlso keyword <> String.Empty AndAlso body.HasKeywordRepeats(keyword)
            Case "body_keyword_in_beginning" : Return body IsNot Nothing AndAlso keyword <> String.Empty AndAlso body.KeywordInBeginning(keyword, BODY_EDGE_WORDS)
            Case "body_keyword_in_end" : Return body IsNot Nothing AndAlso keyword <> String.Empty AndAlso body.KeywordInEnd(keyword, BODY_EDGE_WORDS)
            Case "internal_link_count" : Return If(body Is Nothing, 0, body.InternalLinks.Count())
            Case "outbound_link_count" : Return If(body Is Nothing, 0, body.OutboundLinks.Count())
            Case "total_link_count" : Return If(body Is Nothing, 0, body.InternalLinks.Count() + body.OutboundLinks.Count())
        End Select

        ' The rest are one measure of one part of the page: the key is the part and the measure.
        Dim part As PageFactorBase = Nothing
        Dim measure As String = Nothing
        For Each name As String In New String() {"keyword_frequency", "keyword_density", "keyword_prominence", "word_count", "character_count"}
            If key.EndsWith("_" & name) Then
                measure = name
                part = GetPart(key.Substring(0, key.Length - name.Length - 1))
            End If
        Next
        If measure Is Nothing Then Return Nothing
        If part Is Nothing OrElse (measure.StartsWith("keyword") AndAlso keyword = String.Empty) Then
            If measure = "keyword_density" OrElse measure = "keyword_prominence" Then Return 0.0!
            Return 0
        End If
        Select Case measure
            Case "keyword_frequency" : Return part.GetKeywordFrequency(keyword)
            Case "keyword_density" : Return part.GetKeywordDensity(keyword) / 100
            Case "keyword_prominence" : Return part.GetKeywordProminence(keyword) / 100
            Case "word_count" : Return part.GetWordCount()
            Case Else : Return part.GetTextCC()
        End Select
    End Function

    Private Function GetPart(ByVal name As String) As PageFactorBase
        Select Case name
            Case "title" : Return _stats.Title
            Case "meta_description" : Return _stats.MetaDescription
            Case "meta_keywords" : Return _stats.MetaKeywords
            Case "url" : Return _stats.URL
        End Select
        Dim body As Body = _stats.Body
        If body Is Nothing Then Return Nothing
        Select Case name
            Case "body" : Return body
            Case "alternate_text" : Return body.AlternateTexts
            Case "h1" : Return body.Headers1
            Case "h2" : Return body.Headers2
            Case "h3" : Return body.Headers3
            Case "internal_link_text" : Return body.InternalLinks
            Case "outbound_link_text" : Return body.OutboundLinks
            Case "bold_text" : Return body.BoldedWords
            Case "underlined_text" : Return body.UnderlinedWords
            Case "italicized_text" : Return body.ItalicizedWords
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' The element of that key, or Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal key As String) As SEOElement
        Get
            If _elements.ContainsKey(key) Then Return _elements(key)
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Green when every element of the category meets its recommendation, red when none or fewer
    ''' than half do, yellow between.
    ''' </summary>
    Public Function GetSummaryStatus(ByVal category As PagePropertyCategory) As SummaryStatus
        Dim elements As List(Of SEOElement) = _elements.FindForCategory(category)
        Dim failed As Integer = 0
        For Each element As SEOElement In elements
            If Not element.MeetsRecommendation Then failed += 1
        Next
        If failed = 0 Then Return SummaryStatus.green
        If failed * 2 > elements.Count Then Return SummaryStatus.red
        Return SummaryStatus.yellow
    End Function

    Private Shared Function TextOf(ByVal factor As PageFactor) As String
        If factor Is Nothing Then Return String.Empty
        Return factor.Text.Trim()
    End Function

    Public ReadOnly Property PageTitle() As String
        Get
            Return TextOf(_stats.Title)
        End Get
    End Property

    Public ReadOnly Property PageMetaDescription() As String
        Get
            Return TextOf(_stats.MetaDescription)
        End Get
    End Property

    Public ReadOnly Property PageMetaKeywords() As String
        Get
            Return TextOf(_stats.MetaKeywords)
        End Get
    End Property

    Public ReadOnly Property PageURL() As String
        Get
            Return TextOf(_stats.URL)
        End Get
    End Property

    Public ReadOnly Property PageBody() As String
        Get
            Return TextOf(_stats.Body)
        End Get
    End Property

    Public ReadOnly Property PageBodyBeginning() As String
        Get
            Return Left(PageBody, BODY_BEGINNING_LENGTH)
        End Get
    End Property

    Public ReadOnly Property HaveSeoControl() As Boolean
        Get
            Return _stats.HasSeoControl
        End Get
    End Property

    Public ReadOnly Property ErrorLog() As List(Of ErrorResult)
        Get
            Return _stats.ErrorLog
        End Get
    End Property

    ''' <summary>
    ''' The densest phrases of the given number of words in the body, within the bounds in percent.
    ''' </summary>
    Public Function GetKeywordDensity(ByVal words As Integer, ByVal minimum As Single, ByVal maximum As Single, ByVal includeStopWords As Boolean) As List(Of DensityResult)
        If _stats.Body Is Nothing Then Return Nothing
        Return _stats.Body.GetKeywordDensity(words, minimum, maximum, includeStopWords)
    End Function

    Public Function GetImageAltTexts() As List(Of String)
        If _stats.Body Is Nothing Then Return Nothing
        Return _stats.Body.AlternateTexts.GetTextArray()
    End Function

    ''' <summary>
    ''' The words of a keyword phrase; Nothing for an empty one.
    ''' </summary>
    Public Shared Function ConvertToKeywordArray(ByVal keyword As String) As List(Of String)
        Return New SEOStats().StringToKeywordArray(keyword)
    End Function

End Class
