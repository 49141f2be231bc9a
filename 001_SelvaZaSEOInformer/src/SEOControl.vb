' Adds search-engine tags to an ASP.NET page from the entry stored for its app-relative path. On
' the first, non-postback load, SetupPage adds a seo_informer marker to the head. It then looks
' the path up through a lazily created SEOData and turns each key of the entry into the page title
' or a meta tag. The HTTP module in this document also calls SetupPage, on a control it never adds
' to the page.
Imports System.Web.UI
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Web.UI.Design
Imports System.Drawing
Imports System.Web.UI.HtmlControls

<Designer(GetType(SEODesigner))> _
<ToolboxData("<{0}:SeoControl runat=server></{0}:SeoControl>"), ToolboxBitmap(GetType(SeoControl), "SelvaZa.SEOInformer.SeoControl.bmp")> _
Public Class SeoControl
    Inherits Control
    Implements System.Web.UI.INamingContainer
    ''' <summary>
    ''' Created on first use by getseodata and kept for the control's lifetime.
    ''' </summary>
    Private _seodata As SEOData

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ' Postbacks are skipped, so tags are added only on the page's first request. Page is
        ' Nothing when the control is not on a page.
        If Not (Page Is Nothing) AndAlso Not (Page.IsPostBack) Then
            SetupPage(Page)
        End If
    End Sub

    ''' <summary>
    ''' When header is Nothing the element is built but never attached, so the call has no effect.
    ''' The id attribute is written only when one is given.
    ''' </summary>
    Private Shared Sub AddMetaTag(ByVal header As HtmlHead, ByVal metatagName As String, ByVal strContents As String, ByVal id As String)
        Dim aMeta As New HtmlMeta
        aMeta.Attributes.Add("name", metatagName)
        aMeta.Attributes.Add("content", strContents)
        If Not String.IsNullOrEmpty(id) Then
            aMeta.Attributes.Add("id", id)
        End If
        If Not IsNothing(header) Then
            header.Controls.Add(aMeta)
        End If
    End Sub

    Private Shared Sub AddMetaTagHttpEquiv(ByVal header As HtmlHead, ByVal metatagName As String, ByVal strContents As String, ByVal id As String)
        Dim aMeta As New HtmlMeta
        aMeta.Attributes.Add("http-equiv", metatagName)
        aMeta.Attributes.Add("content", strContents)
        If Not String.IsNullOrEmpty(id) Then
            aMeta.Attributes.Add("id", id)
        End If
        If Not IsNothing(header) Then
            header.Controls.Add(aMeta)
        End If
    End Sub

    Friend Sub SetupPage(ByVal page As Page)
        If Not IsNothing(page) Then
            ' Without a server-side head there is nowhere to put tags, so nothing is added, not
            ' even the marker.
            If IsNothing(page.Header) Then Return

            Dim url As String = page.Request.AppRelativeCurrentExecutionFilePath

            'meta tag to indicate that site is using SEO Control
            AddMetaTag(page.Header, "seo_informer", "true", Nothing)

            ' A path with no entry still gets the marker added above and nothing else.
            Dim seoItem As SEOItem = Me.getseodata.GetSEOItem(url)
            If seoItem IsNot Nothing Then
                For Each key As String In seoItem.Keys
                    If Not String.IsNullOrEmpty(key) Then
                        ' Keys are lowercased first, so Page-Title and page-title take the same
                        ' branch.
                        key = key.ToLower
                        Select Case key
                            Case "url"
                                'silently ignore URL as is not of any importance
                            Case Else
                                If key.StartsWith("optimization-") Then
                                    'silently ignore optimizations keywords
                                ElseIf key = "page-title" Then
                                    If Not String.IsNullOrEmpty(seoItem.Title) Then
                                        page.Title = seoItem.Title
                                    End If
                                ElseIf key = "meta-description" Then
                                    If Not String.IsNullOrEmpty(seoItem.MetaDescription) Then
                                        AddMetaTag(page.Header, "description", seoItem.MetaDescription, "seo_informer_meta_description")
                                    End If
                                ElseIf key = "meta-keywords" Then
                                    If Not String.IsNullOrEmpty(seoItem.MetaKeywords) Then
                                        AddMetaTag(page.Header, "keywords", seoItem.MetaKeywords, "seo_informer_meta_keywords")
                                    End If
                                Else
                                    ' Any other key, for example robots, becomes a meta tag named
                                    ' after the lowercased key. The item is read with that
                                    ' lowercased key, and an empty value adds nothing.
                                    loadTag(key, page, seoItem, vbNullString)
                                End If
                        End Select
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The default SEOData constructor makes the store the XML provider's default file, SEO.config
    ''' under the application's physical path during a request.
    ''' </summary>
    Private Function getseodata() As SEOData
        If _seodata Is Nothing Then
            _seodata = New SEOData
        End If
        Return _seodata
    End Function

    Private Shared Sub loadTag(ByVal key As String, ByVal page As Page, ByVal item As SEOItem, ByVal id As String)
        If Not String.IsNullOrEmpty(item(key)) Then
            AddMetaTag(page.Header, key, item(key), id)
        End If
    End Sub

End Class
