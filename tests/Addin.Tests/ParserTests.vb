''' <summary>The HTML classes, through SEOStats.LoadHTML on untidy pages.</summary>
Public Class ParserTests

    ' Nothing listens on port 1, so no robots.txt is found.
    Private Const PageUrl As String = "http://127.0.0.1:1/shop/page.aspx"

    ''' <summary>
    ''' Parses the given HTML as if it had been fetched from PageUrl. An alternate domain, when
    ''' given, also counts as the page's own.
    ''' </summary>
    Private Shared Function Load(ByVal html As String, Optional ByVal alternateDomain As String = Nothing) As SEOStats
        Dim stats As New SEOStats()
        stats.LoadHTML(html, PageUrl, alternateDomain)
        Return stats
    End Function

    <Fact>
    Public Sub HeadGivesTitleMetaTagsAndMarker()
        ' The title inside the comment is skipped, tag and attribute names are matched in any
        ' case, and the second title is logged rather than replacing the first.
        Dim stats As SEOStats = Load("<!DOCTYPE html><!-- <title>not this</title> --><HTML><Head><TITLE>Oak &amp; Ash</TITLE><title>Second</title>" &
            "<meta name=description content='Benches of oak' id=seo_informer_meta_description><META NAME=""Keywords"" CONTENT=""oak, bench"">" &
            "<meta name=""seo_informer"" content=""TRUE""/></head><body>x</body></html>")
        ' RawText keeps the entity "&amp;" as written in the page.
        Assert.Equal("Oak &amp; Ash", stats.Title.RawText)
        ' True here because the title comes before every meta tag in the head.
        Assert.True(stats.Title.IsTitleFirstInHeadTag())
        Assert.Contains(stats.ErrorLog, Function(e) e.Message.StartsWith("Title tag detected twice"))
        Assert.Equal("Benches of oak", stats.MetaDescription.RawText)
        ' The id seo_informer_meta_description is what marks this tag as written by the control.
        ' The keywords tag below has no id and is not marked.
        Assert.True(stats.MetaDescription.FromSEOControl)
        Assert.Equal("oak, bench", stats.MetaKeywords.RawText)
        Assert.False(stats.MetaKeywords.FromSEOControl)
        Assert.True(stats.HasSeoControl)
        ' HasSeoControl compares the seo_informer content without regard to case: "TRUE" gives
        ' True, "false" gives False.
        Assert.False(Load("<html><head><meta name=seo_informer content=false></head></html>").HasSeoControl)
    End Sub

    <Fact>
    Public Sub BodyGroupsItsTextEmphasisHeadingsAndAltTexts()
        ' The paragraphs and list items are never closed, emphasis is nested inside headings, and
        ' the script holds a bare "<".
        Dim stats As SEOStats = Load("<html><head><style>p {}</style></head><BODY><h1>Oak <i>benches</i></h1><p>First <b>bold</b><p>Second <STRONG>strong</STRONG>" &
            "<br>after break<ul><li><u>under</u><li><em>emphasis</em></ul><h2>Two</h2><h3>Three</h3><h4>Four</h4>" &
            "<script type=""text/javascript"">var hidden = 1 < 2;</script><img src=a.png alt=""oak bench""><IMG SRC='b.png' ALT='ash'><img src=c.png></body></html>")
        Dim body As Body = stats.Body
        ' Each run of text is followed by one space. Script contents and alt texts stay out, and
        ' the "<" inside the script does not end it early.
        Assert.Equal("Oak benches First bold Second strong after break under emphasis Two Three Four ", body.Text)
        Assert.True(stats.HasInternalScript())
        ' The inline style in the head counts as internal CSS, just as the inline script counts as
        ' internal script.
        Assert.True(stats.HasInternalCSS())
        ' b and strong both land in BoldedWords, and i and em in ItalicizedWords. Each entry keeps
        ' the trailing space that Text has.
        Assert.Equal(New String() {"bold ", "strong "}, body.BoldedWords.GetTextArray().ToArray())
        Assert.Equal(New String() {"under "}, body.UnderlinedWords.GetTextArray().ToArray())
        Assert.Equal(New String() {"benches ", "emphasis "}, body.ItalicizedWords.GetTextArray().ToArray())
        ' A heading's entry includes the text of tags nested inside it.
        Assert.Equal(New String() {"Oak benches "}, body.Headers1.GetTextArray().ToArray())
        Assert.Equal(New String() {"Two ", "Three ", "Four "}, {body.Headers2.GetTextArray()(0), body.Headers3.GetTextArray()(0), body.Headers4.GetTextArray()(0)})
        ' Quoted, single-quoted and upper-case ALT attributes are all read. The image without alt
        ' adds no entry.
        Assert.Equal(New String() {"oak bench", "ash"}, body.AlternateTexts.GetTextArray().ToArray())
    End Sub

    <Fact>
    Public Sub TagsOutOfPlaceOrWithoutContentAreLoggedOrReadAsEmpty()
        ' Meta tags without content, and an anchor placed in the head.
        Dim stats As SEOStats = Load("<html><head><meta name=keywords><meta name=description><meta name=seo_informer>" &
            "<a href=""/x"">early</a></head><body>x</body></html>")
        ' A missing content attribute reads as an empty string, not Nothing.
        Assert.Equal("", stats.MetaKeywords.RawText)
        Assert.Equal("", stats.MetaDescription.RawText)
        ' A seo_informer tag without content does not count as the control's marker.
        Assert.False(stats.HasSeoControl)
        Assert.Contains(stats.ErrorLog, Function(e) e.Message.StartsWith("Hyperlink appears outside of body"))
        ' A page may leave out its html and head tags.
        Assert.Equal("Oak", Load("<!DOCTYPE html><title>Oak</title><p>x</p>").Title.RawText)
    End Sub

    <Fact>
    Public Sub KeywordPhrasesAreMatchedByTheirWords()
        ' Punctuation between the phrase's words does not hide the next occurrence.
        Assert.Equal(100.0F, StringAnalyzer.GetKeywordDensity("oak bench oak bench", "oak, bench"))
        ' With stop words included, a phrase that ends in one is listed as well.
        Assert.Contains("carved of", StringAnalyzer.GetKeywordDensity("oak bench carved of oak", 2, 0, 100, True).Select(Function(d) d.Word))
    End Sub

    <Fact>
    Public Sub LinksAreInternalByThePagesDomainOrTheAlternateOne()
        ' A relative link, an absolute link to the page's own host and port, an upper-case link to
        ' another host with nested bold text, and an anchor with a name but no href.
        Const html As String = "<html><body><a href=""/about.aspx"">About</a><a href='http://127.0.0.1:1/x'>Self</a>" &
            "<A HREF=http://www.example.com/>Other <b>site</b></A><a name=anchor>none</a></body></html>"
        Dim stats As SEOStats = Load(html)
        ' A link is internal when it is relative or its host and port match the page's address.
        Assert.Equal(New String() {"About", "Self"}, stats.Body.InternalLinks.GetTextArray().ToArray())
        ' Text split by the nested bold tag is joined as "Other site", without the trailing space
        ' the emphasis lists have.
        Assert.Equal(New String() {"Other site"}, stats.Body.OutboundLinks.GetTextArray().ToArray())
        ' The name-only anchor is logged and is put in neither list.
        Assert.Contains(stats.ErrorLog, Function(e) e.Message.StartsWith("Hyperlink contains no HREF"))

        ' The alternate domain is given in mixed case with a scheme, yet it still matches the
        ' lower-case link.
        stats = Load(html, "http://WWW.Example.com")
        Assert.Equal(New String() {"About", "Other site"}, stats.Body.InternalLinks.GetTextArray().ToArray())
        ' URL.Text becomes the lower-cased alternate host followed by only the page's file name.
        ' The scheme and the "/shop" folder are dropped.
        Assert.Equal("www.example.com/page.aspx", stats.URL.Text)
    End Sub

    <Fact>
    Public Sub PageIssueFlags()
        ' A stylesheet link with no type attribute is not counted as external CSS, so every flag
        ' stays False.
        Dim plain As SEOStats = Load("<html><head><link rel=stylesheet href=a.css></head><body><p>x</p></body></html>")
        Assert.False(plain.HasTinyText() OrElse plain.HasFrames() OrElse plain.HasControls() OrElse plain.HasExternalCSS() OrElse plain.HasMetaRefresh())

        ' The type "Text/CSS" is matched without regard to case. The frameset, font size=1, form
        ' fields and refresh meta each raise one flag.
        Dim flagged As SEOStats = Load("<html><head><link rel=stylesheet type=""Text/CSS"" href=a.css><meta http-equiv=refresh content=""0;url=/x""></head>" &
            "<frameset><frame src=a.htm></frameset><body><font size=1>tiny</font><form><input type=text><select></select></form></body></html>")
        Assert.True(flagged.HasTinyText())
        Assert.True(flagged.HasFrames())
        Assert.True(flagged.HasControls())
        Assert.True(flagged.HasExternalCSS())
        Assert.True(flagged.HasMetaRefresh())
    End Sub
End Class
