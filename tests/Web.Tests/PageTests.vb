''' <summary>The tags that ASP.NET renders from SEO.config, through the control and the module.</summary>
Public Class PageTests

    ''' <summary>
    ''' Control.aspx has every field plus optimization keywords and robots. plain.aspx is listed in
    ''' lower case, and NoHead.aspx has a title that must never be rendered.
    ''' </summary>
    Private Const Config As String = "<pages><page url=""~/Control.aspx"" page-title=""Oak benches"" meta-description=""Benches of oak."" meta-keywords=""oak,bench"" optimization-keywords=""secret word"" robots=""noindex"" />" &
        "<page url=""~/plain.aspx"" page-title=""Plain title"" meta-description=""Plain text."" /><page url=""~/NoHead.aspx"" page-title=""Never"" /></pages>"

    ''' <summary>
    ''' The form must run at the server so the page can take part in postbacks.
    ''' </summary>
    Private Shared Function Page(ByVal head As String, ByVal body As String) As String
        Return "<%@ Page %><html>" & head & "<body><form runat=""server"">" & body & "</form></body></html>"
    End Function

    <Fact>
    Public Sub SeoControlWritesTheEntryOfItsAddress()
        ' Control.aspx has a server-side head and NoHead.aspx does not. Both pages hold the
        ' control.
        Using site As New TestSite(New Dictionary(Of String, String) From {
                {"SEO.config", Config},
                {"Control.aspx", "<%@ Register TagPrefix=""seo"" Namespace=""SelvaZa.SEOInformer"" Assembly=""SelvaZa.SEOInformer"" %>" & Page("<head runat=""server""><title>Old</title></head>", "<seo:SeoControl runat=""server"" />")},
                {"NoHead.aspx", "<%@ Register TagPrefix=""seo"" Namespace=""SelvaZa.SEOInformer"" Assembly=""SelvaZa.SEOInformer"" %>" & Page("<head><title>Old</title></head>", "<seo:SeoControl runat=""server"" />")}})
            Dim html As String = site.Get("Control.aspx")
            ' The entry's title replaces "Old", and the meta tags carry the ids that the add-in's
            ' parser uses to recognise tags written by the control.
            Assert.Matches("<title>\s*Oak benches\s*</title>", html)
            Assert.Contains("<meta name=""description"" content=""Benches of oak."" id=""seo_informer_meta_description""", html)
            Assert.Contains("<meta name=""keywords"" content=""oak,bench"" id=""seo_informer_meta_keywords""", html)
            Assert.Contains("<meta name=""robots"" content=""noindex""", html)
            Assert.Contains("<meta name=""seo_informer"" content=""true""", html)
            ' Optimization keywords stay in SEO.config and are never rendered.
            Assert.DoesNotContain("secret word", html)

            ' A postback (view state in the request) adds nothing.
            Dim postback As String = site.Get("Control.aspx?__EVENTTARGET=")
            Assert.DoesNotContain("seo_informer", postback)
            ' The page's own title is left unchanged on a postback.
            Assert.Matches("<title>\s*Old\s*</title>", postback)

            ' Without a server-side head there is nothing to add to.
            Dim noHead As String = site.Get("NoHead.aspx")
            Assert.DoesNotContain("seo_informer", noHead)
            ' The entry's title "Never" is not written anywhere on the page.
            Assert.DoesNotContain("Never", noHead)
        End Using
    End Sub

    <Fact>
    Public Sub ModuleWritesTheEntryOfPagesWithoutControlAndRereadsTheFile()
        ' The module is registered in web.config. Plain.aspx has no SeoControl, so any tags it
        ' gets come from the module.
        Using site As New TestSite(New Dictionary(Of String, String) From {
                {"SEO.config", Config},
                {"web.config", "<configuration><system.web><httpModules><add name=""seo"" type=""SelvaZa.SEOInformer.SEOHTTPModule, SelvaZa.SEOInformer"" /></httpModules></system.web></configuration>"},
                {"Plain.aspx", Page("<head runat=""server""><title>Old</title></head>", "text")}})
            ' The address is looked up without regard to case.
            Dim html As String = site.Get("Plain.aspx")
            Assert.Matches("<title>\s*Plain title\s*</title>", html)
            Assert.Contains("content=""Plain text."" id=""seo_informer_meta_description""", html)
            ' The plain.aspx entry has no meta keywords, so no keywords tag is written.
            Assert.DoesNotContain("seo_informer_meta_keywords", html)

            ' The file is rewritten while the server runs. The next request already shows the new
            ' title, so the module does not keep its first reading.
            File.WriteAllText(Path.Combine(site.Folder, "SEO.config"), Config.Replace("Plain title", "New title"))
            Assert.Matches("<title>\s*New title\s*</title>", site.Get("Plain.aspx"))
        End Using
    End Sub
End Class
