Imports System.Windows.Forms
Imports System.Diagnostics
Imports VisualStudio

''' <summary>The add-in's jobs through Connect as the Visual Studio stand-in starts it.</summary>
Public Class IdeTests

    ''' <summary>
    ''' First throws if the add-in put no item with this text on the Tools menu; the click goes
    ''' through HostForm.RunCommand, so nothing runs unless QueryStatus reports the command enabled.
    ''' </summary>
    Private Shared Sub OpenSeoInformer(ByVal ide As IdeSession)
        Dim command As ToolStripItem = ide.Host.ToolsMenu.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Search Engine Optimization")
        command.PerformClick()
    End Sub

    <Fact>
    Public Sub ToolsCommandNeedsAWebProject()
        ' The first click opens the tool window while the project is loaded; the second comes
        ' after the solution is closed, when the command must answer with a message instead.
        Using ide As New IdeSession()
            OpenSeoInformer(ide)
            ' ToolWindow returns the control that fills an owned form, so its Parent is that form,
            ' which must be showing.
            Assert.True(ide.ToolWindow(Of SEOInformerControl)().Parent.Visible)
            Dim message As String = Nothing
            ' CloseSolution empties the solution's project list and raises the solution event,
            ' leaving the add-in with no web project.
            ide.Host.CloseSolution()
            ' The click blocks inside the modal message box, so Answer's timer reads the box's
            ' text while it is open and closes it, which lets the click return.
            IdeSession.Answer(Sub(f)
                                  message = IdeSession.MessageOf(f)
                                  f.Close()
                              End Sub, Sub() OpenSeoInformer(ide))
            Assert.Contains("Please open a web project first", message)
        End Using
    End Sub

    <Fact>
    Public Sub ActivePageIsAnalysedForItsKeywordsAndEditsShowOnTheNextAnalysis()
        Using ide As New IdeSession()
            OpenSeoInformer(ide)
            Dim control As SEOInformerControl = ide.ToolWindow(Of SEOInformerControl)()
            ' No document has been opened yet, so this analysis has no page to read and shows the
            ' no-document heading.
            control.LoadPageStats(True)
            Assert.Equal("No Document Selected", control.MessageControl1.Heading)
            ' With no page, View body opens an empty dialog, and keywords that can't be saved stay
            ' unsaved with Save enabled.
            IdeSession.Answer(Sub(f) f.Close(), Sub() IdeSession.Click(IdeSession.Find(Of TaskPaneBody)(control).lnkViewBody))
            Dim home As TaskPaneHome = IdeSession.Find(Of TaskPaneHome)(control)
            home.txtPrimary.Text = "oak"
            ' Setting Text from code resets a WinForms TextBox's Modified flag to False, so it is
            ' set back to True to look like a user's edit.
            home.txtPrimary.Modified = True
            home.SaveChanges()
            Assert.True(home.btnSave.Enabled)

            ' Opening the file through ItemOperations makes it the active document, which starts
            ' an analysis; Analysed then waits for it to finish.
            ide.Host.Ide.ItemOperations.OpenFile(ide.Page("Default.aspx"))
            ide.Analysed()
            Assert.Null(control.PageStats.Exception)
            Assert.Equal("Oak garden furniture", control.PageStats.PageTitle)
            Assert.Equal("garden furniture", control.SelectedKeyword)
            Dim titlePane As TaskPaneTitle = IdeSession.Find(Of TaskPaneTitle)(control)
            ' The cell at column 1, row 1 of the title pane's stats table is read as text, so the
            ' expected value is the string "3".
            Assert.Equal("3", IdeSession.Find(Of TableLayoutPanel)(titlePane, "tblStats").GetControlFromPosition(1, 1).Text)
            ' The summary shows a status per section, and the error log: SeoControl and the module
            ' both wrote the meta tags.
            Dim summary As TaskPaneSummary = IdeSession.Find(Of TaskPaneSummary)(control)
            Assert.NotNull(summary.picturePageTitle.Image)
            Assert.Contains(summary.gridViewErrorLog.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value).StartsWith("Meta description tag detected twice"))
            ' Selecting toolbar item 3 switches to the pane whose heading is "Page Title"; the
            ' density test below also starts from this pane.
            control.SelectToolStripItem(3)
            Assert.Equal("Page Title", control.PanelHeading1.Heading)

            ' A secondary keyword goes last into SEO.config and the keyword box.
            control.AddPageWord("garden bench ", False)
            Assert.Contains("optimization-keywords=""garden furniture,oak bench,garden bench""", File.ReadAllText(ide.Page("SEO.config")))
            Assert.Equal(New Object() {"garden furniture", "oak bench", "garden bench"}, control.ToolStripComboPagewords.Items.Cast(Of Object)())
            ' A typed keyword is analysed at once.
            control.ToolStripComboPagewords.Text = "oak"
            ' LoadPageStats(False) re-analyses for the typed keyword; the expected 1 matches the
            ' single "Oak" in the title "Oak garden furniture", so the count ignores case.
            control.LoadPageStats(False)
            Assert.Equal(1, control.PageStats("title_keyword_frequency").Value)

            ' The configured domain is kept in the project's globals and stands for the page's host.
            control.ProjectDomainName = "www.example.com"
            Assert.Equal("www.example.com", control.ProjectDomainName)
            control.LoadPageStats(True)
            Assert.Equal("www.example.com/Default.aspx", ide.Analysed().PageStats.PageURL)

            ' A title saved to SEO.config is rendered by SeoControl and shows on the next analysis.
            control.Data.Title("~/Default.aspx") = "Handmade oak benches"
            control.LoadPageStats(True)
            ide.Analysed()
            Assert.Equal("Handmade oak benches", control.PageStats.PageTitle)
            ' After an analysis the heading is the current pane's title again.
            Assert.Equal("Page Title", control.PanelHeading1.Heading)

            ' A title or description that can't be written to SEO.config is reported.
            File.Delete(ide.Page("SEO.config"))
            Directory.CreateDirectory(ide.Page("SEO.config"))
            Dim messages As New List(Of String)
            ' The edit dialogs are accepted by setting DialogResult, which closes a modal form;
            ' any other modal is taken for an error box, whose text is kept and which is then
            ' closed.
            IdeSession.Answer(Sub(f)
                                  If TypeOf f Is frmPageTitle OrElse TypeOf f Is frmMetaDescription Then
                                      f.DialogResult = DialogResult.OK
                                  Else
                                      messages.Add(IdeSession.MessageOf(f))
                                      f.Close()
                                  End If
                              End Sub, Sub()
                                           IdeSession.Click(IdeSession.Find(Of TaskPaneTitle)(control).lnkEditPageTitle)
                                           IdeSession.Click(IdeSession.Find(Of TaskPaneMetaDescription)(control).lnkEditDesc)
                                       End Sub)
            ' One message per failed write: one for the title and one for the meta description.
            Assert.Equal(2, messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DensityAnalysisAddsAPhraseAsKeyword()
        Using ide As New IdeSession()
            ' The page is opened before the tool window this time, so the window's first analysis
            ' already has a page.
            ide.Host.Ide.ItemOperations.OpenFile(ide.Page("Default.aspx"))
            OpenSeoInformer(ide)
            Dim control As SEOInformerControl = ide.Analysed()
            control.SelectToolStripItem(3)
            control.mnuDensityAnalysis.PerformClick()
            Dim pane As TaskPaneDensityAnalysis = IdeSession.Find(Of TaskPaneDensityAnalysis)(control)
            ' With a minimum density of 5, "garden" must be in the results and "by" must not.
            pane.comboMinDensity.Text = "5"
            pane.btnGo.PerformClick()
            Dim words As List(Of String) = pane.dgvResults.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
            Assert.Contains("garden", words)
            Assert.DoesNotContain("by", words)
            ' The row index comes from the words list, which was read from the grid in row order.
            pane.dgvResults.Rows(words.IndexOf("garden")).Selected = True
            ' Making the selected phrase the primary keyword puts it first in the keyword box.
            pane.mnuPrimaryKeyword.PerformClick()
            Assert.Equal("garden", control.ToolStripComboPagewords.Items(0))
            ' Closing the density pane shows again the pane selected before it.
            control.PanelHeading1.btnNext.PerformClick()
            Assert.Equal("Page Title", control.PanelHeading1.Heading)
        End Using
    End Sub

    <Fact>
    Public Sub ActivatedPageIsAnalysedSavingReloadsAndClosingTheSolutionClosesTheWindows()
        Using ide As New IdeSession()
            ide.Host.Ide.ItemOperations.OpenFile(ide.Page("Default.aspx"))
            OpenSeoInformer(ide)
            Dim control As SEOInformerControl = ide.Analysed()
            ' Opening a second file activates it, and the window re-analyses the newly active
            ' page.
            ide.Host.Ide.ItemOperations.OpenFile(ide.Page("About.aspx"))
            ide.Analysed()
            Assert.Equal("~/About.aspx", control.getRelativeDocumentPath())
            Assert.Equal("About the workshop", control.PageStats.PageTitle)

            ' Saving reloads the stats: the page, saved without its image, shows no alternate text
            ' of the version before it.
            Dim altTexts As DataGridView = IdeSession.Find(Of TaskPaneImageAlt)(control).dgvImageAlts
            Assert.Equal(1, altTexts.Rows.Count)
            ' Only the file on disk changes; the editor's document is saved later, and that save
            ' is what should trigger the reload.
            File.WriteAllText(ide.Page("About.aspx"), File.ReadAllText(ide.Page("About.aspx")).Replace("<img src=""workshop.png"" alt=""the workshop"" />", ""))
            ' The site serves the changed page once ASP.NET has seen the change.
            Dim url As String = CStr(ide.Host.Project.Properties.Item("BrowseURL").Value) & "About.aspx"
            ' A fresh WebClient per poll downloads the page until the served HTML no longer has
            ' the image, so the later analysis cannot see the old markup.
            IdeSession.WaitFor(Function() Not New Net.WebClient().DownloadString(url).Contains("workshop.png"))
            ' The old PageStats is kept to prove that the save produced a new object rather than
            ' reusing the old one.
            Dim before As PageStats = control.PageStats
            ide.Host.Ide.ActiveDocument.Save()
            ide.Analysed()
            Assert.NotSame(before, control.PageStats)
            Assert.Equal(0, altTexts.Rows.Count)

            ' The Meta Manager opens as a second tool window, and closing the solution must
            ' dispose both tool windows; ToolWindow skips disposed forms and then returns Nothing.
            control.ShowMetaManager()
            Assert.NotNull(ide.ToolWindow(Of MetaManagerControl)())
            ide.Host.CloseSolution()
            Assert.Null(ide.ToolWindow(Of SEOInformerControl)())
            Assert.Null(ide.ToolWindow(Of MetaManagerControl)())
        End Using
    End Sub

    <Fact>
    Public Sub AboutLinkAnalysesARemotePage()
        Using ide As New IdeSession()
            OpenSeoInformer(ide)
            Dim control As SEOInformerControl = ide.ToolWindow(Of SEOInformerControl)()
            ' The page is fetched from the project's development server, so the remote analysis
            ' needs no open document.
            Dim url As String = CStr(ide.Host.Project.Properties.Item("BrowseURL").Value) & "About.aspx"
            ' The server is started before the URL is entered, so the address answers when the
            ' analysis fetches it.
            ide.Host.Project.Object.EnsureServerRunning()
            ' Answer calls the handler once for each new modal: first the About box, whose link is
            ' raised through its protected OnClick, and then the address prompt that the link
            ' opens, where the first TextBox gets the URL and the AcceptButton confirms it.
            IdeSession.Answer(Sub(f)
                                  If TypeOf f Is frmAbout Then
                                      IdeSession.Find(Of LinkLabel)(f, "linkPageAnalyzer").GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(IdeSession.Find(Of LinkLabel)(f, "linkPageAnalyzer"), {EventArgs.Empty})
                                  Else
                                      IdeSession.Find(Of TextBox)(f).Text = url
                                      f.AcceptButton.PerformClick()
                                  End If
                              End Sub, Sub() control.mnuAbout.PerformClick())
            ' Analysed waits until the remote page's load has ended and the panes are filled.
            ide.Analysed()
            Assert.Equal("About the workshop", control.PageStats.PageTitle)
            ' The button that names the current document shows the full URL instead of a project
            ' path.
            Assert.Equal(url, control.btnCurrentDocumentName.Text)
            ' A remote page has no keywords: its panes still show their values, with no page error.
            Assert.Equal("", control.SelectedKeyword)
            Assert.False(control.MessageControl1.Visible)
            Assert.Equal("About the workshop", IdeSession.Find(Of RichTextBox)(IdeSession.Find(Of TaskPaneTitle)(control), "rtxtPageTitle").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MetadataManagerEditsEveryPagesEntry()
        Using ide As New IdeSession()
            ' Two entries are added for pages that are not in the site, so the manager has pages
            ' with metadata but no file to re-assign and delete.
            File.WriteAllText(ide.Page("SEO.config"), File.ReadAllText(ide.Page("SEO.config")).Replace("</pages>", "<page url=""~/Gone.aspx"" page-title=""Gone"" /><page url=""~/Lost.aspx"" page-title=""Lost"" /></pages>"))
            OpenSeoInformer(ide)
            ide.ToolWindow(Of SEOInformerControl)().ShowMetaManager()
            Dim manager As MetaManagerControl = ide.ToolWindow(Of MetaManagerControl)()
            Dim grid As DataGridView = IdeSession.Find(Of DataGridView)(manager)
            ' Column 1 holds the page URLs, expected in exactly this order: the site's two pages
            ' first, then the two added entries.
            Assert.Equal(New String() {"~/About.aspx", "~/Default.aspx", "~/Gone.aspx", "~/Lost.aspx"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))

            ' The first row is current when the manager opens, so one step right moves from
            ' "~/About.aspx" to "~/Default.aspx".
            manager.btnRight.PerformClick()
            Assert.Equal("~/Default.aspx", manager.txtUrl.Text)
            manager.txtPageTitle.Text = "Benches and tables"
            ' Leaving the text box validates it, which writes it to the bound entry.
            manager.ValidateChildren()
            ' Save writes the edited title to SEO.config, where the new page-title attribute is
            ' checked.
            manager.btnSave.PerformClick()
            Assert.Contains("page-title=""Benches and tables""", File.ReadAllText(ide.Page("SEO.config")))

            ' Load stats analyses the current entry's page, and the analysis shows the title just
            ' saved.
            manager.mnuLoadStats.PerformClick()
            Assert.Equal("Benches and tables", ide.Analysed().PageStats.PageTitle)

            ' Re-assigning moves the missing page's metadata onto the chosen page.
            manager.btnRight.PerformClick()
            IdeSession.Answer(Sub(f)
                                  Dim picker As frmSelectPageURL = CType(f, frmSelectPageURL)
                                  ' The list fills on activation, which a bare Xvfb does not raise; the filter's toggle fills it too.
                                  picker.chkShowOnlyUnassignedPages.Checked = True
                                  picker.chkShowOnlyUnassignedPages.Checked = False
                                  ' Choosing "~/About.aspx" gives About the Gone entry's title,
                                  ' and the "~/Gone.aspx" entry is then checked to be gone from
                                  ' the file.
                                  picker.comboURL.SelectedItem = "~/About.aspx"
                                  picker.btnOK.PerformClick()
                              End Sub, Sub() manager.btnReassignMetadata.PerformClick())
            Dim config As String = File.ReadAllText(ide.Page("SEO.config"))
            Assert.Contains("<page url=""~/About.aspx"" page-title=""Gone""", config)
            Assert.DoesNotContain("~/Gone.aspx", config)
            ' Clearing the last row, a missing page, drops its entry.
            grid.CurrentCell = grid.Rows(grid.Rows.Count - 1).Cells(1)
            Assert.Equal("~/Lost.aspx", manager.txtUrl.Text)
            manager.btnDelete.PerformClick()
            Assert.DoesNotContain("~/Lost.aspx", File.ReadAllText(ide.Page("SEO.config")))
        End Using
    End Sub

    <Fact>
    Public Sub ResearchKeywordsListsTheProviders()
        Using ide As New IdeSession()
            OpenSeoInformer(ide)
            ide.ToolWindow(Of SEOInformerControl)().mnuResearchKeywords.PerformClick()
            Dim research As keywordResearchControl = ide.ToolWindow(Of keywordResearchControl)()
            ' The provider list holds eight entries, and Refresh stays disabled until one of them
            ' is chosen.
            Assert.Equal(8, research.comboProviders.Items.Count)
            Assert.False(research.btnRefresh.Enabled)
            research.comboProviders.SelectedIndex = 0
            Assert.True(research.btnRefresh.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OptionsPageShowsEveryRecommendationLockedWhileNotActivated()
        Using ide As New IdeSession()
            Dim categories As Integer = 0
            Dim italics As Integer = 0
            Dim editorEnabled As Boolean = True
            Dim description As String = Nothing
            ' The callback runs on the dialog's Shown event, while it is modal; Close then ends
            ' ShowDialog with Cancel, so the host calls the page's OnCancel and nothing is saved.
            ide.Host.ShowOptions(Sub(page, dialog)
                                     Dim root As TreeNode = page.TreeView1.Nodes(0)
                                     categories = root.Nodes.Count
                                     ' The category enum values are used as indexes into the
                                     ' root's child nodes, one node per category.
                                     italics = root.Nodes(CInt(PagePropertyCategory.italicizedText)).Nodes.Count
                                     ' Selecting a recommendation in the page-issues category
                                     ' loads its editor and description, which are then read.
                                     page.TreeView1.SelectedNode = root.Nodes(CInt(PagePropertyCategory.pageIssues)).Nodes(0)
                                     editorEnabled = page.BooleanSettingControl1.Enabled
                                     description = page.lblDescription.Text
                                     dialog.Close()
                                 End Sub)
            Assert.Equal(16, categories)
            Assert.Equal(3, italics)
            Assert.False(editorEnabled)
            Assert.False(String.IsNullOrEmpty(description))
        End Using
    End Sub

    <Fact>
    Public Sub ActivationIsRefusedAndTheLinksGoThroughNav()
        ' Binding to port 0 lets the system pick a free port, which is read and released for the
        ' licence server to use.
        Dim port As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        ' LicenceServer.exe is run under mono from the test assembly's folder, with the port as
        ' its only argument.
        Dim licence As Process = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1}", Path.Combine(Path.GetDirectoryName(GetType(IdeTests).Assembly.Location), "LicenceServer.exe"), port)) With {.UseShellExecute = False})
        Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        ' Every web request now goes through the local licence server; the True argument lets
        ' local addresses bypass it, so the development server is still reached directly.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port, True)
        Try
            Using ide As New IdeSession()
                OpenSeoInformer(ide)
                Dim control As SEOInformerControl = ide.ToolWindow(Of SEOInformerControl)()
                Dim status As String = Nothing
                IdeSession.Answer(Sub(f)
                                      Dim activate As frmActivate = CType(f, frmActivate)
                                      activate.txtProductKey.Text = "ANY-KEY"
                                      activate.txtEmail.Text = "someone@example.com"
                                      ' Process.Start returns before the server may be listening,
                                      ' so OK is pressed again every 100 ms, up to 50 times, until
                                      ' the refusal appears.
                                      For attempt As Integer = 1 To 50
                                          activate.OK_Button.PerformClick()
                                          If activate.lblStatus.Text.Contains("The product key is not valid.") Then Exit For
                                          Threading.Thread.Sleep(100)
                                      Next
                                      status = activate.lblStatus.Text
                                      activate.Close()
                                  End Sub, Sub() control.mnuActivate.PerformClick())
                Assert.Contains("The product key is not valid.", status)
                ' A refused key must leave the add-in not activated, and the Purchase item then
                ' stays available.
                Assert.False(Activation.IsActived())
                control.mnuMore.ShowDropDown()
                Assert.True(control.mnuPurchase.Available)

                ' Each link is expected to go through the IDE's navigation, which records the URL
                ' in Navigated in click order: help, support, then purchase.
                For Each link As ToolStripItem In {control.mnuHelp, control.mnuSupport, control.mnuPurchase}
                    link.PerformClick()
                Next
                Assert.Equal(3, ide.Host.Ide.Navigated.Count)
                Assert.Contains("appRequest=help", ide.Host.Ide.Navigated(0))
                Assert.Contains("appRequest=Support", ide.Host.Ide.Navigated(1))
                Assert.Contains("appRequest=Buy", ide.Host.Ide.Navigated(2))
            End Using
        Finally
            ' The Finally restores the default proxy and kills the server even when an assertion
            ' fails, so later tests do not send requests through it.
            Net.WebRequest.DefaultWebProxy = proxy
            licence.Kill()
        End Try
    End Sub
End Class
