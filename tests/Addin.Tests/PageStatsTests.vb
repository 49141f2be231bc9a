Imports System.Threading

''' <summary>PageStats over a page served on 127.0.0.1, against values worked out by hand.</summary>
Public Class PageStatsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own server, so every test starts one for itself and stops it again. The
    ''' robots.txt has an empty Disallow line first and then "Disallow:/bench.htm" with no space
    ''' after the colon, which is what the robots_blocking assertion depends on.
    ''' </summary>
    Private ReadOnly _site As New TestSite(New Dictionary(Of String, String) From {
        {"bench.htm", "<html><head><title>Oak benches</title><meta name=description content=""Benches of oak.""></head><body>" &
            "<h1>Oak</h1><p>Oak benches made of oak. Garden benches last.</p><img src=a.png alt=""oak bench""><img src=b.png alt=""ash"">" &
            "<a href=""/other.htm"">more oak</a></body></html>"},
        {"robots.txt", "User-agent: *" & vbLf & "Disallow:" & vbLf & "Disallow:/bench.htm"}})

    ''' <summary>
    ''' xUnit calls Dispose after each test, which stops the server process and removes its folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _site.Dispose()
    End Sub

    Private Function Load(ByVal page As String) As PageStats
        ' TestSite.Get retries until the freshly started server answers, so LoadHTML below never
        ' races the server's start-up. It fetches bench.htm even when the test asks for another
        ' page.
        _site.Get("bench.htm") ' waits for the server to answer
        Dim stats As New PageStats()
        Dim done As New ManualResetEvent(False)
        ' The callback only sets the event. The test thread blocks on it for up to 30 seconds,
        ' then checks that loading has finished before reading any result.
        stats.LoadHTML(_site.Url & page, String.Empty, Sub(s, e) done.Set())
        Assert.True(done.WaitOne(30000))
        Assert.False(stats.IsLoading)
        Return stats
    End Function

    <Fact>
    Public Sub ElementsGetTheirValuesAndRecommendations()
        Dim stats As PageStats = Load("bench.htm")
        Assert.Null(stats.Exception)
        stats.LoadSeoElements("oak", "default", "default")

        Assert.Equal("Oak benches", stats.PageTitle)
        Assert.Equal("Benches of oak.", stats.PageMetaDescription)
        ' The title "Oak benches" has 2 words, below the 3 - 12 range, so it fails. One of those 2
        ' words is "oak", which gives the 50% density.
        Assert.Equal(2, stats("title_word_count").Value)
        Assert.Equal("3 - 12", stats("title_word_count").FormattedRecommendation)
        Assert.False(stats("title_word_count").MeetsRecommendation)
        Assert.Equal("50%", stats("title_keyword_density").FormattedValue)
        Assert.True(stats("title_keyword_density").MeetsRecommendation)
        ' Four occurrences of "oak": one in the heading, two in the paragraph and one in the link
        ' text. The alt text "oak bench" adds none.
        Assert.Equal(4, stats("body_keyword_frequency").Value)
        Assert.Equal("No", stats("css_in_separate_file").FormattedValue)
        Assert.Equal("Yes", stats("css_in_separate_file").FormattedRecommendation)
        Assert.False(stats("css_in_separate_file").MeetsRecommendation)
        Assert.True(stats("has_frames").MeetsRecommendation)
        ' Only the relative "/other.htm" link is on the page, and it counts as internal.
        Assert.Equal(1, stats("internal_link_count").Value)
        ' An empty Disallow is passed over, and an entry without a space after the colon is read.
        Assert.True(stats("robots_blocking").Value)
        ' An unknown key gives Nothing rather than throwing.
        Assert.Null(stats("no_such_key"))

        Assert.Equal(PageStats.SummaryStatus.green, stats.GetSummaryStatus(PagePropertyCategory.linkCount))
        Assert.Equal(PageStats.SummaryStatus.yellow, stats.GetSummaryStatus(PagePropertyCategory.title))
        Assert.Equal(PageStats.SummaryStatus.red, stats.GetSummaryStatus(PagePropertyCategory.pageURL))

        Assert.Equal(New String() {"oak bench", "ash"}, stats.GetImageAltTexts().ToArray())
        Dim density As List(Of DensityResult) = stats.GetKeywordDensity(1, 10, 100, False)
        Assert.Equal(New String() {"oak", "benches"}, density.Select(Function(d) d.Word).ToArray())
        ' "oak oak" joins the heading's last word to the paragraph's first, and "oak garden" runs
        ' across the full stop. Pairs are therefore taken from the page's words as one run.
        Assert.Equal(New String() {"oak oak", "oak benches", "oak garden", "garden benches"}, stats.GetKeywordDensity(2, 10, 100, False).Select(Function(d) d.Word).ToArray())
    End Sub

    <Fact>
    Public Sub FailedFetchIsKeptAndStillCallsBack()
        ' The missing page makes the fetch fail. Load still returns, because the callback fires on
        ' failure too.
        Dim stats As PageStats = Load("missing.htm")
        Assert.IsType(Of Net.WebException)(stats.Exception)
        ' With no page loaded, asking for the SEO elements throws instead of giving empty values.
        Assert.Throws(Of Exception)(Sub() stats.LoadSeoElements("oak", "default", "default"))
    End Sub
End Class
