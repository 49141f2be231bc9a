<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneDensityAnalysis
    Inherits TaskPaneBase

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuRunStats = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPrimaryKeyword = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSecondaryKeyword = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelHeading1 = New panelHeading
        Me.gboxAnalysis = New System.Windows.Forms.GroupBox
        Me.dgvResults = New System.Windows.Forms.DataGridView
        Me.gboxQuery = New System.Windows.Forms.GroupBox
        Me.pnlContainer = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnGo = New System.Windows.Forms.Button
        Me.comboMinDensity = New System.Windows.Forms.ComboBox
        Me.chkIncludeWithStopWords = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.comboNumKeywords = New System.Windows.Forms.ComboBox
        Me.lblCount = New System.Windows.Forms.Label
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gboxAnalysis.SuspendLayout()
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxQuery.SuspendLayout()
        Me.pnlContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRunStats, Me.ToolStripMenuItem1, Me.mnuPrimaryKeyword, Me.mnuSecondaryKeyword})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(220, 76)
        '
        'mnuRunStats
        '
        Me.mnuRunStats.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Summary
        Me.mnuRunStats.Name = "mnuRunStats"
        Me.mnuRunStats.Size = New System.Drawing.Size(219, 22)
        Me.mnuRunStats.Text = "Run Stats"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(216, 6)
        '
        'mnuPrimaryKeyword
        '
        Me.mnuPrimaryKeyword.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Meta_Keywords
        Me.mnuPrimaryKeyword.Name = "mnuPrimaryKeyword"
        Me.mnuPrimaryKeyword.Size = New System.Drawing.Size(219, 22)
        Me.mnuPrimaryKeyword.Text = "Set as primary keyword"
        '
        'mnuSecondaryKeyword
        '
        Me.mnuSecondaryKeyword.Name = "mnuSecondaryKeyword"
        Me.mnuSecondaryKeyword.Size = New System.Drawing.Size(219, 22)
        Me.mnuSecondaryKeyword.Text = "Add to secondary keywords"
        '
        'PanelHeading1
        '
        Me.PanelHeading1.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeading1.CloseButtonVisible = True
        Me.PanelHeading1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelHeading1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeading1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelHeading1.Heading = "Density Analysis"
        Me.PanelHeading1.Location = New System.Drawing.Point(9, 8)
        Me.PanelHeading1.Name = "PanelHeading1"
        Me.PanelHeading1.NavNextEnabled = True
        Me.PanelHeading1.NavNextVisible = True
        Me.PanelHeading1.NavPreviousEnabled = True
        Me.PanelHeading1.NavPreviousVisible = False
        Me.PanelHeading1.Size = New System.Drawing.Size(413, 27)
        Me.PanelHeading1.TabIndex = 11
        Me.PanelHeading1.Visible = False
        '
        'gboxAnalysis
        '
        Me.gboxAnalysis.AutoSize = True
        Me.gboxAnalysis.Controls.Add(Me.dgvResults)
        Me.gboxAnalysis.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxAnalysis.ForeColor = System.Drawing.Color.Black
        Me.gboxAnalysis.Location = New System.Drawing.Point(9, 131)
        Me.gboxAnalysis.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxAnalysis.Name = "gboxAnalysis"
        Me.gboxAnalysis.Padding = New System.Windows.Forms.Padding(8, 5, 8, 12)
        Me.gboxAnalysis.Size = New System.Drawing.Size(413, 210)
        Me.gboxAnalysis.TabIndex = 12
        Me.gboxAnalysis.TabStop = False
        Me.gboxAnalysis.Text = " Analysis  "
        '
        'dgvResults
        '
        Me.dgvResults.AllowUserToAddRows = False
        Me.dgvResults.AllowUserToDeleteRows = False
        Me.dgvResults.AllowUserToResizeRows = False
        Me.dgvResults.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvResults.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvResults.BackgroundColor = System.Drawing.Color.White
        Me.dgvResults.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvResults.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvResults.Location = New System.Drawing.Point(8, 18)
        Me.dgvResults.MultiSelect = False
        Me.dgvResults.Name = "dgvResults"
        Me.dgvResults.ReadOnly = True
        Me.dgvResults.RowHeadersVisible = False
        Me.dgvResults.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvResults.Size = New System.Drawing.Size(397, 180)
        Me.dgvResults.TabIndex = 11
        '
        'gboxQuery
        '
        Me.gboxQuery.AutoSize = True
        Me.gboxQuery.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxQuery.Controls.Add(Me.pnlContainer)
        Me.gboxQuery.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxQuery.ForeColor = System.Drawing.Color.Black
        Me.gboxQuery.Location = New System.Drawing.Point(9, 35)
        Me.gboxQuery.Name = "gboxQuery"
        Me.gboxQuery.Padding = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.gboxQuery.Size = New System.Drawing.Size(413, 77)
        Me.gboxQuery.TabIndex = 13
        Me.gboxQuery.TabStop = False
        Me.gboxQuery.Text = " Query "
        '
        'pnlContainer
        '
        Me.pnlContainer.AutoSize = True
        Me.pnlContainer.BackColor = System.Drawing.Color.Transparent
        Me.pnlContainer.Controls.Add(Me.Label1)
        Me.pnlContainer.Controls.Add(Me.btnGo)
        Me.pnlContainer.Controls.Add(Me.comboMinDensity)
        Me.pnlContainer.Controls.Add(Me.chkIncludeWithStopWords)
        Me.pnlContainer.Controls.Add(Me.Label2)
        Me.pnlContainer.Controls.Add(Me.comboNumKeywords)
        Me.pnlContainer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlContainer.Location = New System.Drawing.Point(7, 18)
        Me.pnlContainer.Name = "pnlContainer"
        Me.pnlContainer.Size = New System.Drawing.Size(399, 54)
        Me.pnlContainer.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Show Keywords >"
        '
        'btnGo
        '
        Me.btnGo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.Location = New System.Drawing.Point(202, 28)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(40, 23)
        Me.btnGo.TabIndex = 5
        Me.btnGo.Text = "Go"
        Me.btnGo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'comboMinDensity
        '
        Me.comboMinDensity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboMinDensity.FormattingEnabled = True
        Me.comboMinDensity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.comboMinDensity.Location = New System.Drawing.Point(100, 0)
        Me.comboMinDensity.Name = "comboMinDensity"
        Me.comboMinDensity.Size = New System.Drawing.Size(39, 21)
        Me.comboMinDensity.TabIndex = 1
        '
        'chkIncludeWithStopWords
        '
        Me.chkIncludeWithStopWords.AutoSize = True
        Me.chkIncludeWithStopWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIncludeWithStopWords.Location = New System.Drawing.Point(6, 32)
        Me.chkIncludeWithStopWords.Margin = New System.Windows.Forms.Padding(0)
        Me.chkIncludeWithStopWords.Name = "chkIncludeWithStopWords"
        Me.chkIncludeWithStopWords.Size = New System.Drawing.Size(181, 17)
        Me.chkIncludeWithStopWords.TabIndex = 4
        Me.chkIncludeWithStopWords.Text = "Include phrases with stop words"
        Me.chkIncludeWithStopWords.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(141, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "%"
        '
        'comboNumKeywords
        '
        Me.comboNumKeywords.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboNumKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboNumKeywords.FormattingEnabled = True
        Me.comboNumKeywords.Items.AddRange(New Object() {"1-Word", "2-Word", "3-Word", "4-Word"})
        Me.comboNumKeywords.Location = New System.Drawing.Point(166, 0)
        Me.comboNumKeywords.Name = "comboNumKeywords"
        Me.comboNumKeywords.Size = New System.Drawing.Size(75, 21)
        Me.comboNumKeywords.TabIndex = 3
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.Transparent
        Me.lblCount.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.Black
        Me.lblCount.Location = New System.Drawing.Point(9, 112)
        Me.lblCount.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(413, 19)
        Me.lblCount.TabIndex = 14
        Me.lblCount.Text = "44 Keyword Matches"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TaskPaneDensityAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxAnalysis)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.gboxQuery)
        Me.Controls.Add(Me.PanelHeading1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "TaskPaneDensityAnalysis"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(431, 351)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gboxAnalysis.ResumeLayout(False)
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxQuery.ResumeLayout(False)
        Me.gboxQuery.PerformLayout()
        Me.pnlContainer.ResumeLayout(False)
        Me.pnlContainer.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelHeading1 As panelHeading
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuRunStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrimaryKeyword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSecondaryKeyword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents dgvResults As System.Windows.Forms.DataGridView
    Friend WithEvents gboxQuery As System.Windows.Forms.GroupBox
    Friend WithEvents pnlContainer As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents comboMinDensity As System.Windows.Forms.ComboBox
    Friend WithEvents chkIncludeWithStopWords As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboNumKeywords As System.Windows.Forms.ComboBox
    Friend WithEvents lblCount As System.Windows.Forms.Label

End Class
