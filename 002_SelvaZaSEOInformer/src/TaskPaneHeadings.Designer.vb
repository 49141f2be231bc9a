<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneHeadings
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
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.gboxAnalysis = New System.Windows.Forms.GroupBox
		Me.tblStats = New System.Windows.Forms.TableLayoutPanel
		Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
		Me.linkKeyword_Prominence = New System.Windows.Forms.LinkLabel
		Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel
		Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel
		Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel
		Me.lblH1KWPRecommended = New System.Windows.Forms.Label
		Me.lblH1KWPActual = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.lblH1CCActual = New System.Windows.Forms.Label
		Me.lblH1KWFActual = New System.Windows.Forms.Label
		Me.lblH2KWDRecommended = New System.Windows.Forms.Label
		Me.lblH1KWDActual = New System.Windows.Forms.Label
		Me.lblH2KWDActual = New System.Windows.Forms.Label
		Me.lblH2KWFRecommended = New System.Windows.Forms.Label
		Me.lblH2KWFActual = New System.Windows.Forms.Label
		Me.lblH1CCRecommended = New System.Windows.Forms.Label
		Me.lblH2CCActual = New System.Windows.Forms.Label
		Me.lblH1KWFRecommended = New System.Windows.Forms.Label
		Me.lblH1KWDRecommended = New System.Windows.Forms.Label
		Me.lblH2CCRecommended = New System.Windows.Forms.Label
		Me.lblH2KWPActual = New System.Windows.Forms.Label
		Me.lblH2KWPRecommended = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
		Me.lblH3KWDActual = New System.Windows.Forms.Label
		Me.lblH3KWDRecommended = New System.Windows.Forms.Label
		Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
		Me.lblH3KWFActual = New System.Windows.Forms.Label
		Me.lblH3KWFRecommended = New System.Windows.Forms.Label
		Me.gboxAnalysis.SuspendLayout()
		Me.tblStats.SuspendLayout()
		Me.SuspendLayout()
		'
		'gboxAnalysis
		'
		Me.gboxAnalysis.AutoSize = True
		Me.gboxAnalysis.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.gboxAnalysis.Controls.Add(Me.tblStats)
		Me.gboxAnalysis.Dock = System.Windows.Forms.DockStyle.Top
		Me.gboxAnalysis.ForeColor = System.Drawing.Color.Black
		Me.gboxAnalysis.Location = New System.Drawing.Point(9, 8)
		Me.gboxAnalysis.Name = "gboxAnalysis"
		Me.gboxAnalysis.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
		Me.gboxAnalysis.Size = New System.Drawing.Size(289, 303)
		Me.gboxAnalysis.TabIndex = 111
		Me.gboxAnalysis.TabStop = False
		Me.gboxAnalysis.Text = " Analysis "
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
		Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
		Me.tblStats.Controls.Add(Me.LinkLabel5, 0, 10)
		Me.tblStats.Controls.Add(Me.LinkLabel4, 0, 9)
		Me.tblStats.Controls.Add(Me.LinkLabel3, 0, 8)
		Me.tblStats.Controls.Add(Me.LinkLabel2, 0, 7)
		Me.tblStats.Controls.Add(Me.linkKeyword_Prominence, 0, 5)
		Me.tblStats.Controls.Add(Me.linkKeyword_Density, 0, 4)
		Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
		Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 2)
		Me.tblStats.Controls.Add(Me.lblH1KWPRecommended, 2, 5)
		Me.tblStats.Controls.Add(Me.lblH1KWPActual, 1, 5)
		Me.tblStats.Controls.Add(Me.Label1, 1, 0)
		Me.tblStats.Controls.Add(Me.Label3, 2, 0)
		Me.tblStats.Controls.Add(Me.lblH1CCActual, 1, 2)
		Me.tblStats.Controls.Add(Me.lblH1KWFActual, 1, 3)
		Me.tblStats.Controls.Add(Me.lblH2KWDRecommended, 2, 9)
		Me.tblStats.Controls.Add(Me.lblH1KWDActual, 1, 4)
		Me.tblStats.Controls.Add(Me.lblH2KWDActual, 1, 9)
		Me.tblStats.Controls.Add(Me.lblH2KWFRecommended, 2, 8)
		Me.tblStats.Controls.Add(Me.lblH2KWFActual, 1, 8)
		Me.tblStats.Controls.Add(Me.lblH1CCRecommended, 2, 2)
		Me.tblStats.Controls.Add(Me.lblH2CCActual, 1, 7)
		Me.tblStats.Controls.Add(Me.lblH1KWFRecommended, 2, 3)
		Me.tblStats.Controls.Add(Me.lblH1KWDRecommended, 2, 4)
		Me.tblStats.Controls.Add(Me.lblH2CCRecommended, 2, 7)
		Me.tblStats.Controls.Add(Me.lblH2KWPActual, 1, 10)
		Me.tblStats.Controls.Add(Me.lblH2KWPRecommended, 2, 10)
		Me.tblStats.Controls.Add(Me.Label11, 0, 1)
		Me.tblStats.Controls.Add(Me.Label10, 0, 6)
		Me.tblStats.Controls.Add(Me.Label12, 0, 11)
		Me.tblStats.Controls.Add(Me.LinkLabel9, 0, 13)
		Me.tblStats.Controls.Add(Me.lblH3KWDActual, 1, 13)
		Me.tblStats.Controls.Add(Me.lblH3KWDRecommended, 2, 13)
		Me.tblStats.Controls.Add(Me.LinkLabel8, 0, 12)
		Me.tblStats.Controls.Add(Me.lblH3KWFActual, 1, 12)
		Me.tblStats.Controls.Add(Me.lblH3KWFRecommended, 2, 12)
		Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
		Me.tblStats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
		Me.tblStats.Location = New System.Drawing.Point(8, 18)
		Me.tblStats.Margin = New System.Windows.Forms.Padding(0)
		Me.tblStats.Name = "tblStats"
		Me.tblStats.RowCount = 14
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
		Me.tblStats.Size = New System.Drawing.Size(273, 280)
		Me.tblStats.TabIndex = 111
		'
		'LinkLabel5
		'
		Me.LinkLabel5.AutoSize = True
		Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel5.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel5.Location = New System.Drawing.Point(0, 200)
		Me.LinkLabel5.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel5.Name = "LinkLabel5"
		Me.LinkLabel5.Size = New System.Drawing.Size(107, 13)
		Me.LinkLabel5.TabIndex = 115
		Me.LinkLabel5.TabStop = True
		Me.LinkLabel5.Tag = "keyword_prominence"
		Me.LinkLabel5.Text = "Keyword Prominence"
		'
		'LinkLabel4
		'
		Me.LinkLabel4.AutoSize = True
		Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel4.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel4.Location = New System.Drawing.Point(0, 180)
		Me.LinkLabel4.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel4.Name = "LinkLabel4"
		Me.LinkLabel4.Size = New System.Drawing.Size(88, 13)
		Me.LinkLabel4.TabIndex = 114
		Me.LinkLabel4.TabStop = True
		Me.LinkLabel4.Tag = "keyword_density"
		Me.LinkLabel4.Text = "Keyword Density"
		'
		'LinkLabel3
		'
		Me.LinkLabel3.AutoSize = True
		Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel3.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel3.Location = New System.Drawing.Point(0, 160)
		Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel3.Name = "LinkLabel3"
		Me.LinkLabel3.Size = New System.Drawing.Size(103, 13)
		Me.LinkLabel3.TabIndex = 113
		Me.LinkLabel3.TabStop = True
		Me.LinkLabel3.Tag = "keyword_frequency"
		Me.LinkLabel3.Text = "Keyword Frequency"
		'
		'LinkLabel2
		'
		Me.LinkLabel2.AutoSize = True
		Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel2.Location = New System.Drawing.Point(0, 140)
		Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(87, 13)
		Me.LinkLabel2.TabIndex = 112
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Tag = "character_count"
		Me.LinkLabel2.Text = "Character Count"
		'
		'linkKeyword_Prominence
		'
		Me.linkKeyword_Prominence.AutoSize = True
		Me.linkKeyword_Prominence.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.linkKeyword_Prominence.LinkColor = System.Drawing.SystemColors.ControlText
		Me.linkKeyword_Prominence.Location = New System.Drawing.Point(0, 100)
		Me.linkKeyword_Prominence.Margin = New System.Windows.Forms.Padding(0)
		Me.linkKeyword_Prominence.Name = "linkKeyword_Prominence"
		Me.linkKeyword_Prominence.Size = New System.Drawing.Size(107, 13)
		Me.linkKeyword_Prominence.TabIndex = 115
		Me.linkKeyword_Prominence.TabStop = True
		Me.linkKeyword_Prominence.Tag = "keyword_prominence"
		Me.linkKeyword_Prominence.Text = "Keyword Prominence"
		'
		'linkKeyword_Density
		'
		Me.linkKeyword_Density.AutoSize = True
		Me.linkKeyword_Density.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.linkKeyword_Density.LinkColor = System.Drawing.SystemColors.ControlText
		Me.linkKeyword_Density.Location = New System.Drawing.Point(0, 80)
		Me.linkKeyword_Density.Margin = New System.Windows.Forms.Padding(0)
		Me.linkKeyword_Density.Name = "linkKeyword_Density"
		Me.linkKeyword_Density.Size = New System.Drawing.Size(88, 13)
		Me.linkKeyword_Density.TabIndex = 114
		Me.linkKeyword_Density.TabStop = True
		Me.linkKeyword_Density.Tag = "keyword_density"
		Me.linkKeyword_Density.Text = "Keyword Density"
		'
		'linkKeyword_Frequency
		'
		Me.linkKeyword_Frequency.AutoSize = True
		Me.linkKeyword_Frequency.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.linkKeyword_Frequency.LinkColor = System.Drawing.SystemColors.ControlText
		Me.linkKeyword_Frequency.Location = New System.Drawing.Point(0, 60)
		Me.linkKeyword_Frequency.Margin = New System.Windows.Forms.Padding(0)
		Me.linkKeyword_Frequency.Name = "linkKeyword_Frequency"
		Me.linkKeyword_Frequency.Size = New System.Drawing.Size(103, 13)
		Me.linkKeyword_Frequency.TabIndex = 113
		Me.linkKeyword_Frequency.TabStop = True
		Me.linkKeyword_Frequency.Tag = "keyword_frequency"
		Me.linkKeyword_Frequency.Text = "Keyword Frequency"
		'
		'linkCharacter_Count
		'
		Me.linkCharacter_Count.AutoSize = True
		Me.linkCharacter_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.linkCharacter_Count.LinkColor = System.Drawing.SystemColors.ControlText
		Me.linkCharacter_Count.Location = New System.Drawing.Point(0, 40)
		Me.linkCharacter_Count.Margin = New System.Windows.Forms.Padding(0)
		Me.linkCharacter_Count.Name = "linkCharacter_Count"
		Me.linkCharacter_Count.Size = New System.Drawing.Size(87, 13)
		Me.linkCharacter_Count.TabIndex = 112
		Me.linkCharacter_Count.TabStop = True
		Me.linkCharacter_Count.Tag = "character_count"
		Me.linkCharacter_Count.Text = "Character Count"
		'
		'lblH1KWPRecommended
		'
		Me.lblH1KWPRecommended.AutoSize = True
		Me.lblH1KWPRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1KWPRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1KWPRecommended.Location = New System.Drawing.Point(246, 100)
		Me.lblH1KWPRecommended.Name = "lblH1KWPRecommended"
		Me.lblH1KWPRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH1KWPRecommended.TabIndex = 74
		Me.lblH1KWPRecommended.Text = "__"
		Me.lblH1KWPRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH1KWPActual
		'
		Me.lblH1KWPActual.AutoSize = True
		Me.lblH1KWPActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1KWPActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1KWPActual.Location = New System.Drawing.Point(156, 100)
		Me.lblH1KWPActual.Name = "lblH1KWPActual"
		Me.lblH1KWPActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH1KWPActual.TabIndex = 73
		Me.lblH1KWPActual.Text = "__"
		Me.lblH1KWPActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(138, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(37, 20)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "Actual"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(188, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(77, 20)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "Recommended"
		'
		'lblH1CCActual
		'
		Me.lblH1CCActual.AutoSize = True
		Me.lblH1CCActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1CCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1CCActual.Location = New System.Drawing.Point(156, 40)
		Me.lblH1CCActual.Name = "lblH1CCActual"
		Me.lblH1CCActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH1CCActual.TabIndex = 16
		Me.lblH1CCActual.Text = "__"
		Me.lblH1CCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH1KWFActual
		'
		Me.lblH1KWFActual.AutoSize = True
		Me.lblH1KWFActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1KWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1KWFActual.Location = New System.Drawing.Point(156, 60)
		Me.lblH1KWFActual.Name = "lblH1KWFActual"
		Me.lblH1KWFActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH1KWFActual.TabIndex = 17
		Me.lblH1KWFActual.Text = "__"
		Me.lblH1KWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2KWDRecommended
		'
		Me.lblH2KWDRecommended.AutoSize = True
		Me.lblH2KWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2KWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2KWDRecommended.Location = New System.Drawing.Point(246, 180)
		Me.lblH2KWDRecommended.Name = "lblH2KWDRecommended"
		Me.lblH2KWDRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH2KWDRecommended.TabIndex = 63
		Me.lblH2KWDRecommended.Text = "__"
		Me.lblH2KWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH1KWDActual
		'
		Me.lblH1KWDActual.AutoSize = True
		Me.lblH1KWDActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1KWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1KWDActual.Location = New System.Drawing.Point(156, 80)
		Me.lblH1KWDActual.Name = "lblH1KWDActual"
		Me.lblH1KWDActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH1KWDActual.TabIndex = 18
		Me.lblH1KWDActual.Text = "__"
		Me.lblH1KWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2KWDActual
		'
		Me.lblH2KWDActual.AutoSize = True
		Me.lblH2KWDActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2KWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2KWDActual.Location = New System.Drawing.Point(156, 180)
		Me.lblH2KWDActual.Name = "lblH2KWDActual"
		Me.lblH2KWDActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH2KWDActual.TabIndex = 59
		Me.lblH2KWDActual.Text = "__"
		Me.lblH2KWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2KWFRecommended
		'
		Me.lblH2KWFRecommended.AutoSize = True
		Me.lblH2KWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2KWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2KWFRecommended.Location = New System.Drawing.Point(246, 160)
		Me.lblH2KWFRecommended.Name = "lblH2KWFRecommended"
		Me.lblH2KWFRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH2KWFRecommended.TabIndex = 62
		Me.lblH2KWFRecommended.Text = "__"
		Me.lblH2KWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2KWFActual
		'
		Me.lblH2KWFActual.AutoSize = True
		Me.lblH2KWFActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2KWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2KWFActual.Location = New System.Drawing.Point(156, 160)
		Me.lblH2KWFActual.Name = "lblH2KWFActual"
		Me.lblH2KWFActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH2KWFActual.TabIndex = 58
		Me.lblH2KWFActual.Text = "__"
		Me.lblH2KWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH1CCRecommended
		'
		Me.lblH1CCRecommended.AutoSize = True
		Me.lblH1CCRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1CCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1CCRecommended.Location = New System.Drawing.Point(246, 40)
		Me.lblH1CCRecommended.Name = "lblH1CCRecommended"
		Me.lblH1CCRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH1CCRecommended.TabIndex = 20
		Me.lblH1CCRecommended.Text = "__"
		Me.lblH1CCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2CCActual
		'
		Me.lblH2CCActual.AutoSize = True
		Me.lblH2CCActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2CCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2CCActual.Location = New System.Drawing.Point(156, 140)
		Me.lblH2CCActual.Name = "lblH2CCActual"
		Me.lblH2CCActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH2CCActual.TabIndex = 57
		Me.lblH2CCActual.Text = "__"
		Me.lblH2CCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH1KWFRecommended
		'
		Me.lblH1KWFRecommended.AutoSize = True
		Me.lblH1KWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1KWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1KWFRecommended.Location = New System.Drawing.Point(246, 60)
		Me.lblH1KWFRecommended.Name = "lblH1KWFRecommended"
		Me.lblH1KWFRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH1KWFRecommended.TabIndex = 21
		Me.lblH1KWFRecommended.Text = "__"
		Me.lblH1KWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH1KWDRecommended
		'
		Me.lblH1KWDRecommended.AutoSize = True
		Me.lblH1KWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH1KWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH1KWDRecommended.Location = New System.Drawing.Point(246, 80)
		Me.lblH1KWDRecommended.Name = "lblH1KWDRecommended"
		Me.lblH1KWDRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH1KWDRecommended.TabIndex = 22
		Me.lblH1KWDRecommended.Text = "__"
		Me.lblH1KWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2CCRecommended
		'
		Me.lblH2CCRecommended.AutoSize = True
		Me.lblH2CCRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2CCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2CCRecommended.Location = New System.Drawing.Point(246, 140)
		Me.lblH2CCRecommended.Name = "lblH2CCRecommended"
		Me.lblH2CCRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH2CCRecommended.TabIndex = 61
		Me.lblH2CCRecommended.Text = "__"
		Me.lblH2CCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2KWPActual
		'
		Me.lblH2KWPActual.AutoSize = True
		Me.lblH2KWPActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2KWPActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2KWPActual.Location = New System.Drawing.Point(156, 200)
		Me.lblH2KWPActual.Name = "lblH2KWPActual"
		Me.lblH2KWPActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH2KWPActual.TabIndex = 77
		Me.lblH2KWPActual.Text = "__"
		Me.lblH2KWPActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH2KWPRecommended
		'
		Me.lblH2KWPRecommended.AutoSize = True
		Me.lblH2KWPRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH2KWPRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH2KWPRecommended.Location = New System.Drawing.Point(246, 200)
		Me.lblH2KWPRecommended.Name = "lblH2KWPRecommended"
		Me.lblH2KWPRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH2KWPRecommended.TabIndex = 78
		Me.lblH2KWPRecommended.Text = "__"
		Me.lblH2KWPRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
		Me.Label11.Location = New System.Drawing.Point(0, 20)
		Me.Label11.Margin = New System.Windows.Forms.Padding(0)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(77, 13)
		Me.Label11.TabIndex = 82
		Me.Label11.Text = "H1 Headings"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
		Me.Label10.Location = New System.Drawing.Point(0, 120)
		Me.Label10.Margin = New System.Windows.Forms.Padding(0)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(77, 13)
		Me.Label10.TabIndex = 81
		Me.Label10.Text = "H2 Headings"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
		Me.Label12.Location = New System.Drawing.Point(0, 220)
		Me.Label12.Margin = New System.Windows.Forms.Padding(0)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(77, 13)
		Me.Label12.TabIndex = 83
		Me.Label12.Text = "H3 Headings"
		'
		'LinkLabel9
		'
		Me.LinkLabel9.AutoSize = True
		Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel9.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel9.Location = New System.Drawing.Point(0, 260)
		Me.LinkLabel9.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel9.Name = "LinkLabel9"
		Me.LinkLabel9.Size = New System.Drawing.Size(88, 13)
		Me.LinkLabel9.TabIndex = 114
		Me.LinkLabel9.TabStop = True
		Me.LinkLabel9.Tag = "keyword_density"
		Me.LinkLabel9.Text = "Keyword Density"
		'
		'lblH3KWDActual
		'
		Me.lblH3KWDActual.AutoSize = True
		Me.lblH3KWDActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH3KWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH3KWDActual.Location = New System.Drawing.Point(156, 260)
		Me.lblH3KWDActual.Name = "lblH3KWDActual"
		Me.lblH3KWDActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH3KWDActual.TabIndex = 67
		Me.lblH3KWDActual.Text = "__"
		Me.lblH3KWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH3KWDRecommended
		'
		Me.lblH3KWDRecommended.AutoSize = True
		Me.lblH3KWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH3KWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH3KWDRecommended.Location = New System.Drawing.Point(246, 260)
		Me.lblH3KWDRecommended.Name = "lblH3KWDRecommended"
		Me.lblH3KWDRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH3KWDRecommended.TabIndex = 71
		Me.lblH3KWDRecommended.Text = "__"
		Me.lblH3KWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LinkLabel8
		'
		Me.LinkLabel8.AutoSize = True
		Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel8.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel8.Location = New System.Drawing.Point(0, 240)
		Me.LinkLabel8.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel8.Name = "LinkLabel8"
		Me.LinkLabel8.Size = New System.Drawing.Size(103, 13)
		Me.LinkLabel8.TabIndex = 113
		Me.LinkLabel8.TabStop = True
		Me.LinkLabel8.Tag = "keyword_frequency"
		Me.LinkLabel8.Text = "Keyword Frequency"
		'
		'lblH3KWFActual
		'
		Me.lblH3KWFActual.AutoSize = True
		Me.lblH3KWFActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH3KWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH3KWFActual.Location = New System.Drawing.Point(156, 240)
		Me.lblH3KWFActual.Name = "lblH3KWFActual"
		Me.lblH3KWFActual.Size = New System.Drawing.Size(19, 20)
		Me.lblH3KWFActual.TabIndex = 66
		Me.lblH3KWFActual.Text = "__"
		Me.lblH3KWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblH3KWFRecommended
		'
		Me.lblH3KWFRecommended.AutoSize = True
		Me.lblH3KWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblH3KWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblH3KWFRecommended.Location = New System.Drawing.Point(246, 240)
		Me.lblH3KWFRecommended.Name = "lblH3KWFRecommended"
		Me.lblH3KWFRecommended.Size = New System.Drawing.Size(19, 20)
		Me.lblH3KWFRecommended.TabIndex = 70
		Me.lblH3KWFRecommended.Text = "__"
		Me.lblH3KWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TaskPaneHeadings
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoSize = True
		Me.BackColor = System.Drawing.Color.Transparent
		Me.Controls.Add(Me.gboxAnalysis)
		Me.Name = "TaskPaneHeadings"
		Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
		Me.Size = New System.Drawing.Size(307, 368)
		Me.gboxAnalysis.ResumeLayout(False)
		Me.gboxAnalysis.PerformLayout()
		Me.tblStats.ResumeLayout(False)
		Me.tblStats.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
	Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
	Friend WithEvents linkKeyword_Prominence As System.Windows.Forms.LinkLabel
	Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
	Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
	Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
	Friend WithEvents lblH1KWPRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH1KWPActual As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents lblH1CCActual As System.Windows.Forms.Label
	Friend WithEvents lblH1KWFActual As System.Windows.Forms.Label
	Friend WithEvents lblH2KWDRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH1KWDActual As System.Windows.Forms.Label
	Friend WithEvents lblH2KWDActual As System.Windows.Forms.Label
	Friend WithEvents lblH2KWFRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH2KWFActual As System.Windows.Forms.Label
	Friend WithEvents lblH1CCRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH2CCActual As System.Windows.Forms.Label
	Friend WithEvents lblH1KWFRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH1KWDRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH2CCRecommended As System.Windows.Forms.Label
	Friend WithEvents lblH2KWPActual As System.Windows.Forms.Label
	Friend WithEvents lblH2KWPRecommended As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
	Friend WithEvents lblH3KWDActual As System.Windows.Forms.Label
	Friend WithEvents lblH3KWDRecommended As System.Windows.Forms.Label
	Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
	Friend WithEvents lblH3KWFActual As System.Windows.Forms.Label
	Friend WithEvents lblH3KWFRecommended As System.Windows.Forms.Label

End Class
