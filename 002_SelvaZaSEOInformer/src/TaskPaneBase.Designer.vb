<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneBase
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpTip1 = New helpTip()
        Me.components.Add(Me.HelpTip1)
        Me.SuspendLayout()
        '
        'HelpTip1
        '
        Me.HelpTip1.AutoPopDelay = 5000
        Me.HelpTip1.InfoImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.Application_Icon
        Me.HelpTip1.InitialDelay = 1000
        Me.HelpTip1.OwnerDraw = True
        Me.HelpTip1.ReshowDelay = 100
        Me.HelpTip1.ToolTipHeight = 150
        Me.HelpTip1.ToolTipWidth = 170
        '
        'TaskPaneBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Name = "TaskPaneBase"
        Me.Padding = New System.Windows.Forms.Padding(6, 6, 6, 10)
        Me.Size = New System.Drawing.Size(195, 389)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpTip1 As helpTip

End Class
