' Builds SEO statistics for one HTML page: LoadHTML parses the markup into a node tree, fixes the
' page URL (optionally moved onto an alternate domain), then walks every element depth-first and
' routes each tag to a handler. The handlers fill shared fields: the Body with its links,
' emphasis, headings and image alts, plus the Title, the meta keywords and description, and the
' page feature flags. Problems are mostly appended to ErrorLog rather than thrown. The accessors
' and comparison methods only return meaningful results after LoadHTML has run.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Strings
Imports System.Collections.Generic

Public Class SEOStats

    Private Const DOMAIN_PREFIX As String = "://"
    Private Const ROBOTS_FILENAME As String = "robots.txt"


    Private m_strHTML As String = String.Empty
    Private m_Document As HTMLDocument
    Private m_oBody As Body
    Private m_oTitle As Title
    Private m_oURL As URL
    Private m_oRobots As Robots
    Private m_oMetaKeywords As PageFactor
    Private m_oMetaDescription As PageFactor
    Private m_strDomainName As String
    ''' <summary>
    ''' Shared log filled during LoadHTML and by MetaKeywordsNotInBody. Nothing here clears it, so
    ''' entries accumulate across calls on one instance.
    ''' </summary>
    Private m_oErrorLog As New List(Of ErrorResult)
    Private m_bHasInternalScript As Boolean = False
    Private m_bHasInternalCSS As Boolean = False
    Private m_bHasExternalScript As Boolean = False
    Private m_bHasExternalCSS As Boolean = False
    Private m_bHasControls As Boolean = False
    Private m_bHasFrames As Boolean = False
    Private m_bHasMetaRefresh As Boolean = False
    Private m_bHasTinyText As Boolean = False
    Private m_bHasSeoControl As Boolean = False
    ''' <summary>
    ''' Set by LoadHTML before parsing starts, because handleHyperlink reads DomainName, which is
    ''' derived from this value.
    ''' </summary>
    Private _pageUrl As String

    Public ReadOnly Property DomainName() As String
        Get
            If String.IsNullOrEmpty(m_strDomainName) Then
                Try
                    Dim uriInstance As New System.Uri(_pageUrl)
                    m_strDomainName = uriInstance.Authority
                Catch ex As Exception
                    m_strDomainName = String.Empty
                End Try

            End If

            Return m_strDomainName
        End Get
    End Property

    Public ReadOnly Property HasSeoControl() As Boolean
        Get
            Return m_bHasSeoControl
        End Get
    End Property

    Public ReadOnly Property Body() As Body
        Get
            Return m_oBody
        End Get
    End Property

    Public ReadOnly Property Robots() As Robots
        Get
            Return m_oRobots
        End Get
    End Property
    Public ReadOnly Property URL() As URL
        Get
            Return m_oURL
        End Get
    End Property

    Public ReadOnly Property Title() As Title
        Get
            Return m_oTitle
        End Get
    End Property

    Public ReadOnly Property MetaKeywords() As PageFactor
        Get
            Return m_oMetaKeywords
        End Get
    End Property

    Public ReadOnly Property MetaDescription() As PageFactor
        Get
            Return m_oMetaDescription
        End Get
    End Property
    Public ReadOnly Property ErrorLog() As List(Of ErrorResult)
        Get
            Return m_oErrorLog
        End Get
    End Property

    Public Function HasTinyText() As Boolean
        Return m_bHasTinyText
    End Function

    ''' <summary>
    ''' Determines whether keywords exist in the meta keywords list that do
    ''' not appear in the body of the document.
    ''' </summary>
    Public Function MetaKeywordsNotInBody() As Boolean
        ' With no meta keywords this falls through to the Boolean default, False. Otherwise the
        ' keywords missing from the body are appended to a list taken from GetWordList.
        If Not IsNothing(MetaKeywords) Then
            Return MetaKeywordsNotInBody(MetaKeywords.GetWordList)
        End If
    End Function

    ''' <summary>
    ''' Determines whether keywords exist in the meta keywords list that do
    ''' not appear in the body of the document.
    ''' </summary>
    ''' <param name="oCollection">Receives the meta keywords that are not found in the body of the document</param>
    Public Function MetaKeywordsNotInBody(ByRef oCollection As List(Of String)) As Boolean
        Dim bNotFound As Boolean = False
        Dim strItem As String

        ' A Nothing receiver returns False without logging, while a missing body or keywords below
        ' are logged.
        If oCollection Is Nothing Then Return False

        If Body Is Nothing Then
            ErrorLog.Add(New ErrorResult(PageSection.MetaKeywords, "Unable to do a <Meta Keywords> to <Body> comparison because a page body could not be found."))
            Return False
        ElseIf MetaKeywords Is Nothing Then
            ErrorLog.Add(New ErrorResult(PageSection.MetaKeywords, "Unable to do a <Meta Keywords> to <Body> comparison because meta keywords could not be found."))
            Return False
        End If

        Dim oMetaKeywords As List(Of String) = MetaKeywords.GetWordList()

        If oMetaKeywords Is Nothing Then
            ErrorLog.Add(New ErrorResult(PageSection.MetaKeywords, "Unable to obtain meta keywords list."))
        Else
            For Each strItem In oMetaKeywords
                ' A keyword counts as missing only when its body frequency is exactly zero. A
                ' keyword listed twice is appended twice.
                If Body.GetKeywordFrequency(strItem) = 0 Then
                    bNotFound = True
                    oCollection.Add(strItem)
                End If
            Next
        End If

        Return bNotFound
    End Function

    Public Function HasMetaRefresh() As Boolean
        Return m_bHasMetaRefresh
    End Function

    Public Function HasControls() As Boolean
        Return m_bHasControls
    End Function

    Public Function HasInternalScript() As Boolean
        Return m_bHasInternalScript
    End Function

    Public Function HasExternalScript() As Boolean
        Return m_bHasExternalScript
    End Function

    Public Function HasInternalCSS() As Boolean
        Return m_bHasInternalCSS
    End Function

    Public Function HasExternalCSS() As Boolean
        Return m_bHasExternalCSS
    End Function

    Public Function HasFrames() As Boolean
        Return m_bHasFrames
    End Function


    ''' <summary>
    ''' Pairs a fragment of markup with a line number.
    ''' </summary>
    Public Class PageResult
        Public HTML As String
        Public LineNumber As Integer
    End Class

    ''' <summary>
    ''' Tags each ErrorResult with the page area it concerns.
    ''' </summary>
    Public Enum PageSection
        Other = 0
        MetaDescription
        Body
        Linking
        PageTitle
        Headings
        ImageAlts
        MetaKeywords
        PageURL
    End Enum

    Public Sub LoadHTML(ByVal strHTML As String, ByVal strPageURL As String, ByVal alternateDomainName As String)
        Try
            ' Uses the URL as passed in, before any alternate-domain rewrite below. A constructor
            ' failure is logged under Other and leaves Robots as Nothing.
            m_oRobots = New Robots(strPageURL)
        Catch ex As Exception
            ErrorLog.Add(New ErrorResult(PageSection.Other, ex.Message))
        End Try


        Dim oDocument As HTMLDocument = HTMLDocument.Create(strHTML, False)
        Dim oNodes As HTMLNodeCollection = oDocument.Nodes

        If Not String.IsNullOrEmpty(alternateDomainName) Then
            alternateDomainName = alternateDomainName.ToLower.Replace("http://", "")
            alternateDomainName = alternateDomainName.ToLower.Replace("https://", "")

            ' Unlike the later URL parse, this one is outside any Try, so with an alternate domain
            ' set, a URL that System.Uri rejects propagates out of LoadHTML.
            Dim uriInstance As New System.Uri(strPageURL)
            Dim mintIndex As Integer
            Dim strNewParam As String
            mintIndex = uriInstance.LocalPath.IndexOf("/", 1)
            If mintIndex > -1 Then
                strNewParam = uriInstance.LocalPath.Substring(mintIndex)
            Else
                strNewParam = uriInstance.LocalPath
            End If

            strPageURL = String.Format("http://{0}{1}", alternateDomainName, strNewParam)


        End If

        _pageUrl = strPageURL
        ' Fields such as Title and the meta tags are only set when still Nothing, so a second
        ' LoadHTML on the same instance keeps the earlier values and logs the new ones as
        ' duplicates.
        parseHTML(oNodes)

        Try
            Dim uriInstance As New System.Uri(_pageUrl)
            m_oURL = New URL(uriInstance.Authority & uriInstance.AbsolutePath)
        Catch ex As Exception
            ErrorLog.Add(New ErrorResult(PageSection.PageURL, ex.Message & " (Page URL Panel)"))
        End Try


    End Sub

    Public Function StringToKeywordArray(ByVal strKeywords As String) As List(Of String)
        Dim oWordAnalyis As WordAnalysis = Nothing
        Dim strKeywordArray As List(Of String) = Nothing

        ' Returns Nothing for empty input, and also when the analyzer yields no result.
        If String.IsNullOrEmpty(strKeywords) Then Return Nothing

        oWordAnalyis = StringAnalyzer.TextToParseObj(strKeywords)

        If Not IsNothing(oWordAnalyis) Then
            strKeywordArray = oWordAnalyis.WordCollection
        End If

        Return strKeywordArray
    End Function

    ''' <summary>
    ''' Pre-order walk: an element is handled before its children. That lets BODY create m_oBody
    ''' before the links, emphasis and headings inside it are met. Non-element nodes are skipped
    ''' here.
    ''' </summary>
    Private Sub parseHTML(ByVal nodes As HTMLNodeCollection)
        For Each node As HTMLNode In nodes
            If TypeOf node Is HTMLElement Then
                handleHTMLTag(node)
                parseHTML(DirectCast(node, HTMLElement).Nodes)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Appends the text of every descendant text node to strOutput, trimmed and followed by one
    ''' space. So "&lt;b&gt;Hello &lt;i&gt;World&lt;/i&gt;&lt;/b&gt;" yields "Hello World ". Text
    ''' whose parent is SCRIPT is left out and only sets the internal-script flag, so that flag is
    ''' raised only for scripts inside a collected subtree.
    ''' </summary>
    Private Sub getAllChildrenText(ByVal oNodeChildren As HTMLNodeCollection, ByRef strOutput As String)
        For Each node As HTMLNode In oNodeChildren
            If TypeOf node Is HTMLElement Then
                getAllChildrenText(DirectCast(node, HTMLElement).Nodes, strOutput)
            Else
                Select Case UCase(node.Parent.Name)
                    Case "SCRIPT"
                        m_bHasInternalScript = True
                    Case Else
                        strOutput &= Trim(node.ToString) & " "
                End Select
            End If
        Next
    End Sub

    Private Sub handleHyperlink(ByVal oNode As HTMLNode)
        Dim strURL As String = String.Empty
        Dim strText As String = DirectCast(oNode, HTMLElement).Text

        Try
            ' Any failure reading HREF leaves the URL empty, so the link is logged below as having
            ' no HREF.
            strURL = DirectCast(oNode, HTMLElement).Attributes.Item("HREF").Value
        Catch
            strURL = String.Empty
        End Try

        ' A link met before BODY is logged and dropped, like the other body content. The
        ' string comparison is true for any non-empty string, and a Nothing value compares as
        ' empty.
        If Body Is Nothing Then
            m_oErrorLog.Add(New ErrorResult(PageSection.Linking, "Hyperlink appears outside of body. Content will be ignored."))
        ElseIf strURL > String.Empty Then
            ' A URL containing "://" is treated as absolute and sorted by a case-insensitive
            ' search for the page's domain. Anything else, such as "/about" or "page.htm", is
            ' counted as internal. If DomainName is empty, the search always succeeds and every
            ' absolute link counts as internal.
            If strURL.Contains(DOMAIN_PREFIX) Then
                If strURL.ToUpper.Contains(DomainName.ToUpper) Then
                    Body.InternalLinks.Add(New PageFactor(strText, oNode.HTML, oNode.ToString))
                Else
                    Body.OutboundLinks.Add(New PageFactor(strText, oNode.HTML, oNode.ToString))
                End If
            Else
                Body.InternalLinks.Add(New PageFactor(strText, oNode.HTML, oNode.ToString))
            End If
        Else
            m_oErrorLog.Add(New ErrorResult(PageSection.Linking, "Hyperlink contains no HREF. Content will be ignored."))
        End If
    End Sub

    Private Sub handleHTMLTag(ByVal oNode As HTMLNode)
        Dim strTagText As String = String.Empty


        ' Tag names are compared upper-cased, so "<Body>" and "<BODY>" match alike. Each
        ' body-dependent case logs and drops its content when no BODY has been handled yet.
        Select Case UCase(DirectCast(oNode, HTMLElement).Name)
            Case "A"
                handleHyperlink(oNode)
            Case "BODY"
                ' Collects the text of the whole body, including text that the nested handlers
                ' below will collect again for their own lists.
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                m_oBody = New Body(strTagText, oNode.HTML, oNode.ToString)
            Case "STRONG", "B"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Body, "Bolded content appears outside of body. Content will be ignored."))
                Else
                    Body.BoldedWords.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If
            Case "U"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Body, "Underlined content appears outside of body. Content will be ignored."))
                Else
                    Body.UnderlinedWords.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If
            Case "I", "EM"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Body, "Italicized content appears outside of body. Content will be ignored."))
                Else
                    Body.ItalicizedWords.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If

            Case "H1"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Headings, "Header tag appears outside of body. Content will be ignored."))
                Else
                    Body.Headers1.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If

            Case "H2"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Headings, "Header tag appears outside of body. Content will be ignored."))
                Else
                    Body.Headers2.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If

            Case "H3"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Headings, "Header tag appears outside of body. Content will be ignored."))
                Else
                    Body.Headers3.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If

            Case "H4"
                getAllChildrenText(DirectCast(oNode, HTMLElement).Nodes, strTagText)
                If Body Is Nothing Then
                    m_oErrorLog.Add(New ErrorResult(PageSection.Headings, "Header tag appears outside of body. Content will be ignored."))
                Else
                    Body.Headers4.Add(New PageFactor(strTagText, oNode.HTML, oNode.ToString))
                End If

            Case "IMG"
                handleImageTag(oNode)

            Case "TITLE"
                ' Only the first TITLE is kept. Its text is the HTML of its first child only, so
                ' "<title>A<b>B</b></title>" records "A". The last argument records whether the
                ' tag sits directly under HEAD.
                If Not Title Is Nothing Then
                    ErrorLog.Add(New ErrorResult(PageSection.PageTitle, "Title tag detected twice. Tag will be ignored."))
                Else
                    If IsNothing(oNode.FirstChild) Then
                        strTagText = String.Empty
                    Else
                        strTagText = oNode.FirstChild.HTML
                    End If

                    m_oTitle = New Title(strTagText, oNode.HTML, oNode.ToString, oNode.Parent IsNot Nothing AndAlso oNode.Parent.Name.ToUpper = "HEAD")
                End If
            Case "FONT"
                handleFontTag(oNode)
            Case "META"
                handleMetaTag(oNode)

            Case "STYLE"
                m_bHasInternalCSS = True
            Case "LINK"
                handleLinkTag(oNode)
            Case "INPUT", "SELECT", "TEXTAREA"
                m_bHasControls = True

            Case "FRAMESET"
                m_bHasFrames = True
        End Select


    End Sub

    Private Sub handleLinkTag(ByVal oMetaElement As HTMLElement)

        ' External CSS is detected only through a TYPE attribute equal to text/css in any case. A
        ' stylesheet link without TYPE is not counted.
        For Each oAttribute As HTMLAttribute In oMetaElement.Attributes
            Select Case UCase(oAttribute.Name)
                Case "TYPE"
                    If oAttribute.Value.ToUpper = "TEXT/CSS" Then
                        m_bHasExternalCSS = True
                    End If
            End Select
        Next
    End Sub

    Private Sub handleFontTag(ByVal oFontElement As HTMLElement)

        For Each oAttribute As HTMLAttribute In oFontElement.Attributes
            Select Case UCase(oAttribute.Name)
                Case "SIZE"
                    ' The value is upper-cased here and lower-cased in isTinyTextValue, so "11PX"
                    ' still matches.
                    If Me.isTinyTextValue(oAttribute.Value.ToUpper) Then
                        m_bHasTinyText = True
                    End If

            End Select
        Next
    End Sub

    ''' <summary>
    ''' Accepts font sizes 0 and 1, xx-small and x-small, 0pt through 7pt, and 0px through 11px. So
    ''' size "2" or "12px" is not tiny.
    ''' </summary>
    Private Function isTinyTextValue(ByVal strValue As String) As Boolean
        Dim ret As Boolean = False

        Select Case strValue.ToLower
            Case "0", "1"
                ret = True
            Case "xx-small", "x-small"
                ret = True
            Case "7pt", "6pt", "5pt", "4pt", "3pt", "2pt", "1pt", "0pt"
                ret = True
            Case "11px", "10px", "9px", "8px", "7px", "6px", "5px", _
                    "4px", "3px", "2px", "1px", "0px"
                ret = True
        End Select

        Return ret

    End Function
    Private Sub handleImageTag(ByVal oMetaElement As HTMLElement)

        ' Only an ALT attribute contributes, so an image without ALT adds nothing and logs
        ' nothing.
        For Each oAttribute As HTMLAttribute In oMetaElement.Attributes
            Select Case UCase(oAttribute.Name)
                Case "ALT"

                    If Body Is Nothing Then
                        m_oErrorLog.Add(New ErrorResult(PageSection.Body, "Image appears outside of body."))
                    Else
                        Body.AlternateTexts.Add(New PageFactor(oAttribute.Value, oAttribute.HTML, oAttribute.ToString))
                    End If

            End Select
        Next
    End Sub

    Private Sub handleMetaTag(ByVal oMetaElement As HTMLElement)

        For Each oAttribute As HTMLAttribute In oMetaElement.Attributes
            ' Attribute names and NAME values are matched case-insensitively. A meta tag is
            ' checked for both NAME and HTTP-EQUIV.
            Select Case UCase(oAttribute.Name)
                Case "NAME"

                    Select Case UCase(oAttribute.Value)
                        Case "KEYWORDS"

                            If Not MetaKeywords Is Nothing Then
                                ErrorLog.Add(New ErrorResult(PageSection.MetaKeywords, "Meta keywords tag detected twice. Tag will be ignored."))
                            Else
                                ' A missing CONTENT attribute gives an empty string rather than
                                ' Nothing. FromSEOControl is assigned only when an ID attribute
                                ' exists.
                                m_oMetaKeywords = New PageFactor(If(Not oMetaElement.Attributes.Item("CONTENT") Is Nothing, oMetaElement.Attributes.Item("CONTENT").Value, ""), "", oMetaElement.ToString)

                                If Not IsNothing(oMetaElement.Attributes("ID")) Then
                                    m_oMetaKeywords.FromSEOControl = (oMetaElement.Attributes("ID").Value.ToLower = "seo_informer_meta_keywords")
                                End If
                            End If

                        Case "DESCRIPTION"
                            If Not MetaDescription Is Nothing Then
                                ErrorLog.Add(New ErrorResult(PageSection.MetaDescription, "Meta description tag detected twice. Tag will be ignored."))
                            Else
                                m_oMetaDescription = New PageFactor(If(Not oMetaElement.Attributes.Item("CONTENT") Is Nothing, oMetaElement.Attributes.Item("CONTENT").Value, ""), "", oMetaElement.ToString)
                                If Not IsNothing(oMetaElement.Attributes("ID")) Then
                                    m_oMetaDescription.FromSEOControl = (oMetaElement.Attributes("ID").Value.ToLower = "seo_informer_meta_description")
                                End If
                            End If
                        ' Evaluates to "SEO_INFORMER", which matches the upper-cased NAME value.
                        ' Only a CONTENT of "true" in any case sets the flag, and later tags never
                        ' clear it.
                        Case "seo_informer".ToUpper
                            Dim strControlState As String = If(Not oMetaElement.Attributes.Item("CONTENT") Is Nothing, oMetaElement.Attributes.Item("CONTENT").Value, "").ToUpper

                            If (strControlState = "TRUE") Then
                                m_bHasSeoControl = True
                            End If
                    End Select

                Case "HTTP-EQUIV"
                    Select Case oAttribute.Value.ToUpper
                        ' Either http-equiv value raises the same flag.
                        Case "REFRESH", "REDIRECT"
                            m_bHasMetaRefresh = True
                    End Select
            End Select
        Next
    End Sub

End Class
