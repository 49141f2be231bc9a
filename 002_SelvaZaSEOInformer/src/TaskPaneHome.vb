''' <summary>
''' Shows and edits the current page's primary and secondary optimization keywords, taken from the
''' tool window's page word list. LoadPanelContent fills both text boxes, clears their Modified
''' flags and enables Save and Undo from those flags. Each edit re-checks the flags through the
''' TextChanged handler. SaveChanges stores the keywords under the document's relative path, then
''' reloads the page words, and reloads the page stats only after a successful save. Undo just
''' reloads the panel, which discards the edits.
''' </summary>
Public Class TaskPaneHome
    Inherits TaskPaneBase

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Getting Started"
        End Get

    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "home_panel"
        End Get
    End Property

    ''' <summary>
    ''' Fetched once and then reused, so reloading the panel, for example through Undo, shows the
    ''' same tip again.
    ''' </summary>
    Private _tipOfTheDay As String

    Friend Overrides Sub LoadPanelContent()

        Dim sPrimaryKeyword As String = String.Empty
        Dim sSecondaryKeyword As String = String.Empty

        Dim bHasKeywords As Boolean = False

        Try
            ' The first word becomes the primary keyword and the rest go one per line into the
            ' secondary box. For example, "seo", "tools" and "vb" give primary "seo" and secondary
            ' "tools" and "vb" on separate lines, with a trailing newline. Any exception here
            ' leaves both boxes empty.
            Dim list As List(Of String) = toolWindow.getPageWords()
            If list.Count > 0 Then
                sPrimaryKeyword = list(0)
            End If
            If list.Count > 1 Then
                Dim sb As New System.Text.StringBuilder
                For i As Integer = 1 To list.Count - 1
                    sb.AppendLine(list(i))
                Next
                sSecondaryKeyword = sb.ToString()
            End If
        Catch ex As Exception

        End Try

        Me.txtPrimary.Text = sPrimaryKeyword
        Me.txtSecondary.Text = sSecondaryKeyword

        ' Clearing the flags makes the loaded text the baseline, so HasChanges stays False until
        ' the user types.
        Me.txtPrimary.Modified = False
        Me.txtSecondary.Modified = False

        ' This runs after the flags are cleared, because the TextChanged events raised while Text
        ' was being set saw the old flags.
        EnableControls()

        ' Text that is only whitespace counts as having no keywords.
        bHasKeywords = (Me.txtPrimary.Text.Trim() <> String.Empty OrElse Me.txtSecondary.Text.Trim() <> String.Empty)

        displayTipOfDay(Not bHasKeywords)

    End Sub

    Private Sub displayTipOfDay(ByVal bNoKeywords As Boolean)

        If (bNoKeywords) Then
            msgctrlTips.Heading = "No Associated Keywords"
            msgctrlTips.Message = "Enter the primary and secondary keywords that you want to optimize this page for."
        Else
            msgctrlTips.Heading = "Did you know?"
            If String.IsNullOrEmpty(_tipOfTheDay) Then
                _tipOfTheDay = Global.SelvaZa.SEOInformer.Tips.GetRandomTip()
            End If
            msgctrlTips.Message = _tipOfTheDay
        End If


    End Sub

    Friend Overrides ReadOnly Property HasChanges() As Boolean
        Get
            If Not (Me.txtPrimary.Modified OrElse Me.txtSecondary.Modified) Then
                Return False
            End If
            Return True
        End Get
    End Property

    Private Sub EnableControls()
        Me.btnSave.Enabled = Me.HasChanges
        Me.btnUndo.Enabled = Me.HasChanges

    End Sub


    Public Overrides Sub SaveChanges()
        Dim bSuccess As Boolean

        If (Me.HasChanges) Then
            Dim sLocalPath As String = toolWindow.getRelativeDocumentPath()
            If Not String.IsNullOrEmpty(sLocalPath) Then
                Try
                    ' The secondary box is passed as its Lines, so each line is treated as one
                    ' keyword.
                    toolWindow.Data.SetOptimizationKeywords(sLocalPath, txtPrimary.Text, Me.txtSecondary.Lines)
                    bSuccess = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The flags are cleared only after a successful save. With no path or a failed save the
            ' edits stay, and Save and Undo stay enabled.
            If bSuccess Then
                Me.txtPrimary.Modified = False
                Me.txtSecondary.Modified = False
            End If
            EnableControls()

            ' Page words are reloaded even when there was no path or the save failed.
            toolWindow.LoadPagewords()
            If bSuccess Then
                toolWindow.LoadPageStats(False)
            End If

        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Me.SaveChanges()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        ' Reloading overwrites the user's edits and clears both flags, which disables Save and
        ' Undo.
        Me.LoadPanelContent()
    End Sub
    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrimary.TextChanged, txtSecondary.TextChanged
        Me.EnableControls()
    End Sub

    Private Sub linkResearchKeywords_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkResearchKeywords.LinkClicked
        toolWindow.ResearchKeywords()
    End Sub
End Class
