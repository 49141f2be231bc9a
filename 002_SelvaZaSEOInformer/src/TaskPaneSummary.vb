' Shows a red, yellow or green status image for each area of page optimization, taken from the
' tool window's page statistics, along with a list of logged error messages. LoadPanelContent
' reduces each area's categories to one status with GetStat and turns it into a bitmap with
' getSummaryImage. It then binds the error log to the grid, records whether the log has entries,
' and calls SetupPanelView to show or hide the error group box. The Load handler sets the grid up
' with one Message column and wires up tagged link labels, so a click selects a tool strip item by
' its Tag index.
Imports SelvaZa.SEOInformer.PageStats
Imports SelvaZa.SEOInformer.PagePropertyCategory
Imports System.Collections.Generic
Imports System.Windows.Forms

Public Class TaskPaneSummary
    Inherits TaskPaneBase

    ''' <summary>
    ''' Written only by LoadPanelContent. It stays False until content loads, so SetupPanelView
    ''' hides the error group box before then.
    ''' </summary>
    Private _haveErrorLog As Boolean
    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Page Optimization Summary"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "summary_panel"
        End Get
    End Property

    Protected Overrides Sub SetupPanelView()
        gboxErrors.Visible = _haveErrorLog
    End Sub

    ''' <summary>
    ''' Starting from green, keeps whichever status has the larger underlying integer, so several
    ''' categories merge into one image. An empty array returns green.
    ''' </summary>
    Private Function GetStat(ByVal categories() As PagePropertyCategory) As SummaryStatus
        Dim current As SummaryStatus = SummaryStatus.green
        For categoryIndex = 0 To categories.Length - 1
            current = CType(Math.Max(CInt(toolWindow.PageStats.GetSummaryStatus(categories(categoryIndex))), CInt(current)), SummaryStatus)

            ' Red ends the loop early because it is treated as the final result, and the remaining
            ' categories are not queried.
            If current = SummaryStatus.red Then
                Exit For
            End If
        Next
        Return current
    End Function

    Private Function getSummaryImage(ByVal eStatus As SummaryStatus) As Bitmap
        Dim image As Bitmap = Nothing
        ' A status outside these three cases returns Nothing, which leaves the PictureBox with no
        ' image.
        Select Case eStatus
            Case SummaryStatus.green
                image = My.Resources.Summary_XP_Good
            Case SummaryStatus.yellow
                image = My.Resources.Summary_XP_Warning
            Case SummaryStatus.red
                image = My.Resources.Summary_XP_Bad
        End Select
        Return image
    End Function

    Friend Overrides Sub LoadPanelContent()
        ' If any step throws, the Catch swallows the exception. Images already assigned stay, and
        ' SetupPanelView is skipped, so the error box keeps its previous visibility.
        Try
            picturePageURL.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.pageURL}))
            pictureMetaDescription.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.metaDescription}))
            picturePageBody.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.body}))
            pictureAltText.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.altText}))
            picturePageTitle.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.title}))
            pictureMetaKeywords.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.metaKeywords}))
            pictureHeadingTags.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.h1, PagePropertyCategory.h2, PagePropertyCategory.h3}))
            pictureStylizedText.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.boldText, PagePropertyCategory.italicizedText, PagePropertyCategory.underLinedText}))
            picturePageIssues.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.pageIssues}))
            pictureLinking.Image = getSummaryImage(GetStat(New PagePropertyCategory() {PagePropertyCategory.internalLinks, PagePropertyCategory.outboundLinks, PagePropertyCategory.linkCount}))
            Dim errorLog As List(Of SelvaZa.SEOInformer.ErrorResult) = toolWindow.PageStats.ErrorLog

            ' When the log is Nothing or empty, the grid is not rebound and keeps any earlier
            ' data, but its group box is hidden.
            If Not IsNothing(errorLog) AndAlso errorLog.Count > 0 Then

                Dim binding As New BindingSource()
                binding.DataSource = errorLog
                gridViewErrorLog.DataSource = binding
                ' Clearing the selection after binding stops the first row from showing as
                ' highlighted.
                gridViewErrorLog.ClearSelection()

                _haveErrorLog = True

            Else
                _haveErrorLog = False
            End If

            SetupPanelView()

        Catch e As Exception
        End Try
    End Sub

    Private Sub TaskPaneSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With gridViewErrorLog
            .ColumnHeadersVisible = False
            ' Turning off auto-generation and clearing the columns means only the ErrorResult
            ' Message property is displayed, through DataPropertyName.
            .AutoGenerateColumns = False
            .AlternatingRowsDefaultCellStyle.BackColor = Color.WhiteSmoke
            .RowHeadersVisible = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .BackgroundColor = Color.White
            .Columns.Clear()
            Dim messageColumn As New DataGridViewTextBoxColumn
            messageColumn.DataPropertyName = "Message"
            messageColumn.ReadOnly = True
            .Columns.Add(messageColumn)
            .Visible = True
        End With


        For Each ctl As Control In tblStats.Controls
            ' Only link labels that have a Tag get the handler. LinkClicked converts that Tag with
            ' CInt, so it must hold an integer value.
            If TypeOf ctl Is LinkLabel AndAlso Not IsNothing(ctl.Tag) Then
                Dim labelControl As LinkLabel
                labelControl = CType(ctl, LinkLabel)
                AddHandler labelControl.LinkClicked, AddressOf LinkClicked
            End If

        Next
    End Sub
    Private Sub gridViewErrorLog_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridViewErrorLog.CellClick
        'kill any selection caused by a click on the grid control
        gridViewErrorLog.ClearSelection()
    End Sub
    Private Sub LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' The Tag gives the index passed to the tool window, so each label opens its own tool
        ' strip item.
        Dim itemIndex As Integer = CInt(CType(sender, LinkLabel).Tag)

        toolWindow.SelectToolStripItem(itemIndex)

    End Sub
End Class
