<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneMetaKeywords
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
        Me.gboxContents = New System.Windows.Forms.GroupBox
        Me.pnlSpacer = New System.Windows.Forms.Panel
        Me.lnkLearnMore = New System.Windows.Forms.LinkLabel
        Me.lblNoSeoControl = New System.Windows.Forms.Label
        Me.pnlHasMetaDesc = New System.Windows.Forms.Panel
        Me.lnkEditKeywords = New System.Windows.Forms.LinkLabel
        Me.rtxtMetaKeywords = New System.Windows.Forms.RichTextBox
        Me.lblContentsSpacer = New System.Windows.Forms.Label
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Prominence = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel
        Me.linkWord_Count = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblMetaKeywordsInBody = New System.Windows.Forms.Label
        Me.lblWCActual = New System.Windows.Forms.Label
        Me.lblWCRecommended = New System.Windows.Forms.Label
        Me.lblKWPRecommended = New System.Windows.Forms.Label
        Me.lblKWPActual = New System.Windows.Forms.Label
        Me.lblCCActual = New System.Windows.Forms.Label
        Me.lblCCRecommended = New System.Windows.Forms.Label
        Me.lblKWDRecommended = New System.Windows.Forms.Label
        Me.lblKWFActual = New System.Windows.Forms.Label
        Me.lblKWDActual = New System.Windows.Forms.Label
        Me.lblKWFRecommended = New System.Windows.Forms.Label
        Me.lblMetaKeywordsInBodyRecommended = New System.Windows.Forms.Label
        Me.gboxAnalysis = New System.Windows.Forms.GroupBox
        Me.msgctrlNoSeoControl = New SelvaZa.SEOInformer.MessageControl
        Me.lblAlertSpacer = New System.Windows.Forms.Label
        Me.msgctrlAlert = New SelvaZa.SEOInformer.MessageControl
        Me.gboxContents.SuspendLayout()
        Me.pnlSpacer.SuspendLayout()
        Me.pnlHasMetaDesc.SuspendLayout()
        Me.tblStats.SuspendLayout()
        Me.gboxAnalysis.SuspendLayout()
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
        Me.gboxContents.Size = New System.Drawing.Size(282, 149)
        Me.gboxContents.TabIndex = 135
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
        Me.pnlSpacer.Size = New System.Drawing.Size(282, 135)
        Me.pnlSpacer.TabIndex = 136
        '
        'lnkLearnMore
        '
        Me.lnkLearnMore.BackColor = System.Drawing.Color.Transparent
        Me.lnkLearnMore.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkLearnMore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLearnMore.Location = New System.Drawing.Point(8, 113)
        Me.lnkLearnMore.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkLearnMore.Name = "lnkLearnMore"
        Me.lnkLearnMore.Size = New System.Drawing.Size(266, 17)
        Me.lnkLearnMore.TabIndex = 146
        Me.lnkLearnMore.TabStop = True
        Me.lnkLearnMore.Text = "Learn More"
        '
        'lblNoSeoControl
        '
        Me.lblNoSeoControl.AutoEllipsis = True
        Me.lblNoSeoControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNoSeoControl.ForeColor = System.Drawing.Color.Red
        Me.lblNoSeoControl.Location = New System.Drawing.Point(8, 63)
        Me.lblNoSeoControl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNoSeoControl.Name = "lblNoSeoControl"
        Me.lblNoSeoControl.Size = New System.Drawing.Size(266, 50)
        Me.lblNoSeoControl.TabIndex = 143
        Me.lblNoSeoControl.Text = "Add an Seo Informer control to this page (or its associated Master Page) to enable" & _
            " editing from this dialog."
        '
        'pnlHasMetaDesc
        '
        Me.pnlHasMetaDesc.AutoSize = True
        Me.pnlHasMetaDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlHasMetaDesc.Controls.Add(Me.lnkEditKeywords)
        Me.pnlHasMetaDesc.Controls.Add(Me.rtxtMetaKeywords)
        Me.pnlHasMetaDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHasMetaDesc.Location = New System.Drawing.Point(8, 5)
        Me.pnlHasMetaDesc.Name = "pnlHasMetaDesc"
        Me.pnlHasMetaDesc.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.pnlHasMetaDesc.Size = New System.Drawing.Size(266, 58)
        Me.pnlHasMetaDesc.TabIndex = 145
        '
        'lnkEditKeywords
        '
        Me.lnkEditKeywords.BackColor = System.Drawing.Color.Transparent
        Me.lnkEditKeywords.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkEditKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEditKeywords.Location = New System.Drawing.Point(2, 41)
        Me.lnkEditKeywords.Margin = New System.Windows.Forms.Padding(0)
        Me.lnkEditKeywords.Name = "lnkEditKeywords"
        Me.lnkEditKeywords.Size = New System.Drawing.Size(264, 17)
        Me.lnkEditKeywords.TabIndex = 138
        Me.lnkEditKeywords.TabStop = True
        Me.lnkEditKeywords.Text = "Edit Keywords"
        Me.lnkEditKeywords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rtxtMetaKeywords
        '
        Me.rtxtMetaKeywords.BackColor = System.Drawing.Color.White
        Me.rtxtMetaKeywords.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtMetaKeywords.DetectUrls = False
        Me.rtxtMetaKeywords.Dock = System.Windows.Forms.DockStyle.Top
        Me.rtxtMetaKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtMetaKeywords.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rtxtMetaKeywords.Location = New System.Drawing.Point(2, 0)
        Me.rtxtMetaKeywords.Margin = New System.Windows.Forms.Padding(0)
        Me.rtxtMetaKeywords.MaxLength = 1000
        Me.rtxtMetaKeywords.Name = "rtxtMetaKeywords"
        Me.rtxtMetaKeywords.ReadOnly = True
        Me.rtxtMetaKeywords.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtxtMetaKeywords.Size = New System.Drawing.Size(264, 41)
        Me.rtxtMetaKeywords.TabIndex = 120
        Me.rtxtMetaKeywords.Text = ""
        '
        'lblContentsSpacer
        '
        Me.lblContentsSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblContentsSpacer.Location = New System.Drawing.Point(9, 296)
        Me.lblContentsSpacer.Name = "lblContentsSpacer"
        Me.lblContentsSpacer.Size = New System.Drawing.Size(282, 8)
        Me.lblContentsSpacer.TabIndex = 140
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
        Me.tblStats.Controls.Add(Me.Label3, 2, 0)
        Me.tblStats.Controls.Add(Me.lblMetaKeywordsInBody, 1, 6)
        Me.tblStats.Controls.Add(Me.lblWCActual, 1, 1)
        Me.tblStats.Controls.Add(Me.lblWCRecommended, 2, 1)
        Me.tblStats.Controls.Add(Me.lblKWPRecommended, 2, 5)
        Me.tblStats.Controls.Add(Me.lblKWPActual, 1, 5)
        Me.tblStats.Controls.Add(Me.lblCCActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblCCRecommended, 2, 2)
        Me.tblStats.Controls.Add(Me.lblKWDRecommended, 2, 4)
        Me.tblStats.Controls.Add(Me.lblKWFActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblKWDActual, 1, 4)
        Me.tblStats.Controls.Add(Me.lblKWFRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.lblMetaKeywordsInBodyRecommended, 2, 6)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 18)
        Me.tblStats.Name = "tblStats"
        Me.tblStats.RowCount = 7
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
        Me.tblStats.Size = New System.Drawing.Size(266, 140)
        Me.tblStats.TabIndex = 112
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
        Me.LinkLabel1.Size = New System.Drawing.Size(75, 13)
        Me.LinkLabel1.TabIndex = 113
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "keywords_in_body"
        Me.LinkLabel1.Text = "Found in Body"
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
        Me.linkKeyword_Prominence.TabIndex = 117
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
        Me.linkKeyword_Density.TabIndex = 116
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
        Me.linkKeyword_Frequency.TabIndex = 115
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
        Me.linkCharacter_Count.TabIndex = 114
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
        Me.linkWord_Count.TabIndex = 113
        Me.linkWord_Count.TabStop = True
        Me.linkWord_Count.Tag = "word_count"
        Me.linkWord_Count.Text = "Word Count"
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
        'lblMetaKeywordsInBody
        '
        Me.lblMetaKeywordsInBody.AutoSize = True
        Me.lblMetaKeywordsInBody.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblMetaKeywordsInBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetaKeywordsInBody.Location = New System.Drawing.Point(156, 120)
        Me.lblMetaKeywordsInBody.Name = "lblMetaKeywordsInBody"
        Me.lblMetaKeywordsInBody.Size = New System.Drawing.Size(19, 20)
        Me.lblMetaKeywordsInBody.TabIndex = 81
        Me.lblMetaKeywordsInBody.Text = "__"
        Me.lblMetaKeywordsInBody.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'lblMetaKeywordsInBodyRecommended
        '
        Me.lblMetaKeywordsInBodyRecommended.AutoSize = True
        Me.lblMetaKeywordsInBodyRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblMetaKeywordsInBodyRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetaKeywordsInBodyRecommended.Location = New System.Drawing.Point(246, 120)
        Me.lblMetaKeywordsInBodyRecommended.Name = "lblMetaKeywordsInBodyRecommended"
        Me.lblMetaKeywordsInBodyRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblMetaKeywordsInBodyRecommended.TabIndex = 118
        Me.lblMetaKeywordsInBodyRecommended.Text = "__"
        Me.lblMetaKeywordsInBodyRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gboxAnalysis
        '
        Me.gboxAnalysis.AutoSize = True
        Me.gboxAnalysis.Controls.Add(Me.tblStats)
        Me.gboxAnalysis.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxAnalysis.ForeColor = System.Drawing.Color.Black
        Me.gboxAnalysis.Location = New System.Drawing.Point(9, 304)
        Me.gboxAnalysis.Name = "gboxAnalysis"
        Me.gboxAnalysis.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.gboxAnalysis.Size = New System.Drawing.Size(282, 163)
        Me.gboxAnalysis.TabIndex = 139
        Me.gboxAnalysis.TabStop = False
        Me.gboxAnalysis.Text = " Analysis "
        Me.gboxAnalysis.Visible = False
        '
        'msgctrlNoSeoControl
        '
        Me.msgctrlNoSeoControl.AutoSize = True
        Me.msgctrlNoSeoControl.BackColor = System.Drawing.Color.Transparent
        Me.msgctrlNoSeoControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.msgctrlNoSeoControl.ForeColor = System.Drawing.Color.Black
        Me.msgctrlNoSeoControl.GroupboxHeading = ""
        Me.msgctrlNoSeoControl.Heading = "Enable Meta Keyword Editing"
        Me.msgctrlNoSeoControl.Image = SelvaZa.SEOInformer.MessageControl.Images.tip
        Me.msgctrlNoSeoControl.LinkHelpText = "Learn More"
        Me.msgctrlNoSeoControl.LinkHelpTopic = "install_seo_control"
        Me.msgctrlNoSeoControl.LinkType = SelvaZa.SEOInformer.MessageControl.HelpLinkType.learnMore
        Me.msgctrlNoSeoControl.Location = New System.Drawing.Point(9, 467)
        Me.msgctrlNoSeoControl.Margin = New System.Windows.Forms.Padding(0)
        Me.msgctrlNoSeoControl.Message = "Add an Seo Informer control to this page (or its associated Master Page) to enabl" & _
            "e editing from this dialog."
        Me.msgctrlNoSeoControl.MessageColor = System.Drawing.Color.Black
        Me.msgctrlNoSeoControl.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgctrlNoSeoControl.MinimumMessageLines = 3
        Me.msgctrlNoSeoControl.Name = "msgctrlNoSeoControl"
        Me.msgctrlNoSeoControl.Size = New System.Drawing.Size(282, 131)
        Me.msgctrlNoSeoControl.TabIndex = 143
        '
        'lblAlertSpacer
        '
        Me.lblAlertSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAlertSpacer.Location = New System.Drawing.Point(9, 157)
        Me.lblAlertSpacer.Name = "lblAlertSpacer"
        Me.lblAlertSpacer.Size = New System.Drawing.Size(282, 8)
        Me.lblAlertSpacer.TabIndex = 144
        '
        'msgctrlAlert
        '
        Me.msgctrlAlert.AutoSize = True
        Me.msgctrlAlert.BackColor = System.Drawing.Color.Transparent
        Me.msgctrlAlert.Dock = System.Windows.Forms.DockStyle.Top
        Me.msgctrlAlert.ForeColor = System.Drawing.Color.Black
        Me.msgctrlAlert.GroupboxHeading = " Alert "
        Me.msgctrlAlert.Heading = "No Meta Keywords"
        Me.msgctrlAlert.Image = SelvaZa.SEOInformer.MessageControl.Images.warning
        Me.msgctrlAlert.LinkHelpText = "Learn More"
        Me.msgctrlAlert.LinkHelpTopic = "meta_keywords"
        Me.msgctrlAlert.LinkType = SelvaZa.SEOInformer.MessageControl.HelpLinkType.learnMore
        Me.msgctrlAlert.Location = New System.Drawing.Point(9, 165)
        Me.msgctrlAlert.Margin = New System.Windows.Forms.Padding(0)
        Me.msgctrlAlert.Message = "In order to achieve top rankings, it is recommended that you create meta keywords" & _
            " for this page."
        Me.msgctrlAlert.MessageColor = System.Drawing.Color.Black
        Me.msgctrlAlert.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgctrlAlert.MinimumMessageLines = 3
        Me.msgctrlAlert.Name = "msgctrlAlert"
        Me.msgctrlAlert.Size = New System.Drawing.Size(282, 131)
        Me.msgctrlAlert.TabIndex = 141
        '
        'TaskPaneMetaKeywords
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
        Me.Name = "TaskPaneMetaKeywords"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(300, 632)
        Me.gboxContents.ResumeLayout(False)
        Me.gboxContents.PerformLayout()
        Me.pnlSpacer.ResumeLayout(False)
        Me.pnlSpacer.PerformLayout()
        Me.pnlHasMetaDesc.ResumeLayout(False)
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.gboxAnalysis.ResumeLayout(False)
        Me.gboxAnalysis.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSpacer As System.Windows.Forms.Panel
    Friend WithEvents lnkLearnMore As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNoSeoControl As System.Windows.Forms.Label
    Friend WithEvents pnlHasMetaDesc As System.Windows.Forms.Panel
    Friend WithEvents lnkEditKeywords As System.Windows.Forms.LinkLabel
    Friend WithEvents rtxtMetaKeywords As System.Windows.Forms.RichTextBox
    Friend WithEvents lblContentsSpacer As System.Windows.Forms.Label
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Prominence As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkWord_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMetaKeywordsInBody As System.Windows.Forms.Label
    Friend WithEvents lblWCActual As System.Windows.Forms.Label
    Friend WithEvents lblWCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWPActual As System.Windows.Forms.Label
    Friend WithEvents lblCCActual As System.Windows.Forms.Label
    Friend WithEvents lblCCRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents lblMetaKeywordsInBodyRecommended As System.Windows.Forms.Label
    Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents msgctrlNoSeoControl As SelvaZa.SEOInformer.MessageControl
    Friend WithEvents lblAlertSpacer As System.Windows.Forms.Label
    Friend WithEvents msgctrlAlert As SelvaZa.SEOInformer.MessageControl

End Class
