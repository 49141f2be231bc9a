Imports System.Configuration
Imports System.Configuration.Provider
Imports System.Windows.Forms

''' <summary>SEOData over SEO.config, the provider section, and the designer.</summary>
Public Class DataTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file. Each test instance has its own, and Dispose removes
    ''' it.
    ''' </summary>
    Private ReadOnly _file As String = Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_file)
    End Sub

    ''' <summary>
    ''' A fresh SEOData reads the file again, so whatever it sees must already have been written to
    ''' disk.
    ''' </summary>
    Private Function Reread() As SEOData
        Return New SEOData(_file)
    End Function

    <Fact>
    Public Sub SEODataWritesEachChangeAtOnce()
        ' Removes the empty temp file so SEOData starts with no file at all.
        File.Delete(_file)
        Dim data As New SEOData(_file)
        data.Title("~/a.aspx") = "Title"
        data.MetaDescription("~/a.aspx") = "Description"
        data.MetaKeywords("~/a.aspx") = "k1,k2"
        ' Both the primary word and the others are trimmed, and the blank one is dropped. The
        ' default indexer then reads them back as "x,y,z".
        data.SetOptimizationKeywords("~/a.aspx", " x ", New String() {"y", " ", "z"})
        data.InsertSEOItem(New SEOItem("~/b.aspx") With {.Title = "B"})

        Dim again As SEOData = Reread()
        Assert.Equal("Title", again.Title("~/a.aspx"))
        Assert.Equal("Description", again.MetaDescription("~/a.aspx"))
        Assert.Equal("k1,k2", again.MetaKeywords("~/a.aspx"))
        Assert.Equal("x,y,z", again("~/a.aspx"))
        Assert.Equal(2, again.GetSEOItems().Count)

        Dim b As SEOItem = again.GetSEOItem("~/b.aspx")
        b.Title = "B2"
        ' Update and delete each reach the file at once, as each Reread that follows shows.
        again.UpdateSEOItem(b)
        Assert.Equal("B2", Reread().Title("~/b.aspx"))
        again.DeleteSEOItem(b)
        Assert.Null(Reread().GetSEOItem("~/b.aspx"))
        ' A page with no entry gives String.Empty for its title, not Nothing.
        Assert.Equal(String.Empty, Reread().Title("~/b.aspx"))
    End Sub

    <Fact>
    Public Sub AddPageWordPutsPrimaryFirstAndSecondaryLast()
        Dim data As New SEOData(_file)
        data("~/p.aspx") = "a,b,c"
        ' A primary word already in the list moves to the front: "a,b,c" becomes "c,a,b".
        data.AddPageWord("~/p.aspx", "c", True)
        Assert.Equal("c,a,b", Reread()("~/p.aspx"))
        data.AddPageWord("~/p.aspx", " d ", False)
        ' " d " is trimmed and added last. "a" is already present, so it keeps its place and is
        ' not repeated. The blank word is ignored, which leaves c, a, b, d.
        data.AddPageWord("~/p.aspx", "a", False)
        data.AddPageWord("~/p.aspx", "  ", True)
        Assert.Equal(New String() {"c", "a", "b", "d"}, Reread().GetOptimizationKeywords("~/p.aspx").ToArray())
    End Sub

    <Fact>
    Public Sub LookupIgnoresCaseButDeleteAndDuplicatesDoNot()
        Dim data As New SEOData(_file)
        data.Title("~/Home.aspx") = "Home"
        ' A lookup finds "~/Home.aspx" under "~/home.aspx".
        Assert.Equal("Home", data.Title("~/home.aspx"))
        ' Inserting the same address in other case throws, so duplicates are judged without regard
        ' to case.
        Assert.ThrowsAny(Of Exception)(Sub() data.InsertSEOItem(New SEOItem("~/HOME.aspx")))
        ' Deleting with a different case removes nothing, as the reread title shows.
        data.DeleteSEOItem("~/home.aspx")
        Assert.Equal("Home", Reread().Title("~/Home.aspx"))
        ' A new SEOData deletes before it has read anything.
        Reread().DeleteSEOItem("~/Home.aspx")
        ' Deleting by the exact address leaves the file with no entries.
        Assert.Empty(Reread().GetSEOItems())
    End Sub

    <Fact>
    Public Sub AChangeThatCannotBeReadOrWrittenWholeFails()
        ' A file cut off partway is not rewritten from the entries before the cut.
        Const broken As String = "<pages><page url=""~/a.aspx"" page-title=""A"" /><page url="
        File.WriteAllText(_file, broken)
        ' Setting a title on a file that cannot be parsed throws. The assertion below shows the
        ' file is left exactly as it was.
        Assert.ThrowsAny(Of Exception)(Sub() Reread().Title("~/b.aspx") = "B")
        Assert.Equal(broken, File.ReadAllText(_file))
        ' A file in a missing folder can't be written.
        Dim nowhere As New SEOData(Path.Combine(_file & ".missing", "SEO.config"))
        Assert.ThrowsAny(Of Exception)(Sub() nowhere.Title("~/b.aspx") = "B")
    End Sub

    <Fact>
    Public Sub SEOItemTrimsAndRemovesValues()
        Dim item As New SEOItem("~/x.aspx")
        item("robots") = "   "
        Assert.False(item.ContainsData)
        item.Title = " a "
        Assert.Equal("a", item.Title)
        Assert.True(item.ContainsData)
        item.Title = Nothing
        Assert.False(item.ContainsKey("page-title"))
        Assert.Equal(String.Empty, item.Title)
    End Sub

    <Fact>
    Public Sub SectionGivesItsProvidersAndTheCollectionRefusesOthers()
        Dim config As String = _file & ".config"
        ' Maps a section named "seo" to the provider section type, and registers one XML provider
        ' whose xmlFile attribute is this test's temp file.
        File.WriteAllText(config, "<configuration><configSections><section name=""seo"" type=""SelvaZa.SEOInformer.SEOProviderSection, SelvaZa.SEOInformer"" /></configSections>" &
            "<seo defaultProvider=""xml""><providers><add name=""xml"" type=""SelvaZa.SEOInformer.XMLSEOProvider, SelvaZa.SEOInformer"" xmlFile=""" & _file & """ /></providers></seo></configuration>")
        Try
            Dim map As New ExeConfigurationFileMap With {.ExeConfigFilename = config}
            Dim section As SEOProviderSection = CType(ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None).GetSection("seo"), SEOProviderSection)
            Assert.Equal("xml", section.DefaultProvider)
            Dim providers As New SEOProvidersCollection()
            ' ProvidersHelper builds each configured provider into the collection. The xmlFile
            ' attribute ends up in the provider's XMLFile property.
            Web.Configuration.ProvidersHelper.InstantiateProviders(section.Providers, providers, GetType(SEOProvider))
            Assert.Equal(_file, CType(providers("xml"), XMLSEOProvider).XMLFile)
            ' An unknown provider name gives Nothing rather than throwing.
            Assert.Null(providers("other"))
            ' A provider that is not an SEOProvider is refused with an ArgumentException.
            Assert.Throws(Of ArgumentException)(Sub() providers.Add(New OtherProvider()))
        Finally
            File.Delete(config)
        End Try
    End Sub

    <Fact>
    Public Sub DesignerShowsItsBoxAndTheAboutVerbShowsTheAboutForm()
        ' Mono's ControlDesigner constructor throws NotImplementedException, so the designer is made
        ' without it; GetDesignTimeHtml and Verbs use only the designer's own fields.
        Dim designer As SEODesigner = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(SEODesigner)), SEODesigner)
        ' GetDesignTimeHtml returns markup that holds the control's name as plain text.
        Assert.Contains("SEO Informer", designer.GetDesignTimeHtml())

        Dim version As String = Nothing
        ' The assertion after Invoke needs the verb to show the About form modally. The timer then
        ' ticks in that form's message loop, reads both labels and closes the form, which lets
        ' Invoke return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       version = f.Controls.Find("labelVersion", True)(0).Text & " " & f.Controls.Find("labelCopyright", True)(0).Text
                                       f.Close()
                                       timer.Stop()
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        designer.Verbs(0).Invoke()
        Assert.Equal("Version 1.0.0.0 (c) 2006 SelvaZa, LLC.", version)
    End Sub

    ''' <summary>
    ''' A provider of the base type only, for the collection to refuse.
    ''' </summary>
    Private Class OtherProvider
        Inherits ProviderBase
    End Class
End Class
