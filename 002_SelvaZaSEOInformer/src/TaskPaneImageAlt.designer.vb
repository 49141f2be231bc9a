<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneImageAlt
    Inherits TaskPaneBase

    'Form overrides dispose to clean up the component list.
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
        Me.gboxAltTags = New System.Windows.Forms.GroupBox()
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel()
        Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel()
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel()
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel()
        Me.linkWord_Count = New System.Windows.Forms.LinkLabel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblKWDRecommended = New System.Windows.Forms.Label()
        Me.lblKWDActual = New System.Windows.Forms.Label()
        Me.lblKWFActual = New System.Windows.Forms.Label()
        Me.lblCCActual = New System.Windows.Forms.Label()
        Me.lblKWFRecommended = New System.Windows.Forms.Label()
        Me.lblWCActual = New System.Windows.Forms.Label()
        Me.lblWCRecommended = New System.Windows.Forms.Label()
        Me.lblCCRecommended = New System.Windows.Forms.Label()
        Me.gboxContents = New System.Windows.Forms.GroupBox()
        Me.dgvImageAlts = New System.Windows.Forms.DataGridView()
        Me.lblSpacer = New System.Windows.Forms.Label()
        Me.gboxAltTags.SuspendLayout()
        Me.tblStats.SuspendLayout()
        Me.gboxContents.SuspendLayout()
        CType(Me.dgvImageAlts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gboxAltTags
        '
        Me.gboxAltTags.AutoSize = True
        Me.gboxAltTags.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxAltTags.Controls.Add(Me.tblStats)
        Me.gboxAltTags.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxAltTags.ForeColor = System.Drawing.Color.Black
        Me.gboxAltTags.Location = New System.Drawing.Point(9, 8)
        Me.gboxAltTags.Name = "gboxAltTags"
        Me.gboxAltTags.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.gboxAltTags.Size = New System.Drawing.Size(280, 123)
        Me.gboxAltTags.TabIndex = 112
        Me.gboxAltTags.TabStop = False
        Me.gboxAltTags.Text = " Analysis "
        '
        'tblStats
        '
        Me.tblStats.AutoSize = True
        Me.tblStats.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tblStats.BackColor = System.Drawing.Color.Transparent
        Me.tblStats.ColumnCount = 4
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblStats.Controls.Add(Me.linkKeyword_Density, 0, 4)
        Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
        Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 2)
        Me.tblStats.Controls.Add(Me.linkWord_Count, 0, 1)
        Me.tblStats.Controls.Add(Me.Label29, 1, 0)
        Me.tblStats.Controls.Add(Me.Label23, 2, 0)
        Me.tblStats.Controls.Add(Me.lblKWDRecommended, 2, 4)
        Me.tblStats.Controls.Add(Me.lblKWDActual, 1, 4)
        Me.tblStats.Controls.Add(Me.lblKWFActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblCCActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblKWFRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.lblWCActual, 1, 1)
        Me.tblStats.Controls.Add(Me.lblWCRecommended, 2, 1)
        Me.tblStats.Controls.Add(Me.lblCCRecommended, 2, 2)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 18)
        Me.tblStats.Name = "tblStats"
        Me.tblStats.RowCount = 5
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.Size = New System.Drawing.Size(264, 100)
        Me.tblStats.TabIndex = 112
        '
        'linkKeyword_Density
        '
        Me.linkKeyword_Density.AutoSize = True
        Me.linkKeyword_Density.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Density.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Density.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Density.Location = New System.Drawing.Point(0, 80)
        Me.linkKeyword_Density.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkKeyword_Density.Name = "linkKeyword_Density"
        Me.linkKeyword_Density.Size = New System.Drawing.Size(88, 13)
        Me.linkKeyword_Density.TabIndex = 115
        Me.linkKeyword_Density.TabStop = True
        Me.linkKeyword_Density.Tag = "keyword_density"
        Me.linkKeyword_Density.Text = "Keyword Density"
        '
        'linkKeyword_Frequency
        '
        Me.linkKeyword_Frequency.AutoSize = True
        Me.linkKeyword_Frequency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Frequency.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Frequency.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Frequency.Location = New System.Drawing.Point(0, 60)
        Me.linkKeyword_Frequency.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkKeyword_Frequency.Name = "linkKeyword_Frequency"
        Me.linkKeyword_Frequency.Size = New System.Drawing.Size(103, 13)
        Me.linkKeyword_Frequency.TabIndex = 114
        Me.linkKeyword_Frequency.TabStop = True
        Me.linkKeyword_Frequency.Tag = "keyword_frequency"
        Me.linkKeyword_Frequency.Text = "Keyword Frequency"
        '
        'linkCharacter_Count
        '
        Me.linkCharacter_Count.AutoSize = True
        Me.linkCharacter_Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkCharacter_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkCharacter_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkCharacter_Count.Location = New System.Drawing.Point(0, 40)
        Me.linkCharacter_Count.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkCharacter_Count.Name = "linkCharacter_Count"
        Me.linkCharacter_Count.Size = New System.Drawing.Size(87, 13)
        Me.linkCharacter_Count.TabIndex = 113
        Me.linkCharacter_Count.TabStop = True
        Me.linkCharacter_Count.Tag = "character_count"
        Me.linkCharacter_Count.Text = "Character Count"
        '
        'linkWord_Count
        '
        Me.linkWord_Count.AutoSize = True
        Me.linkWord_Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkWord_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkWord_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkWord_Count.Location = New System.Drawing.Point(0, 20)
        Me.linkWord_Count.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkWord_Count.Name = "linkWord_Count"
        Me.linkWord_Count.Size = New System.Drawing.Size(65, 13)
        Me.linkWord_Count.TabIndex = 112
        Me.linkWord_Count.TabStop = True
        Me.linkWord_Count.Tag = "word_count"
        Me.linkWord_Count.Text = "Word Count"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(138, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 20)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Actual"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(188, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 20)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "Recommended"
        '
        'lblKWDRecommended
        '
        Me.lblKWDRecommended.AutoSize = True
        Me.lblKWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDRecommended.Location = New System.Drawing.Point(246, 80)
        Me.lblKWDRecommended.Name = "lblKWDRecommended"
        Me.lblKWDRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblKWDRecommended.TabIndex = 22
        Me.lblKWDRecommended.Text = "__"
        Me.lblKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWDActual
        '
        Me.lblKWDActual.AutoSize = True
        Me.lblKWDActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDActual.Location = New System.Drawing.Point(156, 80)
        Me.lblKWDActual.Name = "lblKWDActual"
        Me.lblKWDActual.Size = New System.Drawing.Size(19, 20)
        Me.lblKWDActual.TabIndex = 18
        Me.lblKWDActual.Text = "__"
        Me.lblKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFActual
        '
        Me.lblKWFActual.AutoSize = True
        Me.lblKWFActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFActual.Location = New System.Drawing.Point(156, 60)
        Me.lblKWFActual.Name = "lblKWFActual"
        Me.lblKWFActual.Size = New System.Drawing.Size(19, 20)
        Me.lblKWFActual.TabIndex = 17
        Me.lblKWFActual.Text = "__"
        Me.lblKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCCActual
        '
        Me.lblCCActual.AutoSize = True
        Me.lblCCActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCActual.Location = New System.Drawing.Point(156, 40)
        Me.lblCCActual.Name = "lblCCActual"
        Me.lblCCActual.Size = New System.Drawing.Size(19, 20)
        Me.lblCCActual.TabIndex = 16
        Me.lblCCActual.Text = "__"
        Me.lblCCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFRecommended
        '
        Me.lblKWFRecommended.AutoSize = True
        Me.lblKWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFRecommended.Location = New System.Drawing.Point(246, 60)
        Me.lblKWFRecommended.Name = "lblKWFRecommended"
        Me.lblKWFRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblKWFRecommended.TabIndex = 21
        Me.lblKWFRecommended.Text = "__"
        Me.lblKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWCActual
        '
        Me.lblWCActual.AutoSize = True
        Me.lblWCActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblWCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCActual.Location = New System.Drawing.Point(156, 20)
        Me.lblWCActual.Name = "lblWCActual"
        Me.lblWCActual.Size = New System.Drawing.Size(19, 20)
        Me.lblWCActual.TabIndex = 15
        Me.lblWCActual.Text = "__"
        Me.lblWCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWCRecommended
        '
        Me.lblWCRecommended.AutoSize = True
        Me.lblWCRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblWCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCRecommended.Location = New System.Drawing.Point(246, 20)
        Me.lblWCRecommended.Name = "lblWCRecommended"
        Me.lblWCRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblWCRecommended.TabIndex = 19
        Me.lblWCRecommended.Text = "__"
        Me.lblWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCCRecommended
        '
        Me.lblCCRecommended.AutoSize = True
        Me.lblCCRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCRecommended.Location = New System.Drawing.Point(246, 40)
        Me.lblCCRecommended.Name = "lblCCRecommended"
        Me.lblCCRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblCCRecommended.TabIndex = 20
        Me.lblCCRecommended.Text = "__"
        Me.lblCCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gboxContents
        '
        Me.gboxContents.AutoSize = True
        Me.gboxContents.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxContents.Controls.Add(Me.dgvImageAlts)
        Me.gboxContents.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxContents.ForeColor = System.Drawing.Color.Black
        Me.gboxContents.Location = New System.Drawing.Point(9, 139)
        Me.gboxContents.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Name = "gboxContents"
        Me.gboxContents.Padding = New System.Windows.Forms.Padding(8, 5, 8, 12)
        Me.gboxContents.Size = New System.Drawing.Size(280, 182)
        Me.gboxContents.TabIndex = 113
        Me.gboxContents.TabStop = False
        Me.gboxContents.Text = " Contents "
        '
        'dgvImageAlts
        '
        Me.dgvImageAlts.AllowUserToAddRows = False
        Me.dgvImageAlts.AllowUserToDeleteRows = False
        Me.dgvImageAlts.AllowUserToResizeRows = False
        Me.dgvImageAlts.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvImageAlts.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvImageAlts.BackgroundColor = System.Drawing.Color.White
        Me.dgvImageAlts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvImageAlts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvImageAlts.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvImageAlts.Location = New System.Drawing.Point(8, 18)
        Me.dgvImageAlts.MultiSelect = False
        Me.dgvImageAlts.Name = "dgvImageAlts"
        Me.dgvImageAlts.ReadOnly = True
        Me.dgvImageAlts.RowHeadersVisible = False
        Me.dgvImageAlts.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvImageAlts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvImageAlts.Size = New System.Drawing.Size(264, 152)
        Me.dgvImageAlts.TabIndex = 12
        '
        'lblSpacer
        '
        Me.lblSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSpacer.Location = New System.Drawing.Point(9, 131)
        Me.lblSpacer.Name = "lblSpacer"
        Me.lblSpacer.Size = New System.Drawing.Size(280, 8)
        Me.lblSpacer.TabIndex = 147
        '
        'TaskPaneImageAlt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxContents)
        Me.Controls.Add(Me.lblSpacer)
        Me.Controls.Add(Me.gboxAltTags)
        Me.Name = "TaskPaneImageAlt"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(298, 375)
        Me.gboxAltTags.ResumeLayout(False)
        Me.gboxAltTags.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.gboxContents.ResumeLayout(False)
        CType(Me.dgvImageAlts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxAltTags As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkWord_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblCCActual As System.Windows.Forms.Label
    Friend WithEvents lblKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents lblWCActual As System.Windows.Forms.Label
    Friend WithEvents lblWCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblCCRecommended As System.Windows.Forms.Label
    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpacer As System.Windows.Forms.Label
    Friend WithEvents dgvImageAlts As System.Windows.Forms.DataGridView
End Class
