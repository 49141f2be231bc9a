<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneBody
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaskPaneBody))
        Me.gboxAnalysis = New System.Windows.Forms.GroupBox
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel
        Me.lblKWPRecommended = New System.Windows.Forms.Label
        Me.lblKWPActual = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblCCActual = New System.Windows.Forms.Label
        Me.lblKWFActual = New System.Windows.Forms.Label
        Me.lblKWDActual = New System.Windows.Forms.Label
        Me.lblWCActual = New System.Windows.Forms.Label
        Me.lblWCRecommended = New System.Windows.Forms.Label
        Me.lblCCRecommended = New System.Windows.Forms.Label
        Me.lblKWFRecommended = New System.Windows.Forms.Label
        Me.lblKWDRecommended = New System.Windows.Forms.Label
        Me.linkWord_Count = New System.Windows.Forms.LinkLabel
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Prominence = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_In_Beginning = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_In_End = New System.Windows.Forms.LinkLabel
        Me.lblKeywordInBeginningActual = New System.Windows.Forms.Label
        Me.lblKeywordInBeginningRecommended = New System.Windows.Forms.Label
        Me.lblKeywordInEndActual = New System.Windows.Forms.Label
        Me.lblKeywordInEndRecommended = New System.Windows.Forms.Label
        Me.lblSpacer = New System.Windows.Forms.Label
        Me.gboxContents = New System.Windows.Forms.GroupBox
        Me.pnlSpacer = New System.Windows.Forms.Panel
        Me.pnlHasMetaDesc = New System.Windows.Forms.Panel
        Me.lnkViewBody = New System.Windows.Forms.LinkLabel
        Me.rtxtPageBody = New System.Windows.Forms.RichTextBox
        Me.pnlNoMetaDesc = New System.Windows.Forms.Panel
        Me.lblMetaDescRecommended = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblNoMetaDesc = New System.Windows.Forms.Label
        Me.picWarning = New System.Windows.Forms.PictureBox
        Me.gboxAnalysis.SuspendLayout()
        Me.tblStats.SuspendLayout()
        Me.gboxContents.SuspendLayout()
        Me.pnlSpacer.SuspendLayout()
        Me.pnlHasMetaDesc.SuspendLayout()
        Me.pnlNoMetaDesc.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.gboxAnalysis.Size = New System.Drawing.Size(287, 183)
        Me.gboxAnalysis.TabIndex = 108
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
        Me.tblStats.Controls.Add(Me.lblKWPRecommended, 2, 5)
        Me.tblStats.Controls.Add(Me.lblKWPActual, 1, 5)
        Me.tblStats.Controls.Add(Me.Label1, 1, 0)
        Me.tblStats.Controls.Add(Me.Label3, 2, 0)
        Me.tblStats.Controls.Add(Me.lblCCActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblKWFActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblKWDActual, 1, 4)
        Me.tblStats.Controls.Add(Me.lblWCActual, 1, 1)
        Me.tblStats.Controls.Add(Me.lblWCRecommended, 2, 1)
        Me.tblStats.Controls.Add(Me.lblCCRecommended, 2, 2)
        Me.tblStats.Controls.Add(Me.lblKWFRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.lblKWDRecommended, 2, 4)
        Me.tblStats.Controls.Add(Me.linkWord_Count, 0, 1)
        Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 2)
        Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
        Me.tblStats.Controls.Add(Me.linkKeyword_Density, 0, 4)
        Me.tblStats.Controls.Add(Me.linkKeyword_Prominence, 0, 5)
        Me.tblStats.Controls.Add(Me.linkKeyword_In_Beginning, 0, 6)
        Me.tblStats.Controls.Add(Me.linkKeyword_In_End, 0, 7)
        Me.tblStats.Controls.Add(Me.lblKeywordInBeginningActual, 1, 6)
        Me.tblStats.Controls.Add(Me.lblKeywordInBeginningRecommended, 2, 6)
        Me.tblStats.Controls.Add(Me.lblKeywordInEndActual, 1, 7)
        Me.tblStats.Controls.Add(Me.lblKeywordInEndRecommended, 2, 7)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 18)
        Me.tblStats.Name = "tblStats"
        Me.tblStats.RowCount = 8
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblStats.Size = New System.Drawing.Size(271, 160)
        Me.tblStats.TabIndex = 106
        '
        'lblKWPRecommended
        '
        Me.lblKWPRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKWPRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWPRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKWPRecommended.Location = New System.Drawing.Point(181, 100)
        Me.lblKWPRecommended.Name = "lblKWPRecommended"
        Me.lblKWPRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblKWPRecommended.TabIndex = 74
        Me.lblKWPRecommended.Text = "__"
        Me.lblKWPRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWPActual
        '
        Me.lblKWPActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWPActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWPActual.Location = New System.Drawing.Point(122, 100)
        Me.lblKWPActual.Name = "lblKWPActual"
        Me.lblKWPActual.Size = New System.Drawing.Size(53, 20)
        Me.lblKWPActual.TabIndex = 73
        Me.lblKWPActual.Text = "__"
        Me.lblKWPActual.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'lblCCActual
        '
        Me.lblCCActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCActual.Location = New System.Drawing.Point(125, 40)
        Me.lblCCActual.Name = "lblCCActual"
        Me.lblCCActual.Size = New System.Drawing.Size(50, 20)
        Me.lblCCActual.TabIndex = 16
        Me.lblCCActual.Text = "__"
        Me.lblCCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFActual
        '
        Me.lblKWFActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFActual.Location = New System.Drawing.Point(123, 60)
        Me.lblKWFActual.Name = "lblKWFActual"
        Me.lblKWFActual.Size = New System.Drawing.Size(52, 20)
        Me.lblKWFActual.TabIndex = 17
        Me.lblKWFActual.Text = "__"
        Me.lblKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWDActual
        '
        Me.lblKWDActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDActual.Location = New System.Drawing.Point(125, 80)
        Me.lblKWDActual.Name = "lblKWDActual"
        Me.lblKWDActual.Size = New System.Drawing.Size(50, 20)
        Me.lblKWDActual.TabIndex = 18
        Me.lblKWDActual.Text = "__"
        Me.lblKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWCActual
        '
        Me.lblWCActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblWCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCActual.Location = New System.Drawing.Point(117, 20)
        Me.lblWCActual.Name = "lblWCActual"
        Me.lblWCActual.Size = New System.Drawing.Size(58, 20)
        Me.lblWCActual.TabIndex = 15
        Me.lblWCActual.Text = "__"
        Me.lblWCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWCRecommended
        '
        Me.lblWCRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWCRecommended.Location = New System.Drawing.Point(181, 20)
        Me.lblWCRecommended.Name = "lblWCRecommended"
        Me.lblWCRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblWCRecommended.TabIndex = 19
        Me.lblWCRecommended.Text = "__"
        Me.lblWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCCRecommended
        '
        Me.lblCCRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCRecommended.Location = New System.Drawing.Point(181, 40)
        Me.lblCCRecommended.Name = "lblCCRecommended"
        Me.lblCCRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblCCRecommended.TabIndex = 20
        Me.lblCCRecommended.Text = "__"
        Me.lblCCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFRecommended
        '
        Me.lblKWFRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKWFRecommended.Location = New System.Drawing.Point(181, 60)
        Me.lblKWFRecommended.Name = "lblKWFRecommended"
        Me.lblKWFRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblKWFRecommended.TabIndex = 21
        Me.lblKWFRecommended.Text = "__"
        Me.lblKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWDRecommended
        '
        Me.lblKWDRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKWDRecommended.Location = New System.Drawing.Point(181, 80)
        Me.lblKWDRecommended.Name = "lblKWDRecommended"
        Me.lblKWDRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblKWDRecommended.TabIndex = 22
        Me.lblKWDRecommended.Text = "__"
        Me.lblKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'linkWord_Count
        '
        Me.linkWord_Count.AutoSize = True
        Me.linkWord_Count.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkWord_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkWord_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkWord_Count.Location = New System.Drawing.Point(0, 20)
        Me.linkWord_Count.Margin = New System.Windows.Forms.Padding(0)
        Me.linkWord_Count.Name = "linkWord_Count"
        Me.linkWord_Count.Size = New System.Drawing.Size(65, 13)
        Me.linkWord_Count.TabIndex = 78
        Me.linkWord_Count.TabStop = True
        Me.linkWord_Count.Tag = "word_count"
        Me.linkWord_Count.Text = "Word Count"
        '
        'linkCharacter_Count
        '
        Me.linkCharacter_Count.AutoSize = True
        Me.linkCharacter_Count.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkCharacter_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkCharacter_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkCharacter_Count.Location = New System.Drawing.Point(0, 40)
        Me.linkCharacter_Count.Margin = New System.Windows.Forms.Padding(0)
        Me.linkCharacter_Count.Name = "linkCharacter_Count"
        Me.linkCharacter_Count.Size = New System.Drawing.Size(87, 13)
        Me.linkCharacter_Count.TabIndex = 79
        Me.linkCharacter_Count.TabStop = True
        Me.linkCharacter_Count.Tag = "character_count"
        Me.linkCharacter_Count.Text = "Character Count"
        '
        'linkKeyword_Frequency
        '
        Me.linkKeyword_Frequency.AutoSize = True
        Me.linkKeyword_Frequency.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkKeyword_Frequency.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Frequency.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Frequency.Location = New System.Drawing.Point(0, 60)
        Me.linkKeyword_Frequency.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_Frequency.Name = "linkKeyword_Frequency"
        Me.linkKeyword_Frequency.Size = New System.Drawing.Size(103, 13)
        Me.linkKeyword_Frequency.TabIndex = 80
        Me.linkKeyword_Frequency.TabStop = True
        Me.linkKeyword_Frequency.Tag = "keyword_frequency"
        Me.linkKeyword_Frequency.Text = "Keyword Frequency"
        '
        'linkKeyword_Density
        '
        Me.linkKeyword_Density.AutoSize = True
        Me.linkKeyword_Density.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkKeyword_Density.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Density.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Density.Location = New System.Drawing.Point(0, 80)
        Me.linkKeyword_Density.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_Density.Name = "linkKeyword_Density"
        Me.linkKeyword_Density.Size = New System.Drawing.Size(88, 13)
        Me.linkKeyword_Density.TabIndex = 81
        Me.linkKeyword_Density.TabStop = True
        Me.linkKeyword_Density.Tag = "keyword_density"
        Me.linkKeyword_Density.Text = "Keyword Density"
        '
        'linkKeyword_Prominence
        '
        Me.linkKeyword_Prominence.AutoSize = True
        Me.linkKeyword_Prominence.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkKeyword_Prominence.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Prominence.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Prominence.Location = New System.Drawing.Point(0, 100)
        Me.linkKeyword_Prominence.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_Prominence.Name = "linkKeyword_Prominence"
        Me.linkKeyword_Prominence.Size = New System.Drawing.Size(107, 13)
        Me.linkKeyword_Prominence.TabIndex = 82
        Me.linkKeyword_Prominence.TabStop = True
        Me.linkKeyword_Prominence.Tag = "keyword_prominence"
        Me.linkKeyword_Prominence.Text = "Keyword Prominence"
        '
        'linkKeyword_In_Beginning
        '
        Me.linkKeyword_In_Beginning.AutoSize = True
        Me.linkKeyword_In_Beginning.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkKeyword_In_Beginning.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_In_Beginning.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_In_Beginning.Location = New System.Drawing.Point(0, 120)
        Me.linkKeyword_In_Beginning.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_In_Beginning.Name = "linkKeyword_In_Beginning"
        Me.linkKeyword_In_Beginning.Size = New System.Drawing.Size(109, 13)
        Me.linkKeyword_In_Beginning.TabIndex = 83
        Me.linkKeyword_In_Beginning.TabStop = True
        Me.linkKeyword_In_Beginning.Tag = "keyword_in_beginning"
        Me.linkKeyword_In_Beginning.Text = "Keyword in Beginning"
        '
        'linkKeyword_In_End
        '
        Me.linkKeyword_In_End.AutoSize = True
        Me.linkKeyword_In_End.Cursor = System.Windows.Forms.Cursors.Default
        Me.linkKeyword_In_End.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_In_End.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_In_End.Location = New System.Drawing.Point(0, 140)
        Me.linkKeyword_In_End.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_In_End.Name = "linkKeyword_In_End"
        Me.linkKeyword_In_End.Size = New System.Drawing.Size(81, 13)
        Me.linkKeyword_In_End.TabIndex = 84
        Me.linkKeyword_In_End.TabStop = True
        Me.linkKeyword_In_End.Tag = "keyword_in_end"
        Me.linkKeyword_In_End.Text = "Keyword in End"
        '
        'lblKeywordInBeginningActual
        '
        Me.lblKeywordInBeginningActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKeywordInBeginningActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordInBeginningActual.Location = New System.Drawing.Point(117, 120)
        Me.lblKeywordInBeginningActual.Name = "lblKeywordInBeginningActual"
        Me.lblKeywordInBeginningActual.Size = New System.Drawing.Size(58, 20)
        Me.lblKeywordInBeginningActual.TabIndex = 85
        Me.lblKeywordInBeginningActual.Text = "__"
        Me.lblKeywordInBeginningActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKeywordInBeginningRecommended
        '
        Me.lblKeywordInBeginningRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKeywordInBeginningRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordInBeginningRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeywordInBeginningRecommended.Location = New System.Drawing.Point(181, 120)
        Me.lblKeywordInBeginningRecommended.Name = "lblKeywordInBeginningRecommended"
        Me.lblKeywordInBeginningRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblKeywordInBeginningRecommended.TabIndex = 86
        Me.lblKeywordInBeginningRecommended.Text = "__"
        Me.lblKeywordInBeginningRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKeywordInEndActual
        '
        Me.lblKeywordInEndActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKeywordInEndActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordInEndActual.Location = New System.Drawing.Point(117, 140)
        Me.lblKeywordInEndActual.Name = "lblKeywordInEndActual"
        Me.lblKeywordInEndActual.Size = New System.Drawing.Size(58, 20)
        Me.lblKeywordInEndActual.TabIndex = 87
        Me.lblKeywordInEndActual.Text = "__"
        Me.lblKeywordInEndActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKeywordInEndRecommended
        '
        Me.lblKeywordInEndRecommended.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKeywordInEndRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordInEndRecommended.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKeywordInEndRecommended.Location = New System.Drawing.Point(181, 140)
        Me.lblKeywordInEndRecommended.Name = "lblKeywordInEndRecommended"
        Me.lblKeywordInEndRecommended.Size = New System.Drawing.Size(84, 20)
        Me.lblKeywordInEndRecommended.TabIndex = 88
        Me.lblKeywordInEndRecommended.Text = "__"
        Me.lblKeywordInEndRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSpacer
        '
        Me.lblSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSpacer.Location = New System.Drawing.Point(9, 191)
        Me.lblSpacer.Name = "lblSpacer"
        Me.lblSpacer.Size = New System.Drawing.Size(287, 8)
        Me.lblSpacer.TabIndex = 139
        '
        'gboxContents
        '
        Me.gboxContents.AutoSize = True
        Me.gboxContents.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxContents.BackColor = System.Drawing.Color.Transparent
        Me.gboxContents.Controls.Add(Me.pnlSpacer)
        Me.gboxContents.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxContents.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxContents.ForeColor = System.Drawing.Color.Black
        Me.gboxContents.Location = New System.Drawing.Point(9, 199)
        Me.gboxContents.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Name = "gboxContents"
        Me.gboxContents.Padding = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Size = New System.Drawing.Size(287, 195)
        Me.gboxContents.TabIndex = 140
        Me.gboxContents.TabStop = False
        Me.gboxContents.Text = " Search Engine View "
        '
        'pnlSpacer
        '
        Me.pnlSpacer.AutoSize = True
        Me.pnlSpacer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlSpacer.BackColor = System.Drawing.Color.Transparent
        Me.pnlSpacer.Controls.Add(Me.pnlHasMetaDesc)
        Me.pnlSpacer.Controls.Add(Me.pnlNoMetaDesc)
        Me.pnlSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSpacer.Location = New System.Drawing.Point(0, 14)
        Me.pnlSpacer.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSpacer.Name = "pnlSpacer"
        Me.pnlSpacer.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.pnlSpacer.Size = New System.Drawing.Size(287, 181)
        Me.pnlSpacer.TabIndex = 136
        '
        'pnlHasMetaDesc
        '
        Me.pnlHasMetaDesc.AutoSize = True
        Me.pnlHasMetaDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlHasMetaDesc.Controls.Add(Me.lnkViewBody)
        Me.pnlHasMetaDesc.Controls.Add(Me.rtxtPageBody)
        Me.pnlHasMetaDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHasMetaDesc.Location = New System.Drawing.Point(8, 95)
        Me.pnlHasMetaDesc.Name = "pnlHasMetaDesc"
        Me.pnlHasMetaDesc.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.pnlHasMetaDesc.Size = New System.Drawing.Size(271, 81)
        Me.pnlHasMetaDesc.TabIndex = 145
        '
        'lnkViewBody
        '
        Me.lnkViewBody.BackColor = System.Drawing.Color.Transparent
        Me.lnkViewBody.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkViewBody.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkViewBody.Location = New System.Drawing.Point(2, 64)
        Me.lnkViewBody.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkViewBody.Name = "lnkViewBody"
        Me.lnkViewBody.Size = New System.Drawing.Size(269, 17)
        Me.lnkViewBody.TabIndex = 138
        Me.lnkViewBody.TabStop = True
        Me.lnkViewBody.Text = "View Complete Contents"
        Me.lnkViewBody.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtxtPageBody
        '
        Me.rtxtPageBody.BackColor = System.Drawing.Color.White
        Me.rtxtPageBody.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtPageBody.DetectUrls = False
        Me.rtxtPageBody.Dock = System.Windows.Forms.DockStyle.Top
        Me.rtxtPageBody.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtPageBody.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rtxtPageBody.Location = New System.Drawing.Point(2, 0)
        Me.rtxtPageBody.Margin = New System.Windows.Forms.Padding(0)
        Me.rtxtPageBody.MaxLength = 1000
        Me.rtxtPageBody.Name = "rtxtPageBody"
        Me.rtxtPageBody.ReadOnly = True
        Me.rtxtPageBody.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtPageBody.Size = New System.Drawing.Size(269, 64)
        Me.rtxtPageBody.TabIndex = 120
        Me.rtxtPageBody.Text = ""
        '
        'pnlNoMetaDesc
        '
        Me.pnlNoMetaDesc.AutoSize = True
        Me.pnlNoMetaDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlNoMetaDesc.BackColor = System.Drawing.Color.Transparent
        Me.pnlNoMetaDesc.Controls.Add(Me.lblMetaDescRecommended)
        Me.pnlNoMetaDesc.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlNoMetaDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNoMetaDesc.Location = New System.Drawing.Point(8, 5)
        Me.pnlNoMetaDesc.Name = "pnlNoMetaDesc"
        Me.pnlNoMetaDesc.Size = New System.Drawing.Size(271, 90)
        Me.pnlNoMetaDesc.TabIndex = 138
        Me.pnlNoMetaDesc.Visible = False
        '
        'lblMetaDescRecommended
        '
        Me.lblMetaDescRecommended.AutoEllipsis = True
        Me.lblMetaDescRecommended.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMetaDescRecommended.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetaDescRecommended.Location = New System.Drawing.Point(0, 36)
        Me.lblMetaDescRecommended.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMetaDescRecommended.Name = "lblMetaDescRecommended"
        Me.lblMetaDescRecommended.Padding = New System.Windows.Forms.Padding(0, 6, 0, 8)
        Me.lblMetaDescRecommended.Size = New System.Drawing.Size(271, 54)
        Me.lblMetaDescRecommended.TabIndex = 144
        Me.lblMetaDescRecommended.Text = "It appears that the page body is empty. Add content to enable statistical analysi" & _
            "s."
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNoMetaDesc, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.picWarning, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(271, 36)
        Me.TableLayoutPanel1.TabIndex = 143
        '
        'lblNoMetaDesc
        '
        Me.lblNoMetaDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNoMetaDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoMetaDesc.Location = New System.Drawing.Point(45, 0)
        Me.lblNoMetaDesc.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNoMetaDesc.Name = "lblNoMetaDesc"
        Me.lblNoMetaDesc.Size = New System.Drawing.Size(226, 33)
        Me.lblNoMetaDesc.TabIndex = 140
        Me.lblNoMetaDesc.Text = "Page Body is Empty"
        Me.lblNoMetaDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picWarning
        '
        Me.picWarning.Dock = System.Windows.Forms.DockStyle.Top
        Me.picWarning.Image = CType(resources.GetObject("picWarning.Image"), System.Drawing.Image)
        Me.picWarning.Location = New System.Drawing.Point(3, 3)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(39, 30)
        Me.picWarning.TabIndex = 141
        Me.picWarning.TabStop = False
        '
        'TaskPaneBody
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxContents)
        Me.Controls.Add(Me.lblSpacer)
        Me.Controls.Add(Me.gboxAnalysis)
        Me.Name = "TaskPaneBody"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(305, 457)
        Me.gboxAnalysis.ResumeLayout(False)
        Me.gboxAnalysis.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.gboxContents.ResumeLayout(False)
        Me.gboxContents.PerformLayout()
        Me.pnlSpacer.ResumeLayout(False)
        Me.pnlSpacer.PerformLayout()
        Me.pnlHasMetaDesc.ResumeLayout(False)
        Me.pnlNoMetaDesc.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblKWPRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPActual As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCCActual As System.Windows.Forms.Label
    Friend WithEvents lblKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblWCActual As System.Windows.Forms.Label
    Friend WithEvents lblWCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblCCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents linkWord_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Prominence As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSpacer As System.Windows.Forms.Label
    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSpacer As System.Windows.Forms.Panel
    Friend WithEvents pnlHasMetaDesc As System.Windows.Forms.Panel
    Friend WithEvents lnkViewBody As System.Windows.Forms.LinkLabel
    Friend WithEvents rtxtPageBody As System.Windows.Forms.RichTextBox
    Friend WithEvents pnlNoMetaDesc As System.Windows.Forms.Panel
    Friend WithEvents lblMetaDescRecommended As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblNoMetaDesc As System.Windows.Forms.Label
    Friend WithEvents picWarning As System.Windows.Forms.PictureBox
    Friend WithEvents linkKeyword_In_Beginning As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_In_End As System.Windows.Forms.LinkLabel
    Friend WithEvents lblKeywordInBeginningActual As System.Windows.Forms.Label
    Friend WithEvents lblKeywordInBeginningRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKeywordInEndActual As System.Windows.Forms.Label
    Friend WithEvents lblKeywordInEndRecommended As System.Windows.Forms.Label

End Class
