' Backs a tool window that lists SEO metadata records, one per project page, in a grid and a set
' of text boxes, and lets the user edit, save, copy, reassign, clear or import them. Initialize
' must run first: it stores the Connect object that later calls use for project paths, file names
' and URLs, and it builds the grid columns. RefreshToolWindow reloads records from an SEO.config
' file in the project folder, adds an empty record for each project file lacking one, sorts them
' by URL and binds them through one shared BindingSource. The grid and text boxes therefore move
' together on the same current record. Edits reach SEOData through SaveChanges; clearing and
' reassigning are followed by a full refresh.
Imports System.IO
Imports System.Xml
Imports Microsoft.VisualStudio.CommandBars
Imports EnvDTE

Public Class MetaManagerControl

    ''' <summary>
    ''' Host object; stays Nothing until Initialize, and most members dereference it.
    ''' </summary>
    Private _connect As Connect
    ''' <summary>
    ''' Lazily built by the SeoData property; RefreshToolWindow sets it to Nothing so the next
    ''' access rereads the config file.
    ''' </summary>
    Private _seoData As SEOData = Nothing
    ''' <summary>
    ''' Shared by the grid and every text box, so its Current is the selected record; WithEvents
    ''' lets BindingSource_DataError handle its errors.
    ''' </summary>
    Private WithEvents BindingSource As New System.Windows.Forms.BindingSource()
    ''' <summary>
    ''' URLs are checked against this list with exact string equality, so record URLs and file names
    ''' must use the same form to match.
    ''' </summary>
    Private _projectFiles As New Generic.List(Of String)
    Private _seoitems As List(Of SEOItem)
    Private _pageStats As PageStats

    ''' <summary>
    ''' Drops references to data and the binding source before disposing the control.
    ''' </summary>
    Public Sub Destroy()
        _seoData = Nothing
        BindingSource = Nothing
        _seoitems = Nothing
        _pageStats = Nothing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Path is the project's FullPath joined with "SEO.config"; a FullPath of "C:\Site\" gives
    ''' "C:\Site\SEO.config".
    ''' </summary>
    Public ReadOnly Property SeoData() As SEOData
        Get
            If _seoData Is Nothing Then
                Dim configPath As String = Path.Combine(_connect.getProjectProperty("FullPath").ToString, "SEO.config")
                _seoData = New SEOData(configPath)
            End If
            Return _seoData
        End Get
    End Property

    Public Sub Initialize(ByVal connect As Connect)

        _connect = connect
        ' Clearing first keeps a second Initialize from adding a duplicate set of columns.
        DataGridViewMetaTags.Columns.Clear()

        'Set the columns
        DataGridViewMetaTags.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Without this the grid would add a column for every public property of the bound items,
        ' beside the ones built here.
        DataGridViewMetaTags.AutoGenerateColumns = False

        'create the image column for indicating errors
        Dim icol As New DataGridViewImageColumn(False)
        icol.Width = 30
        DataGridViewMetaTags.Columns.Add(icol)
        icol.Resizable = DataGridViewTriState.False
        ' Text columns keep the default fill weight of 100, so this column gets almost no share of
        ' the extra width.
        icol.FillWeight = 0.1
        Dim img As New Bitmap(1, 1)
        Using g As Graphics = Graphics.FromImage(img)
            g.Clear(Color.White)
        End Using
        icol.Image = img
        icol.Frozen = True

        Dim col As DataGridViewTextBoxColumn

        ' Each DataPropertyName must match an SEOItem property; this url column must stay at index
        ' 1 because CellFormatting reads the URL by that index.
        col = New DataGridViewTextBoxColumn()
        col.DataPropertyName = "url"
        col.HeaderText = "Page URL"
        ' The URL is the record's key, so it is changed only through the reassign dialog.
        col.ReadOnly = True
        DataGridViewMetaTags.Columns.Add(col)

        col = New DataGridViewTextBoxColumn()
        col.DataPropertyName = "title"
        col.HeaderText = "Page Title"
        DataGridViewMetaTags.Columns.Add(col)

        col = New DataGridViewTextBoxColumn()
        col.DataPropertyName = "metakeywords"
        col.HeaderText = "Meta Keywords"
        DataGridViewMetaTags.Columns.Add(col)

        col = New DataGridViewTextBoxColumn()
        col.DataPropertyName = "metadescription"
        col.HeaderText = "Meta Description"
        DataGridViewMetaTags.Columns.Add(col)

        col = New DataGridViewTextBoxColumn()
        col.DataPropertyName = "optimizationkeywords"
        col.HeaderText = "Optimization Keywords"
        DataGridViewMetaTags.Columns.Add(col)
    End Sub

    Public Sub RefreshToolWindow(ByVal skipIfHaveData As Boolean)
        ' With skipIfHaveData True, a reload happens only when no data has been loaded yet.
        If IsNothing(_seoData) OrElse Not skipIfHaveData Then RefreshToolWindow()
    End Sub

    Public Sub RefreshToolWindow()

        'project files
        _projectFiles = _connect.getProjectFileNames
        _seoData = Nothing

        Dim moveFirst As Boolean
        _seoitems = Me.SeoData.GetSEOItems

        'now, to fill the grid, we want all the items in project files that have no items in config
        'go thru all the project files and make sure we have a matching config item for it
        If Not IsNothing(_projectFiles) Then
            For Each filename As String In _projectFiles
                ' A project file counts as covered only when some record's URL equals its name
                ' exactly.
                If IsNothing(GetSeoItem(filename)) Then
                    Me.SeoData.InsertSEOItem(New SEOItem(filename))
                End If
            Next
        End If

        If moveFirst Then
            _seoitems = Me.SeoData.GetSEOItems
        End If

        ' Sorted so the grid lists pages in URL order.
        _seoitems.Sort(AddressOf CompareItems)
        ' Mono's CurrencyManager keeps the old position on a shorter list; .NET moves it into range.
        BindingSource.DataSource = Nothing
        BindingSource.DataSource = _seoitems
        DataGridViewMetaTags.DataSource = BindingSource

        ' Each control property can carry only one binding, so the old one is removed before
        ' binding again; adding a second Text binding would throw.
        txtUrl.DataBindings.Clear()
        txtUrl.DataBindings.Add("Text", BindingSource, "url")

        txtPageTitle.DataBindings.Clear()
        txtPageTitle.DataBindings.Add("Text", BindingSource, "title")

        txtMetaKeywords.DataBindings.Clear()
        txtMetaKeywords.DataBindings.Add("Text", BindingSource, "metakeywords")

        txtMetaDescription.DataBindings.Clear()
        txtMetaDescription.DataBindings.Add("Text", BindingSource, "metadescription")

        txtOptimizationKeywords.DataBindings.Clear()
        txtOptimizationKeywords.DataBindings.Add("Text", BindingSource, "optimizationkeywords")


    End Sub

    ''' <summary>
    ''' Nothing sorts before any item; two items are ordered by their URL strings.
    ''' </summary>
    Private Shared Function CompareItems(ByVal x As SEOItem, ByVal y As SEOItem) As Integer
        If x Is Nothing Then
            If y Is Nothing Then
                Return 0
            Else
                Return -1
            End If
        Else
            If y Is Nothing Then
                Return 1
            Else
                Dim retval As Integer = x.URL.CompareTo(y.URL)
                If retval <> 0 Then
                    Return retval
                Else
                    Return x.URL.CompareTo(y.URL)
                End If
            End If
        End If
    End Function

    Private Sub Undo()
        ' Discards uncommitted edits to the current record.
        BindingSource.CancelEdit()
    End Sub

    Private Sub SaveChanges()
        ' EndEdit first pushes pending text box values into the current SEOItem, so UpdateSEOItem
        ' stores the edited values; Refresh redraws the grid so alert icons reflect the change.
        BindingSource.EndEdit()
        'and save it
        SeoData.UpdateSEOItem(SelectedItem)
        DataGridViewMetaTags.Refresh()

    End Sub

    Private Sub txtMetaDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMetaDescription.TextChanged
        lblDescriptionChars.Text = String.Format("({0} characters)", txtMetaDescription.Text.Length.ToString)
    End Sub

    Private Sub txtMetaKeywords_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMetaKeywords.TextChanged
        ' The keyword count comes from Globals.GetKeywordCount, not from a plain character count.
        lblKeywordsCount.Text = String.Format("({0} keywords)", Globals.GetKeywordCount(txtMetaKeywords.Text).ToString)
    End Sub

    Private Sub txtPageTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPageTitle.TextChanged
        lblTitleChars.Text = String.Format("({0} characters)", txtPageTitle.Text.Length.ToString)
    End Sub

    Private Function HavePhysicalFile(ByVal url As String) As Boolean
        ' A plain List.Contains, so the match is exact and case-sensitive.
        Return _projectFiles.Contains(url)
    End Function

    Private Function SelectedItem() As SEOItem
        ' Nothing when the bound list is empty.
        Return DirectCast(BindingSource.Current, SEOItem)
    End Function


    Private Sub btnRefreshList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshList.Click
        RefreshToolWindow()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveChanges()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        _connect.BrowseURL(webManager.GetHelpPage("learn_more", "using_meta_manager"))
    End Sub

    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click
        ' At the first or last record this does nothing; the grid selection follows because it
        ' shares the BindingSource.
        BindingSource.MovePrevious()
    End Sub

    Private Sub btnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight.Click
        BindingSource.MoveNext()
    End Sub

    Private Sub DataGridViewMetaTags_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridViewMetaTags.CellFormatting
        Try
            ' Only the image column is formatted; it reads the URL from column 1 of the same row
            ' and shows the alert icon when that URL is empty or not among the project files, as
            ' for a record whose page was removed from the project.
            If e.ColumnIndex = 0 Then

                Dim row As DataGridViewRow = DataGridViewMetaTags.Rows(e.RowIndex)

                If Not IsNothing(row) Then

                    Dim cell As DataGridViewCell = row.Cells(1)

                    If Not IsNothing(cell) Then

                        Dim current As String = String.Empty

                        If Not IsNothing(cell.Value) Then
                            current = cell.Value.ToString
                        End If

                        If String.IsNullOrEmpty(current) OrElse Not HavePhysicalFile(current) Then
                            e.Value = My.Resources.alert
                            ' Tells the grid the value is final, so it does no further conversion
                            ' of the image.
                            e.FormattingApplied = True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Catch the exception and show a exclamation message box.
            MsgBox("Error formatting cells " & ex.Message, MsgBoxStyle.Exclamation, "Seo Informer")
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick another page, then calls DeleteSEOItem for both the target URL and the
    ''' current URL, renames the current record and inserts it again before a full reload.
    ''' </summary>
    Private Sub ReassignMetaData()
        Dim newURL As String = Nothing
        If Not IsNothing(SelectedItem) Then
            Using frm As New frmSelectPageURL()
                frm.Init(_projectFiles, _seoitems, SelectedItem.URL, "Re-assign Metadata")
                If frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    newURL = frm.SelectedURL
                End If
            End Using

            If Not String.IsNullOrEmpty(newURL) AndAlso newURL <> SelectedItem.URL Then
                ' The record is held in a local so the following steps keep working on the same
                ' object.
                Dim item As SEOItem = SelectedItem()
                SeoData.DeleteSEOItem(newURL)
                SeoData.DeleteSEOItem(item.URL)
                item.URL = newURL
                SeoData.InsertSEOItem(item)

                RefreshToolWindow()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts an asynchronous page load; the wait cursor is reset in ImportData once the load
    ''' reports back.
    ''' </summary>
    Private Sub ImportMetaData()
        Cursor.Current = Cursors.WaitCursor
        If Not IsNothing(SelectedItem) Then
            ' The page is fetched over HTTP, so the local web server has to be up first.
            _connect.EnsureWebServerIsRunning()
            _pageStats = New PageStats
            _pageStats.LoadHTML(getURL, String.Empty, AddressOf LoadHTMLCallback)
        End If
    End Sub

    ''' <summary>
    ''' Trailing slash is removed from the base and the first character from the record URL; base
    ''' "B/" and URL "~/a.aspx" give "B/a.aspx".
    ''' </summary>
    Private Function getURL() As String
        Dim baseURL As String = _connect.getBaseURL
        If baseURL.EndsWith("/") Then baseURL = baseURL.Substring(0, baseURL.Length - 1)
        Dim url As String = SelectedItem.URL
        url = url.Substring(1)
        Return baseURL & url
    End Function

    Private Sub LoadHTMLCallback(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The load may report on another thread, so ImportData is marshalled onto the control's
        ' thread before it touches the text boxes.
        Me.Invoke(New EventHandler(AddressOf ImportData))
    End Sub

    Private Sub ImportData(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ignores the call when no load was started or the load is still running.
        If Not IsNothing(_pageStats) AndAlso Not _pageStats.IsLoading Then
            If Not IsNothing(_pageStats.Exception) Then
                MsgBox(String.Format("The metadata for this page cannot be imported.{0}{0}{1}", vbCrLf, _pageStats.Exception.Message), MsgBoxStyle.Exclamation, "SEO Informer")
            Else
                Dim result As Integer = MsgBox(String.Format("Do you wish to the current Meta Manager record with the following information?{0}{0}Description: {1}{0}Keywords: {2}{0}Title: {3}", vbCrLf, _pageStats.PageMetaDescription, _pageStats.PageMetaKeywords, _pageStats.PageTitle), MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    'load the info
                    txtPageTitle.Text = _pageStats.PageTitle
                    txtMetaKeywords.Text = _pageStats.PageMetaKeywords
                    txtMetaDescription.Text = _pageStats.PageMetaDescription
                    SaveChanges()
                End If
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Copies every field except the URL from the current record to the record chosen in the
    ''' dialog; if the chosen URL has no record in the loaded list, nothing is copied.
    ''' </summary>
    Private Sub CopyMetaData()
        Dim newURL As String = Nothing
        If Not IsNothing(SelectedItem) Then
            Using frm As New frmSelectPageURL()
                frm.Init(_projectFiles, _seoitems, SelectedItem.URL, "Copy Metadata")
                If frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    newURL = frm.SelectedURL
                End If
            End Using

            If Not String.IsNullOrEmpty(newURL) AndAlso newURL <> SelectedItem.URL Then
                Dim item As SEOItem = GetSeoItem(newURL)
                'save the items, but omit the url (key / first element)
                If Not IsNothing(item) Then
                    For Each key As String In SelectedItem.Keys
                        ' The url key is skipped so the target record keeps its own URL.
                        If key <> "url" Then item(key) = SelectedItem()(key)
                    Next
                End If
                SaveChanges()
            End If
        End If
    End Sub

    Private Function GetSeoItem(ByVal url As String) As SEOItem


        ' Linear search of the loaded list; returns the first match, or Nothing, so
        ' RefreshToolWindow must have loaded _seoitems first.
        For Each item As SEOItem In _seoitems
            If item.URL = url Then
                Return item
            End If
        Next
        Return Nothing
    End Function

    Private Sub ClearMetadata()
        Dim item As SEOItem = SelectedItem()
        If Not IsNothing(item) Then
            ' After the reload, a page that is still a project file gets a fresh empty record, so
            ' clearing empties its metadata rather than hiding the row.
            _seoData.DeleteSEOItem(item)
            RefreshToolWindow()
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button and the context menu item share this handler.
    ''' </summary>
    Private Sub mnuClearMetadata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, mnuClearMetadata.Click
        ClearMetadata()
    End Sub

    Private Sub btnCopyMetadata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyMetadata.Click, mnuCopyMetadata.Click
        CopyMetaData()
    End Sub

    Private Sub btnReassignMetadata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReassignMetadata.Click, mnuReassignMetadata.Click
        ReassignMetaData()
    End Sub

    Private Sub BindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles BindingSource.DataError
        ' A binding error is reported and then recovered from by reloading all records from the
        ' config file.
        MsgBox("A data error has occurred.  Press OK to continue", MsgBoxStyle.Exclamation, "SEO Informer")
        RefreshToolWindow()
    End Sub

    Private Sub btnImportMetadata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportMetadata.Click, mnuImportMetaData.Click
        ImportMetaData()
    End Sub

    Private Sub DataGridViewMetaTags_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewMetaTags.DataError
        ' Grid data errors are handled silently by a full reload.
        RefreshToolWindow()
    End Sub

    Private Sub mnuLoadStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadStats.Click
        Dim item As SEOItem = SelectedItem()
        If Not IsNothing(item) Then
            Dim url As String = item.URL
            If Not String.IsNullOrEmpty(url) Then
                ' Opens the statistics view for the selected page; records with an empty URL are
                ' skipped.
                _connect.LoadSeoInformerControl(url)
            End If
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub
End Class
