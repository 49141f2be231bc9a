''' <summary>
''' Supplies the "Page Issues" task pane by overriding base-class members with its title, help topic
''' key, the tblStats layout panel and an ordered array of element keys.
''' </summary>
Public Class TaskPanePageIssues
    Inherits TaskPaneBase

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Page Issues"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "page_issues_panel"
        End Get
    End Property

    Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return Me.tblStats
    End Function

    Protected Overrides Function GetElements() As String()
        ' Indexes 0, 1, 7 and 10 hold empty strings rather than keys, so entries keep their
        ' positions in the twelve-item array.
        Return New String() {String.Empty, String.Empty, "has_controls", "css_in_separate_file", "has_frames", _
                             "internal_javascript", "internal_vbscript", String.Empty, "keyword_repeats", "tiny_text", _
                             String.Empty, "keyword_contains_stop_words"}
    End Function


End Class
