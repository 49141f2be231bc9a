''' <summary>
''' Supplies a random usage hint from a fixed list of eleven tip strings. GetRandomTip rebuilds that
''' list through GetTips on every call and picks one entry with a freshly seeded Random.
''' </summary>
Public Class Tips
    ''' <summary>
    ''' Random.Next excludes its upper bound, so with eleven tips the index runs from 0 to 10 and is
    ''' always valid. The seed is the current millisecond, a value from 0 to 999.
    ''' </summary>
    Public Shared Function GetRandomTip() As String
        Dim Tips As List(Of String) = GetTips()
        Dim Generator As Random = New Random(Date.Now.Millisecond)

        Dim Index As Integer = Generator.Next(0, Tips.Count)

        Return Tips(Index)
    End Function

    ''' <summary>
    ''' Returns a new list on each call, so a caller may change it without affecting later calls.
    ''' The order of the Add calls fixes each tip's index.
    ''' </summary>
    Private Shared Function GetTips() As List(Of String)
        Dim Tips As List(Of String) = New List(Of String)

        Tips.Add("Optimization stats will update automatically each time you update and save new content.")
        Tips.Add("Maximize traffic by finding popular keywords related to your site’s content that users are searching for.")
        Tips.Add("Pay-per-click advertisers such as Google (Adwords) provide conversion tracking tools that will allow you to locate which keywords are resulting in sales.")
        Tips.Add("The 'Keyword Density Analysis’ tool is a great way to spot other words or phrases on your page that may be interfering with your target optimization keywords.")
        Tips.Add("When switching from page to page, SEO Informer will load the primary optimization keyword automatically.")
        Tips.Add("Adding the SEO Informer control to a page (or Master Page) will allow you to edit page titles, meta keywords, etc., directly from the stats tool.")
        Tips.Add("It is important that you link to each page using the primary keyword for which you want to optimize it for. This is accomplished by placing the keywords into the ‘Text’ of the hyperlink.")
        Tips.Add("The length of time a page has been active on the web has a great effect on ranking in the search engines. Pages that have been established longer will receive a bonus over pages that haven’t.")
        Tips.Add("Using page footers is a great way to get your target keywords in the last 25 words of your page copy. ")
        Tips.Add("The 'Keyword Density Analysis’ is a great way to discover naturally occurring keywords (that already exist in your page copy), that you may have otherwise overlooked.")
        Tips.Add("Without changing your primary/secondary keywords, you can obtain quick stats on a prospective keyword by entering it into the combo box on the toolbar and pressing the Enter key.")

        Return Tips
    End Function
End Class
