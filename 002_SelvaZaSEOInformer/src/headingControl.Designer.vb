<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class headingControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(headingControl))
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.TableLayoutPanelHeading = New System.Windows.Forms.TableLayoutPanel()
        Me.panelHeadingLabel = New System.Windows.Forms.Panel()
        Me.pnlButton = New System.Windows.Forms.Panel()
        Me.btnExpand = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pictureImage = New System.Windows.Forms.PictureBox()
        Me.pictureLeftHead = New System.Windows.Forms.PictureBox()
        Me.pictureRightHead = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanelHeading.SuspendLayout()
        Me.panelHeadingLabel.SuspendLayout()
        Me.pnlButton.SuspendLayout()
        CType(Me.pictureImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureLeftHead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureRightHead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.White
        Me.lblHeading.Location = New System.Drawing.Point(0, 13)
        Me.lblHeading.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(115, 13)
        Me.lblHeading.TabIndex = 2
        Me.lblHeading.Text = "Search Engine View"
        Me.lblHeading.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanelHeading
        '
        Me.TableLayoutPanelHeading.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelHeading.ColumnCount = 5
        Me.TableLayoutPanelHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanelHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanelHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanelHeading.Controls.Add(Me.panelHeadingLabel, 2, 0)
        Me.TableLayoutPanelHeading.Controls.Add(Me.pnlButton, 3, 0)
        Me.TableLayoutPanelHeading.Controls.Add(Me.pictureImage, 1, 0)
        Me.TableLayoutPanelHeading.Controls.Add(Me.pictureLeftHead, 0, 0)
        Me.TableLayoutPanelHeading.Controls.Add(Me.pictureRightHead, 4, 0)
        Me.TableLayoutPanelHeading.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelHeading.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelHeading.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelHeading.Name = "TableLayoutPanelHeading"
        Me.TableLayoutPanelHeading.RowCount = 1
        Me.TableLayoutPanelHeading.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelHeading.Size = New System.Drawing.Size(373, 46)
        Me.TableLayoutPanelHeading.TabIndex = 1
        '
        'panelHeadingLabel
        '
        Me.panelHeadingLabel.BackgroundImage = CType(resources.GetObject("panelHeadingLabel.BackgroundImage"), System.Drawing.Image)
        Me.panelHeadingLabel.Controls.Add(Me.lblHeading)
        Me.panelHeadingLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelHeadingLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.panelHeadingLabel.Location = New System.Drawing.Point(45, 0)
        Me.panelHeadingLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.panelHeadingLabel.Name = "panelHeadingLabel"
        Me.panelHeadingLabel.Size = New System.Drawing.Size(295, 50)
        Me.panelHeadingLabel.TabIndex = 2
        '
        'pnlButton
        '
        Me.pnlButton.BackgroundImage = CType(resources.GetObject("pnlButton.BackgroundImage"), System.Drawing.Image)
        Me.pnlButton.Controls.Add(Me.btnExpand)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlButton.Location = New System.Drawing.Point(340, 0)
        Me.pnlButton.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(20, 50)
        Me.pnlButton.TabIndex = 3
        '
        'btnExpand
        '
        Me.btnExpand.BackColor = System.Drawing.Color.Transparent
        Me.btnExpand.FlatAppearance.BorderSize = 0
        Me.btnExpand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExpand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExpand.ImageIndex = 0
        Me.btnExpand.ImageList = Me.ImageList1
        Me.btnExpand.Location = New System.Drawing.Point(0, 9)
        Me.btnExpand.Margin = New System.Windows.Forms.Padding(5, 9, 4, 6)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(17, 17)
        Me.btnExpand.TabIndex = 2
        Me.btnExpand.UseVisualStyleBackColor = False
        Me.btnExpand.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "btnUp.png")
        Me.ImageList1.Images.SetKeyName(1, "btnDown.png")
        '
        'pictureImage
        '
        Me.pictureImage.BackgroundImage = CType(resources.GetObject("pictureImage.BackgroundImage"), System.Drawing.Image)
        Me.pictureImage.Location = New System.Drawing.Point(13, 0)
        Me.pictureImage.Margin = New System.Windows.Forms.Padding(0)
        Me.pictureImage.Name = "pictureImage"
        Me.pictureImage.Size = New System.Drawing.Size(32, 42)
        Me.pictureImage.TabIndex = 0
        Me.pictureImage.TabStop = False
        '
        'pictureLeftHead
        '
        Me.pictureLeftHead.Image = CType(resources.GetObject("pictureLeftHead.Image"), System.Drawing.Image)
        Me.pictureLeftHead.Location = New System.Drawing.Point(0, 0)
        Me.pictureLeftHead.Margin = New System.Windows.Forms.Padding(0)
        Me.pictureLeftHead.Name = "pictureLeftHead"
        Me.pictureLeftHead.Size = New System.Drawing.Size(13, 50)
        Me.pictureLeftHead.TabIndex = 3
        Me.pictureLeftHead.TabStop = False
        '
        'pictureRightHead
        '
        Me.pictureRightHead.Image = CType(resources.GetObject("pictureRightHead.Image"), System.Drawing.Image)
        Me.pictureRightHead.Location = New System.Drawing.Point(360, 0)
        Me.pictureRightHead.Margin = New System.Windows.Forms.Padding(0)
        Me.pictureRightHead.Name = "pictureRightHead"
        Me.pictureRightHead.Size = New System.Drawing.Size(13, 50)
        Me.pictureRightHead.TabIndex = 4
        Me.pictureRightHead.TabStop = False
        '
        'headingControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TableLayoutPanelHeading)
        Me.Name = "headingControl"
        Me.Size = New System.Drawing.Size(373, 54)
        Me.TableLayoutPanelHeading.ResumeLayout(False)
        Me.panelHeadingLabel.ResumeLayout(False)
        Me.panelHeadingLabel.PerformLayout()
        Me.pnlButton.ResumeLayout(False)
        CType(Me.pictureImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureLeftHead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureRightHead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelHeading As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnExpand As System.Windows.Forms.Button
    Friend WithEvents pictureLeftHead As System.Windows.Forms.PictureBox
    Friend WithEvents pictureRightHead As System.Windows.Forms.PictureBox
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents panelHeadingLabel As System.Windows.Forms.Panel
    Friend WithEvents pictureImage As System.Windows.Forms.PictureBox
End Class
