Public Class TaskPaneImageAlt
    Inherits TaskPaneBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Image Alt Text"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "image_alt_panel"
        End Get
    End Property

    'This is needed to dynamically Load elements (stats, etc.) Into the Task Pane
    Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return Me.tblStats
    End Function

    'Override base functionality to add in stats calulation
    Friend Overrides Sub LoadPanelContent()
        Calculate()
        MyBase.LoadPanelContent()
    End Sub

    'This is needed to dynamically load elements (stats, etc.) into the Task Pane
    Protected Overrides Function GetElements() As String()
        ' The order matches the rows of tblStats: index 0 is the header row, 1 to 4 the word
        ' count, character count, keyword frequency and keyword density rows.
        Return New String() {String.Empty, _
                             "alternate_text_word_count", _
                             "alternate_text_character_count", _
                             "alternate_text_keyword_frequency", _
                             "alternate_text_keyword_density"}
    End Function

    Private Sub Calculate()
        'Create the listing of all the Image Alternate Texts
        'First create a dataGridView
        SetupGrid()

        Dim oBindingSource As New BindingSource()
        Dim intCounter As Integer

        '****1. Get Image AltTexts From ToolWindow PageStats object (List of strings) 
        Dim colImageTexts As List(Of String) = Nothing
        Try

            colImageTexts = toolWindow.PageStats.GetImageAltTexts
            ' The previous page's texts are cleared first, so a page without images shows none.
            dgvImageAlts.DataSource = Nothing
            If IsNothing(colImageTexts) = False AndAlso colImageTexts.Count > 0 Then
                'Create a datatable we can use to populate the datagridview as a dataSource
                Dim dtImageAlts As New DataTable
                dtImageAlts.Columns.Add(New DataColumn("Order", GetType(Integer)))
                dtImageAlts.Columns.Add(New DataColumn("Alternate Text", GetType(String)))

                '****2. Add a row to the datatable for every image alternate text string
                Dim oDataRow As DataRow
                For Each ImageText As String In colImageTexts
                    oDataRow = dtImageAlts.NewRow
                    ' Blank or whitespace-only texts get no row and use no number, so texts "a",
                    ' "", "b" show as 1 and 2.
                    If ImageText.Trim > String.Empty Then
                        intCounter += 1
                        'Set the element's order as it is found
                        oDataRow.Item("Order") = intCounter
                        oDataRow.Item("Alternate Text") = ImageText.Trim
                        dtImageAlts.Rows.Add(oDataRow)
                    End If
                Next

                '****3. Bind the data table to the datagridview
                'And now finally we bind the datagridview data to our datatable populated with the images & alternate text
                oBindingSource.DataSource = dtImageAlts

                dgvImageAlts.DataSource = oBindingSource
                '****4. Sort the data on the first column in the datagridview to organize the struture
                dgvImageAlts.Sort(dgvImageAlts.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            End If
        Catch exc As Exception
            ' On failure the grid keeps its earlier contents.
            MsgBox(exc.Message)
        End Try
    End Sub

    Private Sub SetupGrid()
        ' Calculate runs on every load, so the columns are built only once.
        If dgvImageAlts.Columns.Count > 0 Then Exit Sub
        ' Columns are bound by DataPropertyName, which must match the DataTable column names
        ' "Order" and "Alternate Text"; without this, binding would add a second set of columns.
        dgvImageAlts.AutoGenerateColumns = False
        Dim oColumn As New DataGridViewTextBoxColumn

        '// Sequence
        oColumn.DataPropertyName = "Order"
        ' With the grid in Fill mode, weights 25 and 75 give this column a quarter of the width.
        oColumn.FillWeight = 25
        oColumn.ReadOnly = True
        oColumn.Name = "Order"
        oColumn.DefaultCellStyle.Format = "#"
        dgvImageAlts.Columns.Add(oColumn)

        '[Image Alternate Text]
        oColumn = New DataGridViewTextBoxColumn()
        oColumn.FillWeight = 75
        oColumn.DataPropertyName = "Alternate Text"
        oColumn.ReadOnly = True
        oColumn.Name = "Alternate Text"
        dgvImageAlts.Columns.Add(oColumn)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Calculate()
    End Sub
End Class
