<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneTitle
    Inherits SelvaZa.SEOInformer.TaskPaneBase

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
        Me.gboxContents = New System.Windows.Forms.GroupBox
        Me.pnlSpacer = New System.Windows.Forms.Panel
        Me.lnkLearnMore = New System.Windows.Forms.LinkLabel
        Me.lblNoSeoControl = New System.Windows.Forms.Label
        Me.pnlHasMetaDesc = New System.Windows.Forms.Panel
        Me.lnkEditPageTitle = New System.Windows.Forms.LinkLabel
        Me.rtxtPageTitle = New System.Windows.Forms.RichTextBox
        Me.gboxAnalysis = New System.Windows.Forms.GroupBox
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Prominence = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel
        Me.linkWord_Count = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTitleContainsStopWords = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblWCActual = New System.Windows.Forms.Label
        Me.lblWCRecommended = New System.Windows.Forms.Label
        Me.lblKWPRecommended = New System.Windows.Forms.Label
        Me.lblKWPActual = New System.Windows.Forms.Label
        Me.lblCCActual = New System.Windows.Forms.Label
        Me.lblCCRecommended = New System.Windows.Forms.Label
        Me.lblKWFActual = New System.Windows.Forms.Label
        Me.lblKWDRecommended = New System.Windows.Forms.Label
        Me.lblKWFRecommended = New System.Windows.Forms.Label
        Me.lblKWDActual = New System.Windows.Forms.Label
        Me.lblTitleContainsStopWordsRecommended = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.lblHasAllCapsTitleActual = New System.Windows.Forms.Label
        Me.lblHasAllCapsTitleRecommended = New System.Windows.Forms.Label
        Me.lblContentsSpacer = New System.Windows.Forms.Label
        Me.msgctrlNoSeoControl = New SelvaZa.SEOInformer.MessageControl
        Me.msgctrlAlert = New SelvaZa.SEOInformer.MessageControl
        Me.lblAlertSpacer = New System.Windows.Forms.Label
        Me.gboxContents.SuspendLayout()
        Me.pnlSpacer.SuspendLayout()
        Me.pnlHasMetaDesc.SuspendLayout()
        Me.gboxAnalysis.SuspendLayout()
        Me.tblStats.SuspendLayout()
        Me.SuspendLayout()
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
        Me.gboxContents.Size = New System.Drawing.Size(290, 154)
        Me.gboxContents.TabIndex = 136
        Me.gboxContents.TabStop = False
        Me.gboxContents.Text = " Contents "
        '
        'pnlSpacer
        '
        Me.pnlSpacer.AutoSize = True
        Me.pnlSpacer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlSpacer.BackColor = System.Drawing.Color.Transparent
        Me.pnlSpacer.Controls.Add(Me.lnkLearnMore)
        Me.pnlSpacer.Controls.Add(Me.lblNoSeoControl)
        Me.pnlSpacer.Controls.Add(Me.pnlHasMetaDesc)
        Me.pnlSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSpacer.Location = New System.Drawing.Point(0, 14)
        Me.pnlSpacer.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSpacer.Name = "pnlSpacer"
        Me.pnlSpacer.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.pnlSpacer.Size = New System.Drawing.Size(290, 140)
        Me.pnlSpacer.TabIndex = 136
        '
        'lnkLearnMore
        '
        Me.lnkLearnMore.BackColor = System.Drawing.Color.Transparent
        Me.lnkLearnMore.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkLearnMore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLearnMore.Location = New System.Drawing.Point(8, 118)
        Me.lnkLearnMore.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkLearnMore.Name = "lnkLearnMore"
        Me.lnkLearnMore.Size = New System.Drawing.Size(274, 17)
        Me.lnkLearnMore.TabIndex = 146
        Me.lnkLearnMore.TabStop = True
        Me.lnkLearnMore.Text = "Learn More"
        '
        'lblNoSeoControl
        '
        Me.lblNoSeoControl.AutoEllipsis = True
        Me.lblNoSeoControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNoSeoControl.ForeColor = System.Drawing.Color.Red
        Me.lblNoSeoControl.Location = New System.Drawing.Point(8, 68)
        Me.lblNoSeoControl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNoSeoControl.Name = "lblNoSeoControl"
        Me.lblNoSeoControl.Size = New System.Drawing.Size(274, 50)
        Me.lblNoSeoControl.TabIndex = 143
        Me.lblNoSeoControl.Text = "Add an Seo Informer control to this page (or its associated Master Page) to enabl" & _
            "e editing from this dialog."
        '
        'pnlHasMetaDesc
        '
        Me.pnlHasMetaDesc.AutoSize = True
        Me.pnlHasMetaDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlHasMetaDesc.Controls.Add(Me.lnkEditPageTitle)
        Me.pnlHasMetaDesc.Controls.Add(Me.rtxtPageTitle)
        Me.pnlHasMetaDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHasMetaDesc.Location = New System.Drawing.Point(8, 5)
        Me.pnlHasMetaDesc.Name = "pnlHasMetaDesc"
        Me.pnlHasMetaDesc.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.pnlHasMetaDesc.Size = New System.Drawing.Size(274, 63)
        Me.pnlHasMetaDesc.TabIndex = 145
        '
        'lnkEditPageTitle
        '
        Me.lnkEditPageTitle.BackColor = System.Drawing.Color.Transparent
        Me.lnkEditPageTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkEditPageTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEditPageTitle.Location = New System.Drawing.Point(2, 46)
        Me.lnkEditPageTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkEditPageTitle.Name = "lnkEditPageTitle"
        Me.lnkEditPageTitle.Size = New System.Drawing.Size(272, 17)
        Me.lnkEditPageTitle.TabIndex = 138
        Me.lnkEditPageTitle.TabStop = True
        Me.lnkEditPageTitle.Text = "Edit Title"
        Me.lnkEditPageTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtxtPageTitle
        '
        Me.rtxtPageTitle.BackColor = System.Drawing.Color.White
        Me.rtxtPageTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtPageTitle.DetectUrls = False
        Me.rtxtPageTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.rtxtPageTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtPageTitle.ForeColor = System.Drawing.Color.Black
        Me.rtxtPageTitle.Location = New System.Drawing.Point(2, 0)
        Me.rtxtPageTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.rtxtPageTitle.MaxLength = 1000
        Me.rtxtPageTitle.Name = "rtxtPageTitle"
        Me.rtxtPageTitle.ReadOnly = True
        Me.rtxtPageTitle.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtPageTitle.Size = New System.Drawing.Size(272, 46)
        Me.rtxtPageTitle.TabIndex = 120
        Me.rtxtPageTitle.Text = ""
        '
        'gboxAnalysis
        '
        Me.gboxAnalysis.AutoSize = True
        Me.gboxAnalysis.Controls.Add(Me.tblStats)
        Me.gboxAnalysis.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxAnalysis.ForeColor = System.Drawing.Color.Black
        Me.gboxAnalysis.Location = New System.Drawing.Point(9, 309)
        Me.gboxAnalysis.Name = "gboxAnalysis"
        Me.gboxAnalysis.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.gboxAnalysis.Size = New System.Drawing.Size(290, 183)
        Me.gboxAnalysis.TabIndex = 138
        Me.gboxAnalysis.TabStop = False
        Me.gboxAnalysis.Text = " Analysis "
        Me.gboxAnalysis.Visible = False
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
        Me.tblStats.Controls.Add(Me.LinkLabel1, 0, 6)
        Me.tblStats.Controls.Add(Me.linkKeyword_Prominence, 0, 5)
        Me.tblStats.Controls.Add(Me.linkKeyword_Density, 0, 4)
        Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
        Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 2)
        Me.tblStats.Controls.Add(Me.linkWord_Count, 0, 1)
        Me.tblStats.Controls.Add(Me.Label1, 1, 0)
        Me.tblStats.Controls.Add(Me.lblTitleContainsStopWords, 1, 6)
        Me.tblStats.Controls.Add(Me.Label3, 2, 0)
        Me.tblStats.Controls.Add(Me.lblWCActual, 1, 1)
        Me.tblStats.Controls.Add(Me.lblWCRecommended, 2, 1)
        Me.tblStats.Controls.Add(Me.lblKWPRecommended, 2, 5)
        Me.tblStats.Controls.Add(Me.lblKWPActual, 1, 5)
        Me.tblStats.Controls.Add(Me.lblCCActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblCCRecommended, 2, 2)
        Me.tblStats.Controls.Add(Me.lblKWFActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblKWDRecommended, 2, 4)
        Me.tblStats.Controls.Add(Me.lblKWFRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.lblKWDActual, 1, 4)
        Me.tblStats.Controls.Add(Me.lblTitleContainsStopWordsRecommended, 2, 6)
        Me.tblStats.Controls.Add(Me.LinkLabel2, 0, 7)
        Me.tblStats.Controls.Add(Me.lblHasAllCapsTitleActual, 1, 7)
        Me.tblStats.Controls.Add(Me.lblHasAllCapsTitleRecommended, 2, 7)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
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
        Me.tblStats.Size = New System.Drawing.Size(274, 160)
        Me.tblStats.TabIndex = 107
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 120)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(108, 13)
        Me.LinkLabel1.TabIndex = 109
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "title_contains_stop_words"
        Me.LinkLabel1.Text = "Contains Stop Words"
        '
        'linkKeyword_Prominence
        '
        Me.linkKeyword_Prominence.AutoSize = True
        Me.linkKeyword_Prominence.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Prominence.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Prominence.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Prominence.Location = New System.Drawing.Point(0, 100)
        Me.linkKeyword_Prominence.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.linkKeyword_Prominence.Name = "linkKeyword_Prominence"
        Me.linkKeyword_Prominence.Size = New System.Drawing.Size(107, 13)
        Me.linkKeyword_Prominence.TabIndex = 113
        Me.linkKeyword_Prominence.TabStop = True
        Me.linkKeyword_Prominence.Tag = "keyword_prominence"
        Me.linkKeyword_Prominence.Text = "Keyword Prominence"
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
        Me.linkKeyword_Density.TabIndex = 112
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
        Me.linkKeyword_Frequency.TabIndex = 111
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
        Me.linkCharacter_Count.TabIndex = 110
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
        Me.linkWord_Count.TabIndex = 109
        Me.linkWord_Count.TabStop = True
        Me.linkWord_Count.Tag = "word_count"
        Me.linkWord_Count.Text = "Word Count"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(138, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Actual"
        '
        'lblTitleContainsStopWords
        '
        Me.lblTitleContainsStopWords.AutoSize = True
        Me.lblTitleContainsStopWords.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTitleContainsStopWords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleContainsStopWords.Location = New System.Drawing.Point(156, 120)
        Me.lblTitleContainsStopWords.Name = "lblTitleContainsStopWords"
        Me.lblTitleContainsStopWords.Size = New System.Drawing.Size(19, 20)
        Me.lblTitleContainsStopWords.TabIndex = 82
        Me.lblTitleContainsStopWords.Text = "__"
        Me.lblTitleContainsStopWords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(188, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Recommended"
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
        Me.lblWCRecommended.Location = New System.Drawing.Point(240, 20)
        Me.lblWCRecommended.Name = "lblWCRecommended"
        Me.lblWCRecommended.Size = New System.Drawing.Size(25, 20)
        Me.lblWCRecommended.TabIndex = 19
        Me.lblWCRecommended.Text = "___"
        Me.lblWCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWPRecommended
        '
        Me.lblKWPRecommended.AutoSize = True
        Me.lblKWPRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWPRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWPRecommended.Location = New System.Drawing.Point(246, 100)
        Me.lblKWPRecommended.Name = "lblKWPRecommended"
        Me.lblKWPRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblKWPRecommended.TabIndex = 77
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
        Me.lblKWPActual.TabIndex = 76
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
        Me.lblCCActual.TabIndex = 16
        Me.lblCCActual.Text = "__"
        Me.lblCCActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCCRecommended
        '
        Me.lblCCRecommended.AutoSize = True
        Me.lblCCRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCCRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCRecommended.Location = New System.Drawing.Point(240, 40)
        Me.lblCCRecommended.Name = "lblCCRecommended"
        Me.lblCCRecommended.Size = New System.Drawing.Size(25, 20)
        Me.lblCCRecommended.TabIndex = 20
        Me.lblCCRecommended.Text = "___"
        Me.lblCCRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'lblKWDRecommended
        '
        Me.lblKWDRecommended.AutoSize = True
        Me.lblKWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWDRecommended.Location = New System.Drawing.Point(240, 80)
        Me.lblKWDRecommended.Name = "lblKWDRecommended"
        Me.lblKWDRecommended.Size = New System.Drawing.Size(25, 20)
        Me.lblKWDRecommended.TabIndex = 22
        Me.lblKWDRecommended.Text = "___"
        Me.lblKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKWFRecommended
        '
        Me.lblKWFRecommended.AutoSize = True
        Me.lblKWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWFRecommended.Location = New System.Drawing.Point(240, 60)
        Me.lblKWFRecommended.Name = "lblKWFRecommended"
        Me.lblKWFRecommended.Size = New System.Drawing.Size(25, 20)
        Me.lblKWFRecommended.TabIndex = 21
        Me.lblKWFRecommended.Text = "___"
        Me.lblKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'lblTitleContainsStopWordsRecommended
        '
        Me.lblTitleContainsStopWordsRecommended.AutoSize = True
        Me.lblTitleContainsStopWordsRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTitleContainsStopWordsRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleContainsStopWordsRecommended.Location = New System.Drawing.Point(246, 120)
        Me.lblTitleContainsStopWordsRecommended.Name = "lblTitleContainsStopWordsRecommended"
        Me.lblTitleContainsStopWordsRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblTitleContainsStopWordsRecommended.TabIndex = 114
        Me.lblTitleContainsStopWordsRecommended.Text = "__"
        Me.lblTitleContainsStopWordsRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 140)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(114, 20)
        Me.LinkLabel2.TabIndex = 115
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Tag = "all_caps_title"
        Me.LinkLabel2.Text = "All Caps Title"
        '
        'lblHasAllCapsTitleActual
        '
        Me.lblHasAllCapsTitleActual.AutoSize = True
        Me.lblHasAllCapsTitleActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasAllCapsTitleActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasAllCapsTitleActual.Location = New System.Drawing.Point(156, 140)
        Me.lblHasAllCapsTitleActual.Name = "lblHasAllCapsTitleActual"
        Me.lblHasAllCapsTitleActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasAllCapsTitleActual.TabIndex = 116
        Me.lblHasAllCapsTitleActual.Tag = "allCapsTitle"
        Me.lblHasAllCapsTitleActual.Text = "__"
        Me.lblHasAllCapsTitleActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasAllCapsTitleRecommended
        '
        Me.lblHasAllCapsTitleRecommended.AutoSize = True
        Me.lblHasAllCapsTitleRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasAllCapsTitleRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasAllCapsTitleRecommended.Location = New System.Drawing.Point(246, 140)
        Me.lblHasAllCapsTitleRecommended.Name = "lblHasAllCapsTitleRecommended"
        Me.lblHasAllCapsTitleRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasAllCapsTitleRecommended.TabIndex = 117
        Me.lblHasAllCapsTitleRecommended.Text = "__"
        Me.lblHasAllCapsTitleRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblContentsSpacer
        '
        Me.lblContentsSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblContentsSpacer.Location = New System.Drawing.Point(9, 301)
        Me.lblContentsSpacer.Name = "lblContentsSpacer"
        Me.lblContentsSpacer.Size = New System.Drawing.Size(290, 8)
        Me.lblContentsSpacer.TabIndex = 139
        '
        'msgctrlNoSeoControl
        '
        Me.msgctrlNoSeoControl.AutoSize = True
        Me.msgctrlNoSeoControl.BackColor = System.Drawing.Color.Transparent
        Me.msgctrlNoSeoControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.msgctrlNoSeoControl.ForeColor = System.Drawing.Color.Black
        Me.msgctrlNoSeoControl.GroupboxHeading = ""
        Me.msgctrlNoSeoControl.Heading = "Enable Page Title Editing"
        Me.msgctrlNoSeoControl.Image = SelvaZa.SEOInformer.MessageControl.Images.tip
        Me.msgctrlNoSeoControl.LinkHelpText = "Learn More"
        Me.msgctrlNoSeoControl.LinkHelpTopic = "install_seo_control"
        Me.msgctrlNoSeoControl.LinkType = SelvaZa.SEOInformer.MessageControl.HelpLinkType.learnMore
        Me.msgctrlNoSeoControl.Location = New System.Drawing.Point(9, 492)
        Me.msgctrlNoSeoControl.Margin = New System.Windows.Forms.Padding(0)
        Me.msgctrlNoSeoControl.Message = "Add an Seo Informer control to this page (or its associated Master Page) to enabl" & _
            "e editing from this dialog."
        Me.msgctrlNoSeoControl.MessageColor = System.Drawing.Color.Black
        Me.msgctrlNoSeoControl.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgctrlNoSeoControl.MinimumMessageLines = 3
        Me.msgctrlNoSeoControl.Name = "msgctrlNoSeoControl"
        Me.msgctrlNoSeoControl.Size = New System.Drawing.Size(290, 131)
        Me.msgctrlNoSeoControl.TabIndex = 141
        '
        'msgctrlAlert
        '
        Me.msgctrlAlert.AutoSize = True
        Me.msgctrlAlert.BackColor = System.Drawing.Color.Transparent
        Me.msgctrlAlert.Dock = System.Windows.Forms.DockStyle.Top
        Me.msgctrlAlert.ForeColor = System.Drawing.Color.Black
        Me.msgctrlAlert.GroupboxHeading = " Alert "
        Me.msgctrlAlert.Heading = "No Page Title"
        Me.msgctrlAlert.Image = SelvaZa.SEOInformer.MessageControl.Images.warning
        Me.msgctrlAlert.LinkHelpText = "Learn More"
        Me.msgctrlAlert.LinkHelpTopic = "page_title"
        Me.msgctrlAlert.LinkType = SelvaZa.SEOInformer.MessageControl.HelpLinkType.learnMore
        Me.msgctrlAlert.Location = New System.Drawing.Point(9, 170)
        Me.msgctrlAlert.Margin = New System.Windows.Forms.Padding(0)
        Me.msgctrlAlert.Message = "In order to achieve top rankings, it is absolutely vital that you create a title " & _
            "for this page."
        Me.msgctrlAlert.MessageColor = System.Drawing.Color.Black
        Me.msgctrlAlert.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgctrlAlert.MinimumMessageLines = 3
        Me.msgctrlAlert.Name = "msgctrlAlert"
        Me.msgctrlAlert.Size = New System.Drawing.Size(290, 131)
        Me.msgctrlAlert.TabIndex = 142
        '
        'lblAlertSpacer
        '
        Me.lblAlertSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAlertSpacer.Location = New System.Drawing.Point(9, 162)
        Me.lblAlertSpacer.Name = "lblAlertSpacer"
        Me.lblAlertSpacer.Size = New System.Drawing.Size(290, 8)
        Me.lblAlertSpacer.TabIndex = 145
        '
        'TaskPaneTitle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.msgctrlNoSeoControl)
        Me.Controls.Add(Me.gboxAnalysis)
        Me.Controls.Add(Me.lblContentsSpacer)
        Me.Controls.Add(Me.msgctrlAlert)
        Me.Controls.Add(Me.lblAlertSpacer)
        Me.Controls.Add(Me.gboxContents)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "TaskPaneTitle"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(308, 631)
        Me.gboxContents.ResumeLayout(False)
        Me.gboxContents.PerformLayout()
        Me.pnlSpacer.ResumeLayout(False)
        Me.pnlSpacer.PerformLayout()
        Me.pnlHasMetaDesc.ResumeLayout(False)
        Me.gboxAnalysis.ResumeLayout(False)
        Me.gboxAnalysis.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSpacer As System.Windows.Forms.Panel
    Friend WithEvents lnkLearnMore As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNoSeoControl As System.Windows.Forms.Label
    Friend WithEvents pnlHasMetaDesc As System.Windows.Forms.Panel
    Friend WithEvents lnkEditPageTitle As System.Windows.Forms.LinkLabel
    Friend WithEvents rtxtPageTitle As System.Windows.Forms.RichTextBox
    Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Prominence As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkWord_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTitleContainsStopWords As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblWCActual As System.Windows.Forms.Label
    Friend WithEvents lblWCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPActual As System.Windows.Forms.Label
    Friend WithEvents lblCCActual As System.Windows.Forms.Label
    Friend WithEvents lblCCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblTitleContainsStopWordsRecommended As System.Windows.Forms.Label
    Friend WithEvents lblContentsSpacer As System.Windows.Forms.Label
    Friend WithEvents msgctrlNoSeoControl As SelvaZa.SEOInformer.MessageControl
    Friend WithEvents msgctrlAlert As SelvaZa.SEOInformer.MessageControl
    Friend WithEvents lblAlertSpacer As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHasAllCapsTitleActual As System.Windows.Forms.Label
    Friend WithEvents lblHasAllCapsTitleRecommended As System.Windows.Forms.Label

End Class
