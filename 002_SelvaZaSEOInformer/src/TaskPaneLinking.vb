' Defines the "Linking" task pane, giving the shared task-pane base its title, its help topic, the
' table it gets from GetLayoutPanel and an ordered list of link-statistic keys from GetElements.
Imports EnvDTE

Public Class TaskPaneLinking
    Inherits TaskPaneBase

    Public Overrides ReadOnly Property Title() As String
        Get
            Return "Linking"
        End Get
    End Property

    Friend Overrides ReadOnly Property HelpTopic() As String
        Get
            Return "linking_panel"
        End Get
    End Property

    Protected Overrides Function GetLayoutPanel() As TableLayoutPanel
        Return Me.tblStats
    End Function

    Protected Overrides Function GetElements() As String()
        ' The eleven entries keep a fixed order, and the empty strings split them into three
        ' groups: keyword density and frequency of internal link text, the same two for outbound
        ' link text, and the internal, outbound and total link counts.
        Return New String() { _
                String.Empty, _
                String.Empty, _
                "internal_link_text_keyword_density", _
                "internal_link_text_keyword_frequency", _
                String.Empty, _
                "outbound_link_text_keyword_density", _
                "outbound_link_text_keyword_frequency", _
                String.Empty, _
                "internal_link_count", _
                "outbound_link_count", _
                "total_link_count" _
                }
    End Function


    Private Sub tblStats_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tblStats.Paint

    End Sub

    Private Sub gboxContents_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gboxContents.Enter

    End Sub
End Class
