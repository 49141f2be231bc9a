<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneStylizedText
	Inherits TaskPaneBase

	'follow the whole creation of task pane
	' http://msdn.microsoft.com/en-us/library/ms228772.aspx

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
		Me.gboxAnalysis = New System.Windows.Forms.GroupBox
		Me.tblStats = New System.Windows.Forms.TableLayoutPanel
		Me.lblUnderlinedKWDRecommended = New System.Windows.Forms.Label
		Me.lblUnderlinedKWDActual = New System.Windows.Forms.Label
		Me.lblUnderlinedKWFRecommended = New System.Windows.Forms.Label
		Me.lblUnderlinedKWFActual = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblUnderlinedWCRecommended = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.lblUnderlinedWCActual = New System.Windows.Forms.Label
		Me.lblBoldKWDRecommended = New System.Windows.Forms.Label
		Me.lblBoldKWDActual = New System.Windows.Forms.Label
		Me.lblBoldKWFRecommended = New System.Windows.Forms.Label
		Me.lblBoldKWFActual = New System.Windows.Forms.Label
		Me.lblBoldWCRecommended = New System.Windows.Forms.Label
		Me.lblBoldWCActual = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.lblUnderlinedText = New System.Windows.Forms.Label
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
		Me.lblItalicizedText = New System.Windows.Forms.Label
		Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
		Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
		Me.lblItalicizedWCActual = New System.Windows.Forms.Label
		Me.lblItalicizedKWFActual = New System.Windows.Forms.Label
		Me.lblItalicizedKWDActual = New System.Windows.Forms.Label
		Me.lblItalicizedKWFRecommended = New System.Windows.Forms.Label
		Me.lblItalicizedKWDRecommended = New System.Windows.Forms.Label
		Me.lblItalicizedWCRecommended = New System.Windows.Forms.Label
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
		Me.gboxAnalysis.Margin = New System.Windows.Forms.Padding(0)
		Me.gboxAnalysis.Name = "gboxAnalysis"
		Me.gboxAnalysis.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
		Me.gboxAnalysis.Size = New System.Drawing.Size(287, 283)
		Me.gboxAnalysis.TabIndex = 110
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
		Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
		Me.tblStats.Controls.Add(Me.lblUnderlinedKWDRecommended, 2, 8)
		Me.tblStats.Controls.Add(Me.lblUnderlinedKWDActual, 1, 8)
		Me.tblStats.Controls.Add(Me.lblUnderlinedKWFRecommended, 2, 7)
		Me.tblStats.Controls.Add(Me.lblUnderlinedKWFActual, 1, 7)
		Me.tblStats.Controls.Add(Me.Label1, 1, 0)
		Me.tblStats.Controls.Add(Me.lblUnderlinedWCRecommended, 2, 6)
		Me.tblStats.Controls.Add(Me.Label3, 2, 0)
		Me.tblStats.Controls.Add(Me.lblUnderlinedWCActual, 1, 6)
		Me.tblStats.Controls.Add(Me.lblBoldKWDRecommended, 2, 4)
		Me.tblStats.Controls.Add(Me.lblBoldKWDActual, 1, 4)
		Me.tblStats.Controls.Add(Me.lblBoldKWFRecommended, 2, 3)
		Me.tblStats.Controls.Add(Me.lblBoldKWFActual, 1, 3)
		Me.tblStats.Controls.Add(Me.lblBoldWCRecommended, 2, 2)
		Me.tblStats.Controls.Add(Me.lblBoldWCActual, 1, 2)
		Me.tblStats.Controls.Add(Me.Label9, 0, 1)
		Me.tblStats.Controls.Add(Me.lblUnderlinedText, 0, 5)
		Me.tblStats.Controls.Add(Me.LinkLabel1, 0, 2)
		Me.tblStats.Controls.Add(Me.LinkLabel2, 0, 3)
		Me.tblStats.Controls.Add(Me.LinkLabel3, 0, 4)
		Me.tblStats.Controls.Add(Me.LinkLabel4, 0, 6)
		Me.tblStats.Controls.Add(Me.LinkLabel5, 0, 7)
		Me.tblStats.Controls.Add(Me.LinkLabel6, 0, 8)
		Me.tblStats.Controls.Add(Me.lblItalicizedText, 0, 9)
		Me.tblStats.Controls.Add(Me.LinkLabel7, 0, 10)
		Me.tblStats.Controls.Add(Me.LinkLabel8, 0, 11)
		Me.tblStats.Controls.Add(Me.LinkLabel9, 0, 12)
		Me.tblStats.Controls.Add(Me.lblItalicizedWCActual, 1, 10)
		Me.tblStats.Controls.Add(Me.lblItalicizedKWFActual, 1, 11)
		Me.tblStats.Controls.Add(Me.lblItalicizedKWDActual, 1, 12)
		Me.tblStats.Controls.Add(Me.lblItalicizedKWFRecommended, 2, 11)
		Me.tblStats.Controls.Add(Me.lblItalicizedKWDRecommended, 2, 12)
		Me.tblStats.Controls.Add(Me.lblItalicizedWCRecommended, 2, 10)
		Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
		Me.tblStats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
		Me.tblStats.Location = New System.Drawing.Point(8, 18)
		Me.tblStats.Name = "tblStats"
		Me.tblStats.RowCount = 13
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
		Me.tblStats.Size = New System.Drawing.Size(271, 260)
		Me.tblStats.TabIndex = 106
		'
		'lblUnderlinedKWDRecommended
		'
		Me.lblUnderlinedKWDRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblUnderlinedKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedKWDRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblUnderlinedKWDRecommended.Location = New System.Drawing.Point(181, 160)
		Me.lblUnderlinedKWDRecommended.Name = "lblUnderlinedKWDRecommended"
		Me.lblUnderlinedKWDRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblUnderlinedKWDRecommended.TabIndex = 71
		Me.lblUnderlinedKWDRecommended.Text = "__"
		Me.lblUnderlinedKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblUnderlinedKWDActual
		'
		Me.lblUnderlinedKWDActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblUnderlinedKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedKWDActual.Location = New System.Drawing.Point(117, 160)
		Me.lblUnderlinedKWDActual.Name = "lblUnderlinedKWDActual"
		Me.lblUnderlinedKWDActual.Size = New System.Drawing.Size(58, 20)
		Me.lblUnderlinedKWDActual.TabIndex = 67
		Me.lblUnderlinedKWDActual.Text = "__"
		Me.lblUnderlinedKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblUnderlinedKWFRecommended
		'
		Me.lblUnderlinedKWFRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblUnderlinedKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedKWFRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblUnderlinedKWFRecommended.Location = New System.Drawing.Point(181, 140)
		Me.lblUnderlinedKWFRecommended.Name = "lblUnderlinedKWFRecommended"
		Me.lblUnderlinedKWFRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblUnderlinedKWFRecommended.TabIndex = 70
		Me.lblUnderlinedKWFRecommended.Text = "__"
		Me.lblUnderlinedKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblUnderlinedKWFActual
		'
		Me.lblUnderlinedKWFActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblUnderlinedKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedKWFActual.Location = New System.Drawing.Point(117, 140)
		Me.lblUnderlinedKWFActual.Name = "lblUnderlinedKWFActual"
		Me.lblUnderlinedKWFActual.Size = New System.Drawing.Size(58, 20)
		Me.lblUnderlinedKWFActual.TabIndex = 66
		Me.lblUnderlinedKWFActual.Text = "__"
		Me.lblUnderlinedKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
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
		'lblUnderlinedWCRecommended
		'
		Me.lblUnderlinedWCRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblUnderlinedWCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedWCRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblUnderlinedWCRecommended.Location = New System.Drawing.Point(181, 120)
		Me.lblUnderlinedWCRecommended.Name = "lblUnderlinedWCRecommended"
		Me.lblUnderlinedWCRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblUnderlinedWCRecommended.TabIndex = 68
		Me.lblUnderlinedWCRecommended.Text = "__"
		Me.lblUnderlinedWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.AutoEllipsis = True
		Me.Label3.AutoSize = True
		Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(188, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(77, 20)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "Recommended"
		'
		'lblUnderlinedWCActual
		'
		Me.lblUnderlinedWCActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblUnderlinedWCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedWCActual.Location = New System.Drawing.Point(120, 120)
		Me.lblUnderlinedWCActual.Name = "lblUnderlinedWCActual"
		Me.lblUnderlinedWCActual.Size = New System.Drawing.Size(55, 20)
		Me.lblUnderlinedWCActual.TabIndex = 64
		Me.lblUnderlinedWCActual.Text = "__"
		Me.lblUnderlinedWCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBoldKWDRecommended
		'
		Me.lblBoldKWDRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblBoldKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoldKWDRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblBoldKWDRecommended.Location = New System.Drawing.Point(181, 80)
		Me.lblBoldKWDRecommended.Name = "lblBoldKWDRecommended"
		Me.lblBoldKWDRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblBoldKWDRecommended.TabIndex = 63
		Me.lblBoldKWDRecommended.Text = "__"
		Me.lblBoldKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBoldKWDActual
		'
		Me.lblBoldKWDActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblBoldKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoldKWDActual.Location = New System.Drawing.Point(120, 80)
		Me.lblBoldKWDActual.Name = "lblBoldKWDActual"
		Me.lblBoldKWDActual.Size = New System.Drawing.Size(55, 20)
		Me.lblBoldKWDActual.TabIndex = 59
		Me.lblBoldKWDActual.Text = "__"
		Me.lblBoldKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBoldKWFRecommended
		'
		Me.lblBoldKWFRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblBoldKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoldKWFRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblBoldKWFRecommended.Location = New System.Drawing.Point(181, 60)
		Me.lblBoldKWFRecommended.Name = "lblBoldKWFRecommended"
		Me.lblBoldKWFRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblBoldKWFRecommended.TabIndex = 62
		Me.lblBoldKWFRecommended.Text = "__"
		Me.lblBoldKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBoldKWFActual
		'
		Me.lblBoldKWFActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblBoldKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoldKWFActual.Location = New System.Drawing.Point(120, 60)
		Me.lblBoldKWFActual.Name = "lblBoldKWFActual"
		Me.lblBoldKWFActual.Size = New System.Drawing.Size(55, 20)
		Me.lblBoldKWFActual.TabIndex = 58
		Me.lblBoldKWFActual.Text = "__"
		Me.lblBoldKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBoldWCRecommended
		'
		Me.lblBoldWCRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblBoldWCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoldWCRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblBoldWCRecommended.Location = New System.Drawing.Point(181, 40)
		Me.lblBoldWCRecommended.Name = "lblBoldWCRecommended"
		Me.lblBoldWCRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblBoldWCRecommended.TabIndex = 60
		Me.lblBoldWCRecommended.Text = "__"
		Me.lblBoldWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblBoldWCActual
		'
		Me.lblBoldWCActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblBoldWCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoldWCActual.Location = New System.Drawing.Point(120, 40)
		Me.lblBoldWCActual.Name = "lblBoldWCActual"
		Me.lblBoldWCActual.Size = New System.Drawing.Size(55, 20)
		Me.lblBoldWCActual.TabIndex = 56
		Me.lblBoldWCActual.Text = "__"
		Me.lblBoldWCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
		Me.Label9.Location = New System.Drawing.Point(0, 20)
		Me.Label9.Margin = New System.Windows.Forms.Padding(0)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(60, 13)
		Me.Label9.TabIndex = 76
		Me.Label9.Text = "Bold Text"
		'
		'lblUnderlinedText
		'
		Me.lblUnderlinedText.AutoSize = True
		Me.lblUnderlinedText.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnderlinedText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
		Me.lblUnderlinedText.Location = New System.Drawing.Point(0, 100)
		Me.lblUnderlinedText.Margin = New System.Windows.Forms.Padding(0)
		Me.lblUnderlinedText.Name = "lblUnderlinedText"
		Me.lblUnderlinedText.Size = New System.Drawing.Size(97, 13)
		Me.lblUnderlinedText.TabIndex = 77
		Me.lblUnderlinedText.Text = "Underlined Text"
		'
		'LinkLabel1
		'
		Me.LinkLabel1.AutoSize = True
		Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel1.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel1.Location = New System.Drawing.Point(0, 40)
		Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(65, 13)
		Me.LinkLabel1.TabIndex = 83
		Me.LinkLabel1.TabStop = True
		Me.LinkLabel1.Tag = "word_count"
		Me.LinkLabel1.Text = "Word Count"
		'
		'LinkLabel2
		'
		Me.LinkLabel2.AutoSize = True
		Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel2.Location = New System.Drawing.Point(0, 60)
		Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(103, 13)
		Me.LinkLabel2.TabIndex = 84
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Tag = "keyword_frequency"
		Me.LinkLabel2.Text = "Keyword Frequency"
		'
		'LinkLabel3
		'
		Me.LinkLabel3.AutoSize = True
		Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel3.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel3.Location = New System.Drawing.Point(0, 80)
		Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel3.Name = "LinkLabel3"
		Me.LinkLabel3.Size = New System.Drawing.Size(88, 13)
		Me.LinkLabel3.TabIndex = 85
		Me.LinkLabel3.TabStop = True
		Me.LinkLabel3.Tag = "keyword_density"
		Me.LinkLabel3.Text = "Keyword Density"
		'
		'LinkLabel4
		'
		Me.LinkLabel4.AutoSize = True
		Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel4.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel4.Location = New System.Drawing.Point(0, 120)
		Me.LinkLabel4.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel4.Name = "LinkLabel4"
		Me.LinkLabel4.Size = New System.Drawing.Size(65, 13)
		Me.LinkLabel4.TabIndex = 86
		Me.LinkLabel4.TabStop = True
		Me.LinkLabel4.Tag = "word_count"
		Me.LinkLabel4.Text = "Word Count"
		'
		'LinkLabel5
		'
		Me.LinkLabel5.AutoSize = True
		Me.LinkLabel5.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel5.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel5.Location = New System.Drawing.Point(0, 140)
		Me.LinkLabel5.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel5.Name = "LinkLabel5"
		Me.LinkLabel5.Size = New System.Drawing.Size(103, 13)
		Me.LinkLabel5.TabIndex = 87
		Me.LinkLabel5.TabStop = True
		Me.LinkLabel5.Tag = "keyword_frequency"
		Me.LinkLabel5.Text = "Keyword Frequency"
		'
		'LinkLabel6
		'
		Me.LinkLabel6.AutoSize = True
		Me.LinkLabel6.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel6.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel6.Location = New System.Drawing.Point(0, 160)
		Me.LinkLabel6.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel6.Name = "LinkLabel6"
		Me.LinkLabel6.Size = New System.Drawing.Size(88, 13)
		Me.LinkLabel6.TabIndex = 88
		Me.LinkLabel6.TabStop = True
		Me.LinkLabel6.Tag = "keyword_density"
		Me.LinkLabel6.Text = "Keyword Density"
		'
		'lblItalicizedText
		'
		Me.lblItalicizedText.AutoSize = True
		Me.lblItalicizedText.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
		Me.lblItalicizedText.Location = New System.Drawing.Point(0, 180)
		Me.lblItalicizedText.Margin = New System.Windows.Forms.Padding(0)
		Me.lblItalicizedText.Name = "lblItalicizedText"
		Me.lblItalicizedText.Size = New System.Drawing.Size(88, 13)
		Me.lblItalicizedText.TabIndex = 89
		Me.lblItalicizedText.Text = "Italicized Text"
		'
		'LinkLabel7
		'
		Me.LinkLabel7.AutoSize = True
		Me.LinkLabel7.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel7.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel7.Location = New System.Drawing.Point(0, 200)
		Me.LinkLabel7.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel7.Name = "LinkLabel7"
		Me.LinkLabel7.Size = New System.Drawing.Size(65, 13)
		Me.LinkLabel7.TabIndex = 90
		Me.LinkLabel7.TabStop = True
		Me.LinkLabel7.Tag = "word_count"
		Me.LinkLabel7.Text = "Word Count"
		'
		'LinkLabel8
		'
		Me.LinkLabel8.AutoSize = True
		Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel8.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel8.Location = New System.Drawing.Point(0, 220)
		Me.LinkLabel8.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel8.Name = "LinkLabel8"
		Me.LinkLabel8.Size = New System.Drawing.Size(103, 13)
		Me.LinkLabel8.TabIndex = 91
		Me.LinkLabel8.TabStop = True
		Me.LinkLabel8.Tag = "keyword_frequency"
		Me.LinkLabel8.Text = "Keyword Frequency"
		'
		'LinkLabel9
		'
		Me.LinkLabel9.AutoSize = True
		Me.LinkLabel9.Cursor = System.Windows.Forms.Cursors.Default
		Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel9.LinkColor = System.Drawing.SystemColors.ControlText
		Me.LinkLabel9.Location = New System.Drawing.Point(0, 240)
		Me.LinkLabel9.Margin = New System.Windows.Forms.Padding(0)
		Me.LinkLabel9.Name = "LinkLabel9"
		Me.LinkLabel9.Size = New System.Drawing.Size(88, 13)
		Me.LinkLabel9.TabIndex = 92
		Me.LinkLabel9.TabStop = True
		Me.LinkLabel9.Tag = "keyword_density"
		Me.LinkLabel9.Text = "Keyword Density"
		'
		'lblItalicizedWCActual
		'
		Me.lblItalicizedWCActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblItalicizedWCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedWCActual.Location = New System.Drawing.Point(120, 200)
		Me.lblItalicizedWCActual.Name = "lblItalicizedWCActual"
		Me.lblItalicizedWCActual.Size = New System.Drawing.Size(55, 20)
		Me.lblItalicizedWCActual.TabIndex = 93
		Me.lblItalicizedWCActual.Text = "__"
		Me.lblItalicizedWCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblItalicizedKWFActual
		'
		Me.lblItalicizedKWFActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblItalicizedKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedKWFActual.Location = New System.Drawing.Point(117, 220)
		Me.lblItalicizedKWFActual.Name = "lblItalicizedKWFActual"
		Me.lblItalicizedKWFActual.Size = New System.Drawing.Size(58, 20)
		Me.lblItalicizedKWFActual.TabIndex = 94
		Me.lblItalicizedKWFActual.Text = "__"
		Me.lblItalicizedKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblItalicizedKWDActual
		'
		Me.lblItalicizedKWDActual.Dock = System.Windows.Forms.DockStyle.Right
		Me.lblItalicizedKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedKWDActual.Location = New System.Drawing.Point(117, 240)
		Me.lblItalicizedKWDActual.Name = "lblItalicizedKWDActual"
		Me.lblItalicizedKWDActual.Size = New System.Drawing.Size(58, 20)
		Me.lblItalicizedKWDActual.TabIndex = 95
		Me.lblItalicizedKWDActual.Text = "__"
		Me.lblItalicizedKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblItalicizedKWFRecommended
		'
		Me.lblItalicizedKWFRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblItalicizedKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedKWFRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblItalicizedKWFRecommended.Location = New System.Drawing.Point(181, 220)
		Me.lblItalicizedKWFRecommended.Name = "lblItalicizedKWFRecommended"
		Me.lblItalicizedKWFRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblItalicizedKWFRecommended.TabIndex = 97
		Me.lblItalicizedKWFRecommended.Text = "__"
		Me.lblItalicizedKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblItalicizedKWDRecommended
		'
		Me.lblItalicizedKWDRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblItalicizedKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedKWDRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblItalicizedKWDRecommended.Location = New System.Drawing.Point(181, 240)
		Me.lblItalicizedKWDRecommended.Name = "lblItalicizedKWDRecommended"
		Me.lblItalicizedKWDRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblItalicizedKWDRecommended.TabIndex = 98
		Me.lblItalicizedKWDRecommended.Text = "__"
		Me.lblItalicizedKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblItalicizedWCRecommended
		'
		Me.lblItalicizedWCRecommended.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblItalicizedWCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblItalicizedWCRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblItalicizedWCRecommended.Location = New System.Drawing.Point(181, 200)
		Me.lblItalicizedWCRecommended.Name = "lblItalicizedWCRecommended"
		Me.lblItalicizedWCRecommended.Size = New System.Drawing.Size(84, 20)
		Me.lblItalicizedWCRecommended.TabIndex = 96
		Me.lblItalicizedWCRecommended.Text = "__"
		Me.lblItalicizedWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TaskPaneStylizedText
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoSize = True
		Me.Controls.Add(Me.gboxAnalysis)
		Me.Name = "TaskPaneStylizedText"
		Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
		Me.Size = New System.Drawing.Size(305, 361)
		Me.gboxAnalysis.ResumeLayout(False)
		Me.gboxAnalysis.PerformLayout()
		Me.tblStats.ResumeLayout(False)
		Me.tblStats.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
	Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents lblUnderlinedKWDRecommended As System.Windows.Forms.Label
	Friend WithEvents lblUnderlinedKWDActual As System.Windows.Forms.Label
	Friend WithEvents lblUnderlinedKWFRecommended As System.Windows.Forms.Label
	Friend WithEvents lblUnderlinedKWFActual As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblUnderlinedWCRecommended As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents lblUnderlinedWCActual As System.Windows.Forms.Label
	Friend WithEvents lblBoldKWDRecommended As System.Windows.Forms.Label
	Friend WithEvents lblBoldKWDActual As System.Windows.Forms.Label
	Friend WithEvents lblBoldKWFRecommended As System.Windows.Forms.Label
	Friend WithEvents lblBoldKWFActual As System.Windows.Forms.Label
	Friend WithEvents lblBoldWCRecommended As System.Windows.Forms.Label
	Friend WithEvents lblBoldWCActual As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents lblUnderlinedText As System.Windows.Forms.Label
	Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
	Friend WithEvents lblItalicizedText As System.Windows.Forms.Label
	Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
	Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
	Friend WithEvents lblItalicizedWCActual As System.Windows.Forms.Label
	Friend WithEvents lblItalicizedKWFActual As System.Windows.Forms.Label
	Friend WithEvents lblItalicizedKWDActual As System.Windows.Forms.Label
	Friend WithEvents lblItalicizedWCRecommended As System.Windows.Forms.Label
	Friend WithEvents lblItalicizedKWFRecommended As System.Windows.Forms.Label
	Friend WithEvents lblItalicizedKWDRecommended As System.Windows.Forms.Label

End Class
