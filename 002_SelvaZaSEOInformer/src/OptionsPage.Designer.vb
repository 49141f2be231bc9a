<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsPage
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
        Me.components = New System.ComponentModel.Container
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnlRecommendation = New System.Windows.Forms.Panel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblDescription = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SingleSettingControl1 = New SelvaZa.SEOInformer.SingleSettingControl
        Me.IntegerSettingControl1 = New IntegerSettingControl
        Me.BooleanSettingControl1 = New SelvaZa.SEOInformer.BooleanSettingControl
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRecommendation.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.Application_Icon
        Me.PictureBox1.Location = New System.Drawing.Point(10, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'pnlRecommendation
        '
        Me.pnlRecommendation.Controls.Add(Me.SingleSettingControl1)
        Me.pnlRecommendation.Controls.Add(Me.IntegerSettingControl1)
        Me.pnlRecommendation.Controls.Add(Me.BooleanSettingControl1)
        Me.pnlRecommendation.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRecommendation.Location = New System.Drawing.Point(270, 18)
        Me.pnlRecommendation.Name = "pnlRecommendation"
        Me.pnlRecommendation.Size = New System.Drawing.Size(180, 206)
        Me.pnlRecommendation.TabIndex = 3
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(5, 18)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(255, 302)
        Me.TreeView1.TabIndex = 4
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'lblDescription
        '
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblDescription.Location = New System.Drawing.Point(260, 224)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.lblDescription.Size = New System.Drawing.Size(190, 96)
        Me.lblDescription.TabIndex = 5
        Me.lblDescription.Text = "lblDescription"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlRecommendation)
        Me.GroupBox1.Controls.Add(Me.lblDescription)
        Me.GroupBox1.Controls.Add(Me.TreeView1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Size = New System.Drawing.Size(455, 325)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "       Recommendations"
        '
        'SingleSettingControl1
        '
        Me.SingleSettingControl1.Location = New System.Drawing.Point(3, 32)
        Me.SingleSettingControl1.Name = "SingleSettingControl1"
        Me.SingleSettingControl1.Size = New System.Drawing.Size(72, 56)
        Me.SingleSettingControl1.TabIndex = 2
        '
        'IntegerSettingControl1
        '
        Me.IntegerSettingControl1.Location = New System.Drawing.Point(87, 32)
        Me.IntegerSettingControl1.Name = "IntegerSettingControl1"
        Me.IntegerSettingControl1.Size = New System.Drawing.Size(103, 82)
        Me.IntegerSettingControl1.TabIndex = 1
        '
        'BooleanSettingControl1
        '
        Me.BooleanSettingControl1.Location = New System.Drawing.Point(81, 3)
        Me.BooleanSettingControl1.Name = "BooleanSettingControl1"
        Me.BooleanSettingControl1.Size = New System.Drawing.Size(73, 39)
        Me.BooleanSettingControl1.TabIndex = 0
        '
        'OptionsPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "OptionsPage"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Size = New System.Drawing.Size(460, 330)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRecommendation.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlRecommendation As System.Windows.Forms.Panel
    Friend WithEvents SingleSettingControl1 As SelvaZa.SEOInformer.SingleSettingControl
    Friend WithEvents IntegerSettingControl1 As IntegerSettingControl
    Friend WithEvents BooleanSettingControl1 As SelvaZa.SEOInformer.BooleanSettingControl
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
