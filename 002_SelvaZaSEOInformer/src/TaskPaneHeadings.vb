' Describes the headings task pane through base-class overrides: a fixed title and help topic,
' tblStats as the layout panel, and an ordered list of element keys for h1, h2 and h3 statistics.
Partial Public Class TaskPaneHeadings

#Region " Overrides "

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Headings"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "headings_panel"
        End Get
    End Property

#End Region

#Region " Overloads "

    Protected Overloads Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
        Return Me.tblStats
    End Function

    Protected Overloads Overrides Function GetElements() As String()
        ' Of the fourteen entries, the ones at indices 0, 1, 6 and 11 are empty strings with no
        ' key; h1 and h2 each list four keys, but h3 lists only frequency and density.
        Return New String() {String.Empty, String.Empty, _
                             "h1_character_count", "h1_keyword_frequency", "h1_keyword_density", "h1_keyword_prominence", String.Empty, _
                             "h2_character_count", "h2_keyword_frequency", "h2_keyword_density", "h2_keyword_prominence", String.Empty, _
                             "h3_keyword_frequency", "h3_keyword_density"}
    End Function

#End Region

End Class
