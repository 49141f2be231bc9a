''' <summary>
''' A ToolStrip with its grip hidden that draws through a professional renderer with rounded edges
''' turned off, giving square corners. The nested renderer hands border drawing to its base class.
''' </summary>
Public Class PlainToolStrip
    Inherits System.Windows.Forms.ToolStrip

    Public Sub New()
        MyBase.New()
        Me.GripStyle = ToolStripGripStyle.Hidden
        Me.Renderer = New CustomToolstripRenderer()
    End Sub

    Public Class CustomToolstripRenderer
        Inherits ToolStripProfessionalRenderer

        Public Sub New()
            Me.RoundedEdges = False
        End Sub

        Protected Overrides Sub OnRenderToolStripBorder(ByVal e As System.Windows.Forms.ToolStripRenderEventArgs)
            MyBase.OnRenderToolStripBorder(e)
        End Sub
    End Class
End Class
