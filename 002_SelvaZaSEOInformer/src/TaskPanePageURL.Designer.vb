<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPanePageURL
    Inherits TaskPaneBase

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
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
        Me.gboxAnalysis = New System.Windows.Forms.GroupBox
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel
        Me.linkKeyword_Prominence = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel
        Me.linkWord_Count = New System.Windows.Forms.LinkLabel
        Me.lblActual = New System.Windows.Forms.Label
        Me.lblRecommended = New System.Windows.Forms.Label
        Me.lblKWPRecommended = New System.Windows.Forms.Label
        Me.lblKWPActual = New System.Windows.Forms.Label
        Me.lblCCActual = New System.Windows.Forms.Label
        Me.lblCCRecommended = New System.Windows.Forms.Label
        Me.lblWCActual = New System.Windows.Forms.Label
        Me.lblWCRecommended = New System.Windows.Forms.Label
        Me.lblKWDActual = New System.Windows.Forms.Label
        Me.lblKWDRecommended = New System.Windows.Forms.Label
        Me.lblKWFActual = New System.Windows.Forms.Label
        Me.lblKWFRecommended = New System.Windows.Forms.Label
        Me.linkSpecial_Chars_In_URL = New System.Windows.Forms.LinkLabel
        Me.lblUrlHasSpecialCharactersActual = New System.Windows.Forms.Label
        Me.lblUrlHasSpecialCharactersRecommended = New System.Windows.Forms.Label
        Me.lblRobotsBlocking = New System.Windows.Forms.LinkLabel
        Me.lblIsRobotsBlockingSpideringActual = New System.Windows.Forms.Label
        Me.lblIsRobotsBlockingSpideringRecommended = New System.Windows.Forms.Label
        Me.gboxContents = New System.Windows.Forms.GroupBox
        Me.pnlSpacer = New System.Windows.Forms.Panel
        Me.lnkConfigureDomain = New System.Windows.Forms.LinkLabel
        Me.pnlHasMetaDesc = New System.Windows.Forms.Panel
        Me.rtxtPageURL = New System.Windows.Forms.RichTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.gboxAnalysis.SuspendLayout()
        Me.tblStats.SuspendLayout()
        Me.gboxContents.SuspendLayout()
        Me.pnlSpacer.SuspendLayout()
        Me.pnlHasMetaDesc.SuspendLayout()
        Me.SuspendLayout()
        '
        'gboxAnalysis
        '
        Me.gboxAnalysis.AutoSize = True
        Me.gboxAnalysis.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxAnalysis.Controls.Add(Me.tblStats)
        Me.gboxAnalysis.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxAnalysis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxAnalysis.ForeColor = System.Drawing.Color.Black
        Me.gboxAnalysis.Location = New System.Drawing.Point(9, 107)
        Me.gboxAnalysis.Name = "gboxAnalysis"
        Me.gboxAnalysis.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.gboxAnalysis.Size = New System.Drawing.Size(321, 184)
        Me.gboxAnalysis.TabIndex = 144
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
        Me.tblStats.Controls.Add(Me.linkKeyword_Prominence, 0, 5)
        Me.tblStats.Controls.Add(Me.linkKeyword_Density, 0, 4)
        Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
        Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 2)
        Me.tblStats.Controls.Add(Me.linkWord_Count, 0, 1)
        Me.tblStats.Controls.Add(Me.lblActual, 1, 0)
        Me.tblStats.Controls.Add(Me.lblRecommended, 2, 0)
        Me.tblStats.Controls.Add(Me.lblKWPRecommended, 2, 5)
        Me.tblStats.Controls.Add(Me.lblKWPActual, 1, 5)
        Me.tblStats.Controls.Add(Me.lblCCActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblCCRecommended, 2, 2)
        Me.tblStats.Controls.Add(Me.lblWCActual, 1, 1)
        Me.tblStats.Controls.Add(Me.lblWCRecommended, 2, 1)
        Me.tblStats.Controls.Add(Me.lblKWDActual, 1, 4)
        Me.tblStats.Controls.Add(Me.lblKWDRecommended, 2, 4)
        Me.tblStats.Controls.Add(Me.lblKWFActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblKWFRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.linkSpecial_Chars_In_URL, 0, 7)
        Me.tblStats.Controls.Add(Me.lblUrlHasSpecialCharactersActual, 1, 7)
        Me.tblStats.Controls.Add(Me.lblUrlHasSpecialCharactersRecommended, 2, 7)
        Me.tblStats.Controls.Add(Me.lblRobotsBlocking, 0, 6)
        Me.tblStats.Controls.Add(Me.lblIsRobotsBlockingSpideringActual, 1, 6)
        Me.tblStats.Controls.Add(Me.lblIsRobotsBlockingSpideringRecommended, 2, 6)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 19)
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
        Me.tblStats.Size = New System.Drawing.Size(305, 160)
        Me.tblStats.TabIndex = 109
        '
        'linkKeyword_Prominence
        '
        Me.linkKeyword_Prominence.AutoSize = True
        Me.linkKeyword_Prominence.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkKeyword_Prominence.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Prominence.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Prominence.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Prominence.Location = New System.Drawing.Point(0, 100)
        Me.linkKeyword_Prominence.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkKeyword_Prominence.Name = "linkKeyword_Prominence"
        Me.linkKeyword_Prominence.Size = New System.Drawing.Size(111, 20)
        Me.linkKeyword_Prominence.TabIndex = 113
        Me.linkKeyword_Prominence.TabStop = True
        Me.linkKeyword_Prominence.Tag = "keyword_prominence"
        Me.linkKeyword_Prominence.Text = "Keyword Prominence"
        '
        'linkKeyword_Density
        '
        Me.linkKeyword_Density.AutoSize = True
        Me.linkKeyword_Density.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkKeyword_Density.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Density.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Density.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Density.Location = New System.Drawing.Point(0, 80)
        Me.linkKeyword_Density.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkKeyword_Density.Name = "linkKeyword_Density"
        Me.linkKeyword_Density.Size = New System.Drawing.Size(111, 20)
        Me.linkKeyword_Density.TabIndex = 112
        Me.linkKeyword_Density.TabStop = True
        Me.linkKeyword_Density.Tag = "keyword_density"
        Me.linkKeyword_Density.Text = "Keyword Density"
        '
        'linkKeyword_Frequency
        '
        Me.linkKeyword_Frequency.AutoSize = True
        Me.linkKeyword_Frequency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkKeyword_Frequency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Frequency.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Frequency.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Frequency.Location = New System.Drawing.Point(0, 60)
        Me.linkKeyword_Frequency.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkKeyword_Frequency.Name = "linkKeyword_Frequency"
        Me.linkKeyword_Frequency.Size = New System.Drawing.Size(111, 20)
        Me.linkKeyword_Frequency.TabIndex = 111
        Me.linkKeyword_Frequency.TabStop = True
        Me.linkKeyword_Frequency.Tag = "keyword_frequency"
        Me.linkKeyword_Frequency.Text = "Keyword Frequency"
        '
        'linkCharacter_Count
        '
        Me.linkCharacter_Count.AutoSize = True
        Me.linkCharacter_Count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkCharacter_Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkCharacter_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkCharacter_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkCharacter_Count.Location = New System.Drawing.Point(0, 40)
        Me.linkCharacter_Count.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkCharacter_Count.Name = "linkCharacter_Count"
        Me.linkCharacter_Count.Size = New System.Drawing.Size(111, 20)
        Me.linkCharacter_Count.TabIndex = 110
        Me.linkCharacter_Count.TabStop = True
        Me.linkCharacter_Count.Tag = "character_count"
        Me.linkCharacter_Count.Text = "Character Count"
        '
        'linkWord_Count
        '
        Me.linkWord_Count.AutoSize = True
        Me.linkWord_Count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkWord_Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkWord_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkWord_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkWord_Count.Location = New System.Drawing.Point(0, 20)
        Me.linkWord_Count.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkWord_Count.Name = "linkWord_Count"
        Me.linkWord_Count.Size = New System.Drawing.Size(111, 20)
        Me.linkWord_Count.TabIndex = 109
        Me.linkWord_Count.TabStop = True
        Me.linkWord_Count.Tag = "word_count"
        Me.linkWord_Count.Text = "Word Count"
        '
        'lblActual
        '
        Me.lblActual.AutoSize = True
        Me.lblActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblActual.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActual.Location = New System.Drawing.Point(138, 0)
        Me.lblActual.Name = "lblActual"
        Me.lblActual.Size = New System.Drawing.Size(37, 20)
        Me.lblActual.TabIndex = 9
        Me.lblActual.Text = "Actual"
        '
        'lblRecommended
        '
        Me.lblRecommended.AutoSize = True
        Me.lblRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblRecommended.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecommended.Location = New System.Drawing.Point(188, 0)
        Me.lblRecommended.Name = "lblRecommended"
        Me.lblRecommended.Size = New System.Drawing.Size(77, 20)
        Me.lblRecommended.TabIndex = 10
        Me.lblRecommended.Text = "Recommended"
        '
        'lblKWPRecommended
        '
        Me.lblKWPRecommended.AutoSize = True
        Me.lblKWPRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWPRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWPRecommended.Location = New System.Drawing.Point(246, 100)
        Me.lblKWPRecommended.Name = "lblKWPRecommended"
        Me.lblKWPRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblKWPRecommended.TabIndex = 83
        Me.lblKWPRecommended.Text = "__"
        Me.lblKWPRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWPActual
        '
        Me.lblKWPActual.AutoSize = True
        Me.lblKWPActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWPActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWPActual.Location = New System.Drawing.Point(156, 100)
        Me.lblKWPActual.Name = "lblKWPActual"
        Me.lblKWPActual.Size = New System.Drawing.Size(19, 20)
        Me.lblKWPActual.TabIndex = 82
        Me.lblKWPActual.Text = "__"
        Me.lblKWPActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCCActual
        '
        Me.lblCCActual.AutoSize = True
        Me.lblCCActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCActual.Location = New System.Drawing.Point(156, 40)
        Me.lblCCActual.Name = "lblCCActual"
        Me.lblCCActual.Size = New System.Drawing.Size(19, 20)
        Me.lblCCActual.TabIndex = 67
        Me.lblCCActual.Text = "__"
        Me.lblCCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCCRecommended
        '
        Me.lblCCRecommended.AutoSize = True
        Me.lblCCRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCRecommended.Location = New System.Drawing.Point(246, 40)
        Me.lblCCRecommended.Name = "lblCCRecommended"
        Me.lblCCRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblCCRecommended.TabIndex = 71
        Me.lblCCRecommended.Text = "__"
        Me.lblCCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWCActual
        '
        Me.lblWCActual.AutoSize = True
        Me.lblWCActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblWCActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWCActual.Location = New System.Drawing.Point(156, 20)
        Me.lblWCActual.Name = "lblWCActual"
        Me.lblWCActual.Size = New System.Drawing.Size(19, 20)
        Me.lblWCActual.TabIndex = 90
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
        Me.lblWCRecommended.TabIndex = 91
        Me.lblWCRecommended.Text = "__"
        Me.lblWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWDActual
        '
        Me.lblKWDActual.AutoSize = True
        Me.lblKWDActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDActual.Location = New System.Drawing.Point(156, 80)
        Me.lblKWDActual.Name = "lblKWDActual"
        Me.lblKWDActual.Size = New System.Drawing.Size(19, 20)
        Me.lblKWDActual.TabIndex = 76
        Me.lblKWDActual.Text = "__"
        Me.lblKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWDRecommended
        '
        Me.lblKWDRecommended.AutoSize = True
        Me.lblKWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDRecommended.Location = New System.Drawing.Point(246, 80)
        Me.lblKWDRecommended.Name = "lblKWDRecommended"
        Me.lblKWDRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblKWDRecommended.TabIndex = 77
        Me.lblKWDRecommended.Text = "__"
        Me.lblKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFActual
        '
        Me.lblKWFActual.AutoSize = True
        Me.lblKWFActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFActual.Location = New System.Drawing.Point(156, 60)
        Me.lblKWFActual.Name = "lblKWFActual"
        Me.lblKWFActual.Size = New System.Drawing.Size(19, 20)
        Me.lblKWFActual.TabIndex = 79
        Me.lblKWFActual.Text = "__"
        Me.lblKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFRecommended
        '
        Me.lblKWFRecommended.AutoSize = True
        Me.lblKWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFRecommended.Location = New System.Drawing.Point(246, 60)
        Me.lblKWFRecommended.Name = "lblKWFRecommended"
        Me.lblKWFRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblKWFRecommended.TabIndex = 80
        Me.lblKWFRecommended.Text = "__"
        Me.lblKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'linkSpecial_Chars_In_URL
        '
        Me.linkSpecial_Chars_In_URL.AutoSize = True
        Me.linkSpecial_Chars_In_URL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkSpecial_Chars_In_URL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkSpecial_Chars_In_URL.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkSpecial_Chars_In_URL.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkSpecial_Chars_In_URL.Location = New System.Drawing.Point(0, 140)
        Me.linkSpecial_Chars_In_URL.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkSpecial_Chars_In_URL.Name = "linkSpecial_Chars_In_URL"
        Me.linkSpecial_Chars_In_URL.Size = New System.Drawing.Size(111, 20)
        Me.linkSpecial_Chars_In_URL.TabIndex = 114
        Me.linkSpecial_Chars_In_URL.TabStop = True
        Me.linkSpecial_Chars_In_URL.Tag = "url_special_chars"
        Me.linkSpecial_Chars_In_URL.Text = "Special chars in URL"
        '
        'lblUrlHasSpecialCharactersActual
        '
        Me.lblUrlHasSpecialCharactersActual.AutoSize = True
        Me.lblUrlHasSpecialCharactersActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblUrlHasSpecialCharactersActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUrlHasSpecialCharactersActual.Location = New System.Drawing.Point(156, 140)
        Me.lblUrlHasSpecialCharactersActual.Name = "lblUrlHasSpecialCharactersActual"
        Me.lblUrlHasSpecialCharactersActual.Size = New System.Drawing.Size(19, 20)
        Me.lblUrlHasSpecialCharactersActual.TabIndex = 115
        Me.lblUrlHasSpecialCharactersActual.Text = "__"
        Me.lblUrlHasSpecialCharactersActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUrlHasSpecialCharactersRecommended
        '
        Me.lblUrlHasSpecialCharactersRecommended.AutoSize = True
        Me.lblUrlHasSpecialCharactersRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblUrlHasSpecialCharactersRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUrlHasSpecialCharactersRecommended.Location = New System.Drawing.Point(246, 140)
        Me.lblUrlHasSpecialCharactersRecommended.Name = "lblUrlHasSpecialCharactersRecommended"
        Me.lblUrlHasSpecialCharactersRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblUrlHasSpecialCharactersRecommended.TabIndex = 116
        Me.lblUrlHasSpecialCharactersRecommended.Text = "__"
        Me.lblUrlHasSpecialCharactersRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRobotsBlocking
        '
        Me.lblRobotsBlocking.AutoSize = True
        Me.lblRobotsBlocking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRobotsBlocking.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblRobotsBlocking.LinkColor = System.Drawing.SystemColors.ControlText
        Me.lblRobotsBlocking.Location = New System.Drawing.Point(0, 120)
        Me.lblRobotsBlocking.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRobotsBlocking.Name = "lblRobotsBlocking"
        Me.lblRobotsBlocking.Size = New System.Drawing.Size(114, 20)
        Me.lblRobotsBlocking.TabIndex = 117
        Me.lblRobotsBlocking.TabStop = True
        Me.lblRobotsBlocking.Tag = "robots_blocking"
        Me.lblRobotsBlocking.Text = "Robots Blocking"
        '
        'lblIsRobotsBlockingSpideringActual
        '
        Me.lblIsRobotsBlockingSpideringActual.AutoSize = True
        Me.lblIsRobotsBlockingSpideringActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblIsRobotsBlockingSpideringActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsRobotsBlockingSpideringActual.Location = New System.Drawing.Point(156, 120)
        Me.lblIsRobotsBlockingSpideringActual.Name = "lblIsRobotsBlockingSpideringActual"
        Me.lblIsRobotsBlockingSpideringActual.Size = New System.Drawing.Size(19, 20)
        Me.lblIsRobotsBlockingSpideringActual.TabIndex = 118
        Me.lblIsRobotsBlockingSpideringActual.Text = "__"
        Me.lblIsRobotsBlockingSpideringActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIsRobotsBlockingSpideringRecommended
        '
        Me.lblIsRobotsBlockingSpideringRecommended.AutoSize = True
        Me.lblIsRobotsBlockingSpideringRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblIsRobotsBlockingSpideringRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsRobotsBlockingSpideringRecommended.Location = New System.Drawing.Point(246, 120)
        Me.lblIsRobotsBlockingSpideringRecommended.Name = "lblIsRobotsBlockingSpideringRecommended"
        Me.lblIsRobotsBlockingSpideringRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblIsRobotsBlockingSpideringRecommended.TabIndex = 119
        Me.lblIsRobotsBlockingSpideringRecommended.Text = "__"
        Me.lblIsRobotsBlockingSpideringRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.gboxContents.Location = New System.Drawing.Point(9, 8)
        Me.gboxContents.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Name = "gboxContents"
        Me.gboxContents.Padding = New System.Windows.Forms.Padding(0)
        Me.gboxContents.Size = New System.Drawing.Size(321, 91)
        Me.gboxContents.TabIndex = 147
        Me.gboxContents.TabStop = False
        Me.gboxContents.Text = " Contents "
        '
        'pnlSpacer
        '
        Me.pnlSpacer.AutoSize = True
        Me.pnlSpacer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlSpacer.BackColor = System.Drawing.Color.Transparent
        Me.pnlSpacer.Controls.Add(Me.lnkConfigureDomain)
        Me.pnlSpacer.Controls.Add(Me.pnlHasMetaDesc)
        Me.pnlSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSpacer.Location = New System.Drawing.Point(0, 14)
        Me.pnlSpacer.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSpacer.Name = "pnlSpacer"
        Me.pnlSpacer.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.pnlSpacer.Size = New System.Drawing.Size(321, 77)
        Me.pnlSpacer.TabIndex = 136
        '
        'lnkConfigureDomain
        '
        Me.lnkConfigureDomain.BackColor = System.Drawing.Color.Transparent
        Me.lnkConfigureDomain.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkConfigureDomain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkConfigureDomain.Location = New System.Drawing.Point(8, 55)
        Me.lnkConfigureDomain.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkConfigureDomain.Name = "lnkConfigureDomain"
        Me.lnkConfigureDomain.Size = New System.Drawing.Size(305, 17)
        Me.lnkConfigureDomain.TabIndex = 146
        Me.lnkConfigureDomain.TabStop = True
        Me.lnkConfigureDomain.Text = "Configure Domain"
        '
        'pnlHasMetaDesc
        '
        Me.pnlHasMetaDesc.AutoSize = True
        Me.pnlHasMetaDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlHasMetaDesc.Controls.Add(Me.rtxtPageURL)
        Me.pnlHasMetaDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHasMetaDesc.Location = New System.Drawing.Point(8, 5)
        Me.pnlHasMetaDesc.Name = "pnlHasMetaDesc"
        Me.pnlHasMetaDesc.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.pnlHasMetaDesc.Size = New System.Drawing.Size(305, 50)
        Me.pnlHasMetaDesc.TabIndex = 145
        '
        'rtxtPageURL
        '
        Me.rtxtPageURL.BackColor = System.Drawing.Color.White
        Me.rtxtPageURL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtPageURL.DetectUrls = False
        Me.rtxtPageURL.Dock = System.Windows.Forms.DockStyle.Top
        Me.rtxtPageURL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtPageURL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rtxtPageURL.Location = New System.Drawing.Point(2, 0)
        Me.rtxtPageURL.Margin = New System.Windows.Forms.Padding(0)
        Me.rtxtPageURL.MaxLength = 1000
        Me.rtxtPageURL.Name = "rtxtPageURL"
        Me.rtxtPageURL.ReadOnly = True
        Me.rtxtPageURL.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtPageURL.Size = New System.Drawing.Size(303, 50)
        Me.rtxtPageURL.TabIndex = 120
        Me.rtxtPageURL.Text = ""
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(9, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(321, 8)
        Me.Label1.TabIndex = 148
        '
        'TaskPanePageURL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxAnalysis)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gboxContents)
        Me.Name = "TaskPanePageURL"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(339, 299)
        Me.gboxAnalysis.ResumeLayout(False)
        Me.gboxAnalysis.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.gboxContents.ResumeLayout(False)
        Me.gboxContents.PerformLayout()
        Me.pnlSpacer.ResumeLayout(False)
        Me.pnlSpacer.PerformLayout()
        Me.pnlHasMetaDesc.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents linkKeyword_Prominence As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkWord_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents lblActual As System.Windows.Forms.Label
    Friend WithEvents lblRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPActual As System.Windows.Forms.Label
    Friend WithEvents lblCCActual As System.Windows.Forms.Label
    Friend WithEvents lblCCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblWCActual As System.Windows.Forms.Label
    Friend WithEvents lblWCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSpacer As System.Windows.Forms.Panel
    Friend WithEvents pnlHasMetaDesc As System.Windows.Forms.Panel
    Friend WithEvents rtxtPageURL As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkConfigureDomain As System.Windows.Forms.LinkLabel
    Friend WithEvents linkSpecial_Chars_In_URL As System.Windows.Forms.LinkLabel
    Friend WithEvents lblUrlHasSpecialCharactersActual As System.Windows.Forms.Label
    Friend WithEvents lblUrlHasSpecialCharactersRecommended As System.Windows.Forms.Label
    Friend WithEvents lblRobotsBlocking As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIsRobotsBlockingSpideringActual As System.Windows.Forms.Label
    Friend WithEvents lblIsRobotsBlockingSpideringRecommended As System.Windows.Forms.Label
End Class
