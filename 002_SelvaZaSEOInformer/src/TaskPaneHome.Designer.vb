<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneHome
    Inherits TaskPaneBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaskPaneHome))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.gboxKeywordSelection = New System.Windows.Forms.GroupBox
        Me.panelTextSecondary = New System.Windows.Forms.Panel
        Me.txtSecondary = New System.Windows.Forms.RichTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.linkResearchKeywords = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPrimary = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnUndo = New System.Windows.Forms.Button
        Me.msgctrlTips = New MessageControl
        Me.gboxKeywordSelection.SuspendLayout()
        Me.panelTextSecondary.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "FillOutChecklist.gif")
        Me.ImageList1.Images.SetKeyName(1, "AdvanceToNextControl.gif")
        Me.ImageList1.Images.SetKeyName(2, "Attachment.gif")
        Me.ImageList1.Images.SetKeyName(3, "CopyToFolder.gif")
        '
        'gboxKeywordSelection
        '
        Me.gboxKeywordSelection.Controls.Add(Me.panelTextSecondary)
        Me.gboxKeywordSelection.Controls.Add(Me.Label6)
        Me.gboxKeywordSelection.Controls.Add(Me.linkResearchKeywords)
        Me.gboxKeywordSelection.Controls.Add(Me.Label3)
        Me.gboxKeywordSelection.Controls.Add(Me.Label2)
        Me.gboxKeywordSelection.Controls.Add(Me.txtPrimary)
        Me.gboxKeywordSelection.Controls.Add(Me.btnSave)
        Me.gboxKeywordSelection.Controls.Add(Me.btnUndo)
        Me.gboxKeywordSelection.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxKeywordSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxKeywordSelection.ForeColor = System.Drawing.Color.Black
        Me.gboxKeywordSelection.Location = New System.Drawing.Point(9, 8)
        Me.gboxKeywordSelection.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxKeywordSelection.Name = "gboxKeywordSelection"
        Me.gboxKeywordSelection.Padding = New System.Windows.Forms.Padding(8, 6, 8, 0)
        Me.gboxKeywordSelection.Size = New System.Drawing.Size(283, 179)
        Me.gboxKeywordSelection.TabIndex = 112
        Me.gboxKeywordSelection.TabStop = False
        Me.gboxKeywordSelection.Text = " Keyword Selection"
        '
        'panelTextSecondary
        '
        Me.panelTextSecondary.BackColor = System.Drawing.Color.Gainsboro
        Me.panelTextSecondary.Controls.Add(Me.txtSecondary)
        Me.panelTextSecondary.Location = New System.Drawing.Point(81, 51)
        Me.panelTextSecondary.Name = "panelTextSecondary"
        Me.panelTextSecondary.Padding = New System.Windows.Forms.Padding(1)
        Me.panelTextSecondary.Size = New System.Drawing.Size(177, 70)
        Me.panelTextSecondary.TabIndex = 3
        '
        'txtSecondary
        '
        Me.txtSecondary.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSecondary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSecondary.Location = New System.Drawing.Point(1, 1)
        Me.txtSecondary.Name = "txtSecondary"
        Me.txtSecondary.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtSecondary.Size = New System.Drawing.Size(175, 68)
        Me.txtSecondary.TabIndex = 1
        Me.txtSecondary.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(78, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "(one keyword per line)"
        '
        'linkResearchKeywords
        '
        Me.linkResearchKeywords.AutoSize = True
        Me.linkResearchKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkResearchKeywords.Location = New System.Drawing.Point(11, 152)
        Me.linkResearchKeywords.Name = "linkResearchKeywords"
        Me.linkResearchKeywords.Size = New System.Drawing.Size(102, 13)
        Me.linkResearchKeywords.TabIndex = 5
        Me.linkResearchKeywords.TabStop = True
        Me.linkResearchKeywords.Text = "Research Keywords"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(11, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Secondary"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(11, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Primary"
        '
        'txtPrimary
        '
        Me.txtPrimary.Location = New System.Drawing.Point(81, 23)
        Me.txtPrimary.Name = "txtPrimary"
        Me.txtPrimary.Size = New System.Drawing.Size(177, 21)
        Me.txtPrimary.TabIndex = 0
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.Save
        Me.btnSave.Location = New System.Drawing.Point(206, 142)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnUndo
        '
        Me.btnUndo.Enabled = False
        Me.btnUndo.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.btnUndo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUndo.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.Undo
        Me.btnUndo.Location = New System.Drawing.Point(235, 142)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(23, 23)
        Me.btnUndo.TabIndex = 7
        Me.btnUndo.UseVisualStyleBackColor = True
        '
        'msgctrlTips
        '
        Me.msgctrlTips.AutoSize = True
        Me.msgctrlTips.BackColor = System.Drawing.Color.Transparent
        Me.msgctrlTips.Dock = System.Windows.Forms.DockStyle.Top
        Me.msgctrlTips.ForeColor = System.Drawing.Color.Black
        Me.msgctrlTips.GroupboxHeading = ""
        Me.msgctrlTips.Heading = "No Associated Keywords"
        Me.msgctrlTips.Image = MessageControl.Images.tip
        Me.msgctrlTips.LinkHelpText = "Getting Started Video"
        Me.msgctrlTips.LinkHelpTopic = "getting_started"
        Me.msgctrlTips.LinkType = MessageControl.HelpLinkType.video
        Me.msgctrlTips.Location = New System.Drawing.Point(9, 187)
        Me.msgctrlTips.Margin = New System.Windows.Forms.Padding(0)
        Me.msgctrlTips.Message = "Enter the primary and secondary keywords that you want to optimize this page for."
        Me.msgctrlTips.MessageColor = System.Drawing.Color.Black
        Me.msgctrlTips.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgctrlTips.MinimumMessageLines = 2
        Me.msgctrlTips.Name = "msgctrlTips"
        Me.msgctrlTips.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.msgctrlTips.Size = New System.Drawing.Size(283, 122)
        Me.msgctrlTips.TabIndex = 115
        '
        'TaskPaneHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.msgctrlTips)
        Me.Controls.Add(Me.gboxKeywordSelection)
        Me.Name = "TaskPaneHome"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(301, 317)
        Me.gboxKeywordSelection.ResumeLayout(False)
        Me.gboxKeywordSelection.PerformLayout()
        Me.panelTextSecondary.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents gboxKeywordSelection As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents linkResearchKeywords As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPrimary As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents msgctrlTips As MessageControl
    Friend WithEvents txtSecondary As System.Windows.Forms.RichTextBox
    Friend WithEvents panelTextSecondary As System.Windows.Forms.Panel

End Class
