''' <summary>
''' Dialog that lets the user pick one page URL from the project's files, optionally hiding pages
''' whose SEO item already holds data. Init must be called before the form is shown, because it
''' supplies the file list, the SEO items, the starting URL and the caption. The combo box is filled
''' on first activation and refilled whenever the filter checkbox toggles, with the current URL
''' placed first and selected. Every selection change updates _currentURL, which SelectedURL returns
''' after OK hides the form.
''' </summary>
Public Class frmSelectPageURL
    Private _projectFiles As List(Of String)
    Private _seoItems As List(Of SEOItem)
    Private _currentURL As String
    Private _activated As Boolean

    Friend Sub Init(ByVal projectFiles As List(Of String), ByVal seoItems As List(Of SEOItem), _
                    ByVal currentURL As String, ByVal title As String)
        _projectFiles = projectFiles
        _seoItems = seoItems
        _currentURL = currentURL
        Me.Text = title
    End Sub

    Friend ReadOnly Property SelectedURL() As String
        Get
            Return _currentURL
        End Get
    End Property

    Private Sub loadComboBox()
        Me.Cursor = Cursors.WaitCursor
        comboURL.Items.Clear()
        comboURL.SelectedIndex = -1
        comboURL.Items.Add(_currentURL)
        ' Selecting index 0 raises SelectedIndexChanged, which writes the same URL back into
        ' _currentURL.
        comboURL.SelectedIndex = 0

        For Each fileName As String In _projectFiles
            If fileName = _currentURL Then
                'exclude currentURL since this was added to the top of the combo list already
            ElseIf chkShowOnlyUnassignedPages.Checked Then
                'if the web page already has metadata exclude it (excludeUsedEntries)
                Dim seoItem As SEOItem
                seoItem = Nothing
                ' The loop does not stop at the first match, so if two items share a URL, the last
                ' one wins.
                For Each testSEOItem As SEOItem In _seoItems
                    If testSEOItem.URL = fileName Then
                        seoItem = testSEOItem
                    End If
                Next

                ' A page is listed when no SEO item matches it or its matching item holds no data.
                If IsNothing(seoItem) OrElse seoItem.ContainsData = False Then
                    comboURL.Items.Add(fileName)
                End If
            Else
                comboURL.Items.Add(fileName)
            End If
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub chkShowOnlyUnassignedPages_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowOnlyUnassignedPages.CheckedChanged
        loadComboBox()
    End Sub

    Private Sub frmSelectPageURL_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The flag makes the list load only on the first activation, not each time the form
        ' regains focus.
        If _activated = False Then
            _activated = True
            loadComboBox()
        End If
    End Sub

    Private Sub comboURL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboURL.SelectedIndexChanged
        ' The programmatic selection in loadComboBox also runs this handler.
        _currentURL = comboURL.Items(comboURL.SelectedIndex).ToString
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Hiding rather than closing keeps the form instance alive, so SelectedURL can still be
        ' read afterwards.
        Me.Hide()
    End Sub
End Class
