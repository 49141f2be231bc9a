' Shows a keyword density table for the current page and lets the user send a chosen word to other
' tool window features. LoadPanelContent fills in default filter values and then calls Calculate.
' Calculate builds the grid columns once through SetupGrid and asks toolWindow.PageStats for
' density results. It copies them into a DataTable, binds that through a BindingSource and sorts
' by density. The grid's context menu reads the first cell of the selected row and either runs the
' summary or adds the word as a primary or secondary page keyword.
Partial Public Class TaskPaneDensityAnalysis
    Inherits TaskPaneBase

#Region "Base Class Overrides"

    Friend Overrides Sub LoadPanelContent()

        ' Set Current Values
        If comboNumKeywords.SelectedIndex = -1 Then
            ' Index 0 becomes numKeywords 1 in Calculate, because Calculate adds one to the
            ' selected index.
            comboNumKeywords.SelectedIndex = 0
        End If

        If String.IsNullOrEmpty(comboMinDensity.Text) Then
            ' "0" passes IsNumeric, so Calculate starts with a minimum density of zero.
            comboMinDensity.Text = "0"
        End If

        Calculate()

    End Sub

#End Region

#Region "Properties"

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Keyword Density Analysis"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "density_analysis"
        End Get
    End Property

#End Region

#Region "Methods"

    Private Sub Calculate()

        ' Setup the gridview
        SetupGrid()

        ' Declare
        Dim bs As New BindingSource
        Dim includeStopWords As Boolean
        Dim minDensity As Single
        Dim numKeywords As Integer
        Dim itemCount As Integer

        ' Assign Values
        includeStopWords = Me.chkIncludeWithStopWords.Checked
        minDensity = 0

        ' The combo index is zero-based, so the first entry gives 1 and the third gives 3.
        numKeywords = comboNumKeywords.SelectedIndex + 1
        ' Blank or non-numeric text leaves minDensity at 0 instead of raising a conversion error.
        If IsNumeric(comboMinDensity.Text) Then
            minDensity = CSng(comboMinDensity.Text)
        End If

        ' Load the Grid
        Dim output As List(Of DensityResult) = Nothing
        Try
            ' Any exception from this call or from filling the table is shown in a message box.
            ' itemCount then stays 0, which hides the grid and group box below.
            output = toolWindow.PageStats.GetKeywordDensity(numKeywords, minDensity, 100, includeStopWords)

            If Not IsNothing(output) Then
                ' A Nothing or empty result leaves the old data source on the grid, but the grid
                ' is hidden because itemCount is 0.
                If output.Count > 0 Then

                    ' Assign To Grid
                    Dim data As New DataTable
                    data.Columns.Add(New DataColumn("Word", GetType(String)))
                    data.Columns.Add(New DataColumn("Density", GetType(Single)))

                    Dim item As DensityResult
                    Dim row As DataRow
                    For Each item In output
                        row = data.NewRow()
                        row("Word") = item.Word.Trim
                        ' The value is divided by 100 because the "###.#%" format multiplies by
                        ' 100 when it displays. For example, 2.5 is stored as 0.025 and shows as
                        ' 2.5%.
                        row("Density") = item.Density / 100
                        data.Rows.Add(row)
                    Next

                    bs.DataSource = data
                    itemCount = output.Count

                    dgvResults.DataSource = bs
                    ' Column 1 is Density, the second column added in SetupGrid, so the highest
                    ' densities are listed first.
                    dgvResults.Sort(dgvResults.Columns(1), System.ComponentModel.ListSortDirection.Descending)

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Display Record Count
        lblCount.Text = String.Format("{0} Keyword Matches", itemCount.ToString)

        ' Display Results
        dgvResults.Visible = itemCount > 0
        gboxAnalysis.Visible = itemCount > 0

    End Sub

    Private Sub SetupGrid()

        ' Columns are created only on the first call, so repeated Calculate runs don't add
        ' duplicate columns.
        If dgvResults.Columns.Count > 0 Then
            Exit Sub
        End If

        ' Setup The default view
        dgvResults.AutoGenerateColumns = False

        Dim txtCol As DataGridViewTextBoxColumn
        txtCol = New DataGridViewTextBoxColumn
        txtCol.DataPropertyName = "Word"
        txtCol.ReadOnly = True
        txtCol.Name = "Word"
        dgvResults.Columns.Add(txtCol)

        txtCol = New DataGridViewTextBoxColumn
        txtCol.DataPropertyName = "Density"
        txtCol.ReadOnly = True
        txtCol.Name = "Density"
        txtCol.DefaultCellStyle.Format = "###.#%"
        dgvResults.Columns.Add(txtCol)

    End Sub

#End Region

#Region "Event Handlers"

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Calculate()
    End Sub

    Private Sub mnuRunStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRunStats.Click
        With dgvResults
            If .SelectedRows.Count > 0 Then
                ' Cell 0 is the Word column, so this is the keyword text of the selected row.
                Dim s As String = CStr(.SelectedRows(0).Cells(0).Value)
                If Not String.IsNullOrEmpty(s) Then
                    toolWindow.ToolStripComboPagewords.Text = s.Trim
                    toolWindow.ToolStripBtnSummary.PerformClick()
                End If
            End If
        End With
    End Sub

    Private Sub mnuPrimaryKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrimaryKeyword.Click
        With dgvResults
            If .SelectedRows.Count > 0 Then
                Dim s As String = CStr(.SelectedRows(0).Cells(0).Value)
                ' True marks the word as primary, while the secondary handler passes False. The
                ' home panel is refreshed afterwards so it shows the added word.
                toolWindow.AddPageWord(s, True)
                toolWindow.RefreshHomePanel()
            End If
        End With
    End Sub

    Private Sub mnuSecondaryKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSecondaryKeyword.Click
        With dgvResults
            If .SelectedRows.Count > 0 Then
                Dim s As String = CStr(.SelectedRows(0).Cells(0).Value)
                toolWindow.AddPageWord(s, False)
                toolWindow.RefreshHomePanel()
            End If
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If dgvResults.Rows.Count = 0 Then
            ' Cancelling keeps the menu from opening on an empty grid, so none of the keyword
            ' actions can be chosen without rows.
            e.Cancel = True
        End If
    End Sub

    Private Sub PanelHeading1_CloseButtonSelected() Handles PanelHeading1.CloseButtonSelected
        toolWindow.SelectPreviousButton()
    End Sub

#End Region

End Class
