<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MessageControl))
        Me.pnlGlobalSpacer = New System.Windows.Forms.Panel
        Me.lnkLearnMore = New System.Windows.Forms.LinkLabel
        Me.pnlMsgSpacer = New System.Windows.Forms.Panel
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.tblHeading = New System.Windows.Forms.TableLayoutPanel
        Me.lblMsgHeader = New System.Windows.Forms.Label
        Me.picIcon = New System.Windows.Forms.PictureBox
        Me.gboxContents = New System.Windows.Forms.GroupBox
        Me.pnlGlobalSpacer.SuspendLayout()
        Me.pnlMsgSpacer.SuspendLayout()
        Me.tblHeading.SuspendLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxContents.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGlobalSpacer
        '
        Me.pnlGlobalSpacer.AutoSize = True
        Me.pnlGlobalSpacer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlGlobalSpacer.BackColor = System.Drawing.Color.Transparent
        Me.pnlGlobalSpacer.Controls.Add(Me.lnkLearnMore)
        Me.pnlGlobalSpacer.Controls.Add(Me.pnlMsgSpacer)
        Me.pnlGlobalSpacer.Controls.Add(Me.tblHeading)
        Me.pnlGlobalSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGlobalSpacer.Location = New System.Drawing.Point(0, 14)
        Me.pnlGlobalSpacer.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlGlobalSpacer.Name = "pnlGlobalSpacer"
        Me.pnlGlobalSpacer.Padding = New System.Windows.Forms.Padding(8, 5, 8, 10)
        Me.pnlGlobalSpacer.Size = New System.Drawing.Size(285, 94)
        Me.pnlGlobalSpacer.TabIndex = 136
        '
        'lnkLearnMore
        '
        Me.lnkLearnMore.AutoSize = True
        Me.lnkLearnMore.BackColor = System.Drawing.Color.Transparent
        Me.lnkLearnMore.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkLearnMore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLearnMore.Location = New System.Drawing.Point(8, 63)
        Me.lnkLearnMore.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkLearnMore.Name = "lnkLearnMore"
        Me.lnkLearnMore.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.lnkLearnMore.Size = New System.Drawing.Size(61, 21)
        Me.lnkLearnMore.TabIndex = 150
        Me.lnkLearnMore.TabStop = True
        Me.lnkLearnMore.Text = "Learn More"
        '
        'pnlMsgSpacer
        '
        Me.pnlMsgSpacer.AutoSize = True
        Me.pnlMsgSpacer.Controls.Add(Me.rtxtMessage)
        Me.pnlMsgSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMsgSpacer.Location = New System.Drawing.Point(8, 41)
        Me.pnlMsgSpacer.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlMsgSpacer.Name = "pnlMsgSpacer"
        Me.pnlMsgSpacer.Padding = New System.Windows.Forms.Padding(2, 6, 0, 0)
        Me.pnlMsgSpacer.Size = New System.Drawing.Size(269, 22)
        Me.pnlMsgSpacer.TabIndex = 156
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.White
        Me.rtxtMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtMessage.DetectUrls = False
        Me.rtxtMessage.Dock = System.Windows.Forms.DockStyle.Top
        Me.rtxtMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(2, 6)
        Me.rtxtMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.rtxtMessage.MaxLength = 1000
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtxtMessage.Size = New System.Drawing.Size(267, 16)
        Me.rtxtMessage.TabIndex = 155
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'tblHeading
        '
        Me.tblHeading.AutoSize = True
        Me.tblHeading.ColumnCount = 2
        Me.tblHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tblHeading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblHeading.Controls.Add(Me.lblMsgHeader, 1, 0)
        Me.tblHeading.Controls.Add(Me.picIcon, 0, 0)
        Me.tblHeading.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblHeading.Location = New System.Drawing.Point(8, 5)
        Me.tblHeading.Margin = New System.Windows.Forms.Padding(0)
        Me.tblHeading.Name = "tblHeading"
        Me.tblHeading.RowCount = 1
        Me.tblHeading.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tblHeading.Size = New System.Drawing.Size(269, 36)
        Me.tblHeading.TabIndex = 147
        '
        'lblMsgHeader
        '
        Me.lblMsgHeader.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMsgHeader.AutoEllipsis = True
        Me.lblMsgHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgHeader.ForeColor = System.Drawing.Color.Black
        Me.lblMsgHeader.Location = New System.Drawing.Point(45, 11)
        Me.lblMsgHeader.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMsgHeader.Name = "lblMsgHeader"
        Me.lblMsgHeader.Size = New System.Drawing.Size(224, 13)
        Me.lblMsgHeader.TabIndex = 140
        Me.lblMsgHeader.Text = "Message Header"
        Me.lblMsgHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picIcon
        '
        Me.picIcon.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picIcon.Image = CType(resources.GetObject("picIcon.Image"), System.Drawing.Image)
        Me.picIcon.Location = New System.Drawing.Point(3, 3)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(39, 30)
        Me.picIcon.TabIndex = 141
        Me.picIcon.TabStop = False
        '
        'gboxContents
        '
        Me.gboxContents.AutoSize = True
        Me.gboxContents.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxContents.BackColor = System.Drawing.Color.Transparent
        Me.gboxContents.Controls.Add(Me.pnlGlobalSpacer)
        Me.gboxContents.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxContents.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxContents.ForeColor = System.Drawing.Color.Black
        Me.gboxContents.Location = New System.Drawing.Point(0, 0)
        Me.gboxContents.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Name = "gboxContents"
        Me.gboxContents.Padding = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Size = New System.Drawing.Size(285, 108)
        Me.gboxContents.TabIndex = 147
        Me.gboxContents.TabStop = False
        Me.gboxContents.Text = " Contents "
        '
        'MessageControl
        '
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxContents)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "MessageControl"
        Me.Size = New System.Drawing.Size(285, 108)
        Me.pnlGlobalSpacer.ResumeLayout(False)
        Me.pnlGlobalSpacer.PerformLayout()
        Me.pnlMsgSpacer.ResumeLayout(False)
        Me.tblHeading.ResumeLayout(False)
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxContents.ResumeLayout(False)
        Me.gboxContents.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlGlobalSpacer As System.Windows.Forms.Panel
    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents tblHeading As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMsgHeader As System.Windows.Forms.Label
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lnkLearnMore As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlMsgSpacer As System.Windows.Forms.Panel
    Friend WithEvents rtxtMessage As System.Windows.Forms.RichTextBox

End Class
