<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneLinking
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
        Me.gboxContents = New System.Windows.Forms.GroupBox()
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel()
        Me.linkWord_Count = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblOutboundKWFRecommended = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.linkKeyword_Density = New System.Windows.Forms.LinkLabel()
        Me.lblInternalKWDActual = New System.Windows.Forms.Label()
        Me.lblOutboundKWDRecommended = New System.Windows.Forms.Label()
        Me.lblOutboundKWFActual = New System.Windows.Forms.Label()
        Me.lblInternalKWDRecommended = New System.Windows.Forms.Label()
        Me.lblOutboundKWDActual = New System.Windows.Forms.Label()
        Me.lblInternalKWFActual = New System.Windows.Forms.Label()
        Me.lblInternalKWFRecommended = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblInternalLinkCountActual = New System.Windows.Forms.Label()
        Me.lblOutboundLinkCountActual = New System.Windows.Forms.Label()
        Me.lblTotalLinkCountActual = New System.Windows.Forms.Label()
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel()
        Me.lblInternalLinkCountRecommended = New System.Windows.Forms.Label()
        Me.lblOutboundLinkCountRecommended = New System.Windows.Forms.Label()
        Me.lblTotalLinkCountRecommended = New System.Windows.Forms.Label()
        Me.msgctrlAlert = New MessageControl()
        Me.gboxContents.SuspendLayout()
        Me.tblStats.SuspendLayout()
        Me.SuspendLayout()
        '
        'gboxContents
        '
        Me.gboxContents.AutoSize = True
        Me.gboxContents.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gboxContents.Controls.Add(Me.tblStats)
        Me.gboxContents.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxContents.ForeColor = System.Drawing.Color.Black
        Me.gboxContents.Location = New System.Drawing.Point(9, 8)
        Me.gboxContents.Name = "gboxContents"
        Me.gboxContents.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.gboxContents.Size = New System.Drawing.Size(283, 243)
        Me.gboxContents.TabIndex = 112
        Me.gboxContents.TabStop = False
        Me.gboxContents.Text = " Analysis "
        '
        'tblStats
        '
        Me.tblStats.AutoSize = True
        Me.tblStats.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tblStats.BackColor = System.Drawing.Color.Transparent
        Me.tblStats.ColumnCount = 4
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 123.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tblStats.Controls.Add(Me.LinkLabel3, 0, 10)
        Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 9)
        Me.tblStats.Controls.Add(Me.linkWord_Count, 0, 8)
        Me.tblStats.Controls.Add(Me.Label1, 1, 0)
        Me.tblStats.Controls.Add(Me.Label3, 2, 0)
        Me.tblStats.Controls.Add(Me.LinkLabel1, 0, 6)
        Me.tblStats.Controls.Add(Me.lblOutboundKWFRecommended, 2, 6)
        Me.tblStats.Controls.Add(Me.LinkLabel2, 0, 5)
        Me.tblStats.Controls.Add(Me.linkKeyword_Density, 0, 2)
        Me.tblStats.Controls.Add(Me.lblInternalKWDActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblOutboundKWDRecommended, 2, 5)
        Me.tblStats.Controls.Add(Me.lblOutboundKWFActual, 1, 6)
        Me.tblStats.Controls.Add(Me.lblInternalKWDRecommended, 2, 2)
        Me.tblStats.Controls.Add(Me.lblOutboundKWDActual, 1, 5)
        Me.tblStats.Controls.Add(Me.lblInternalKWFActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblInternalKWFRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.Label10, 0, 1)
        Me.tblStats.Controls.Add(Me.Label2, 0, 4)
        Me.tblStats.Controls.Add(Me.Label6, 0, 7)
        Me.tblStats.Controls.Add(Me.lblInternalLinkCountActual, 1, 8)
        Me.tblStats.Controls.Add(Me.lblOutboundLinkCountActual, 1, 9)
        Me.tblStats.Controls.Add(Me.lblTotalLinkCountActual, 1, 10)
        Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
        Me.tblStats.Controls.Add(Me.lblInternalLinkCountRecommended, 2, 8)
        Me.tblStats.Controls.Add(Me.lblOutboundLinkCountRecommended, 2, 9)
        Me.tblStats.Controls.Add(Me.lblTotalLinkCountRecommended, 2, 10)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 18)
        Me.tblStats.Name = "tblStats"
        Me.tblStats.RowCount = 11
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
        Me.tblStats.Size = New System.Drawing.Size(267, 220)
        Me.tblStats.TabIndex = 112
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel3.Location = New System.Drawing.Point(0, 200)
        Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(31, 13)
        Me.LinkLabel3.TabIndex = 114
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Tag = "total_links"
        Me.LinkLabel3.Text = "Total"
        '
        'linkCharacter_Count
        '
        Me.linkCharacter_Count.AutoSize = True
        Me.linkCharacter_Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkCharacter_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkCharacter_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkCharacter_Count.Location = New System.Drawing.Point(0, 180)
        Me.linkCharacter_Count.Margin = New System.Windows.Forms.Padding(0)
        Me.linkCharacter_Count.Name = "linkCharacter_Count"
        Me.linkCharacter_Count.Size = New System.Drawing.Size(47, 13)
        Me.linkCharacter_Count.TabIndex = 113
        Me.linkCharacter_Count.TabStop = True
        Me.linkCharacter_Count.Tag = "outbound_links"
        Me.linkCharacter_Count.Text = "Outbound"
        '
        'linkWord_Count
        '
        Me.linkWord_Count.AutoSize = True
        Me.linkWord_Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkWord_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkWord_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkWord_Count.Location = New System.Drawing.Point(0, 160)
        Me.linkWord_Count.Margin = New System.Windows.Forms.Padding(0)
        Me.linkWord_Count.Name = "linkWord_Count"
        Me.linkWord_Count.Size = New System.Drawing.Size(45, 13)
        Me.linkWord_Count.TabIndex = 112
        Me.linkWord_Count.TabStop = True
        Me.linkWord_Count.Tag = "internal_links"
        Me.linkWord_Count.Text = "Internal"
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
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 120)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(103, 13)
        Me.LinkLabel1.TabIndex = 114
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "keyword_frequency"
        Me.LinkLabel1.Text = "Keyword Frequency"
        '
        'lblOutboundKWFRecommended
        '
        Me.lblOutboundKWFRecommended.AutoSize = True
        Me.lblOutboundKWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblOutboundKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutboundKWFRecommended.Location = New System.Drawing.Point(246, 120)
        Me.lblOutboundKWFRecommended.Name = "lblOutboundKWFRecommended"
        Me.lblOutboundKWFRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblOutboundKWFRecommended.TabIndex = 62
        Me.lblOutboundKWFRecommended.Text = "__"
        Me.lblOutboundKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 100)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(88, 13)
        Me.LinkLabel2.TabIndex = 115
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Tag = "keyword_density"
        Me.LinkLabel2.Text = "Keyword Density"
        '
        'linkKeyword_Density
        '
        Me.linkKeyword_Density.AutoSize = True
        Me.linkKeyword_Density.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Density.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Density.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Density.Location = New System.Drawing.Point(0, 40)
        Me.linkKeyword_Density.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_Density.Name = "linkKeyword_Density"
        Me.linkKeyword_Density.Size = New System.Drawing.Size(88, 13)
        Me.linkKeyword_Density.TabIndex = 115
        Me.linkKeyword_Density.TabStop = True
        Me.linkKeyword_Density.Tag = "keyword_density"
        Me.linkKeyword_Density.Text = "Keyword Density"
        '
        'lblInternalKWDActual
        '
        Me.lblInternalKWDActual.AutoSize = True
        Me.lblInternalKWDActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInternalKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternalKWDActual.Location = New System.Drawing.Point(156, 40)
        Me.lblInternalKWDActual.Name = "lblInternalKWDActual"
        Me.lblInternalKWDActual.Size = New System.Drawing.Size(19, 20)
        Me.lblInternalKWDActual.TabIndex = 15
        Me.lblInternalKWDActual.Text = "__"
        Me.lblInternalKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutboundKWDRecommended
        '
        Me.lblOutboundKWDRecommended.AutoSize = True
        Me.lblOutboundKWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblOutboundKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutboundKWDRecommended.Location = New System.Drawing.Point(246, 100)
        Me.lblOutboundKWDRecommended.Name = "lblOutboundKWDRecommended"
        Me.lblOutboundKWDRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblOutboundKWDRecommended.TabIndex = 61
        Me.lblOutboundKWDRecommended.Text = "__"
        Me.lblOutboundKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutboundKWFActual
        '
        Me.lblOutboundKWFActual.AutoSize = True
        Me.lblOutboundKWFActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblOutboundKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutboundKWFActual.Location = New System.Drawing.Point(156, 120)
        Me.lblOutboundKWFActual.Name = "lblOutboundKWFActual"
        Me.lblOutboundKWFActual.Size = New System.Drawing.Size(19, 20)
        Me.lblOutboundKWFActual.TabIndex = 58
        Me.lblOutboundKWFActual.Text = "__"
        Me.lblOutboundKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInternalKWDRecommended
        '
        Me.lblInternalKWDRecommended.AutoSize = True
        Me.lblInternalKWDRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInternalKWDRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternalKWDRecommended.Location = New System.Drawing.Point(246, 40)
        Me.lblInternalKWDRecommended.Name = "lblInternalKWDRecommended"
        Me.lblInternalKWDRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblInternalKWDRecommended.TabIndex = 19
        Me.lblInternalKWDRecommended.Text = "__"
        Me.lblInternalKWDRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutboundKWDActual
        '
        Me.lblOutboundKWDActual.AutoSize = True
        Me.lblOutboundKWDActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblOutboundKWDActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutboundKWDActual.Location = New System.Drawing.Point(156, 100)
        Me.lblOutboundKWDActual.Name = "lblOutboundKWDActual"
        Me.lblOutboundKWDActual.Size = New System.Drawing.Size(19, 20)
        Me.lblOutboundKWDActual.TabIndex = 57
        Me.lblOutboundKWDActual.Text = "__"
        Me.lblOutboundKWDActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInternalKWFActual
        '
        Me.lblInternalKWFActual.AutoSize = True
        Me.lblInternalKWFActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInternalKWFActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternalKWFActual.Location = New System.Drawing.Point(156, 60)
        Me.lblInternalKWFActual.Name = "lblInternalKWFActual"
        Me.lblInternalKWFActual.Size = New System.Drawing.Size(19, 20)
        Me.lblInternalKWFActual.TabIndex = 16
        Me.lblInternalKWFActual.Text = "__"
        Me.lblInternalKWFActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInternalKWFRecommended
        '
        Me.lblInternalKWFRecommended.AutoSize = True
        Me.lblInternalKWFRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInternalKWFRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternalKWFRecommended.Location = New System.Drawing.Point(246, 60)
        Me.lblInternalKWFRecommended.Name = "lblInternalKWFRecommended"
        Me.lblInternalKWFRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblInternalKWFRecommended.TabIndex = 20
        Me.lblInternalKWFRecommended.Text = "__"
        Me.lblInternalKWFRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(0, 20)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 20)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Internal Link Text"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 80)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 20)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Outbound Link Text"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(0, 140)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 20)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "# Links"
        '
        'lblInternalLinkCountActual
        '
        Me.lblInternalLinkCountActual.AutoSize = True
        Me.lblInternalLinkCountActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInternalLinkCountActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternalLinkCountActual.Location = New System.Drawing.Point(156, 160)
        Me.lblInternalLinkCountActual.Name = "lblInternalLinkCountActual"
        Me.lblInternalLinkCountActual.Size = New System.Drawing.Size(19, 20)
        Me.lblInternalLinkCountActual.TabIndex = 93
        Me.lblInternalLinkCountActual.Text = "__"
        Me.lblInternalLinkCountActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutboundLinkCountActual
        '
        Me.lblOutboundLinkCountActual.AutoSize = True
        Me.lblOutboundLinkCountActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblOutboundLinkCountActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutboundLinkCountActual.Location = New System.Drawing.Point(156, 180)
        Me.lblOutboundLinkCountActual.Name = "lblOutboundLinkCountActual"
        Me.lblOutboundLinkCountActual.Size = New System.Drawing.Size(19, 20)
        Me.lblOutboundLinkCountActual.TabIndex = 94
        Me.lblOutboundLinkCountActual.Text = "__"
        Me.lblOutboundLinkCountActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalLinkCountActual
        '
        Me.lblTotalLinkCountActual.AutoSize = True
        Me.lblTotalLinkCountActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotalLinkCountActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalLinkCountActual.Location = New System.Drawing.Point(156, 200)
        Me.lblTotalLinkCountActual.Name = "lblTotalLinkCountActual"
        Me.lblTotalLinkCountActual.Size = New System.Drawing.Size(19, 20)
        Me.lblTotalLinkCountActual.TabIndex = 95
        Me.lblTotalLinkCountActual.Text = "__"
        Me.lblTotalLinkCountActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'linkKeyword_Frequency
        '
        Me.linkKeyword_Frequency.AutoSize = True
        Me.linkKeyword_Frequency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkKeyword_Frequency.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Frequency.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Frequency.Location = New System.Drawing.Point(0, 60)
        Me.linkKeyword_Frequency.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_Frequency.Name = "linkKeyword_Frequency"
        Me.linkKeyword_Frequency.Size = New System.Drawing.Size(103, 13)
        Me.linkKeyword_Frequency.TabIndex = 114
        Me.linkKeyword_Frequency.TabStop = True
        Me.linkKeyword_Frequency.Tag = "keyword_frequency"
        Me.linkKeyword_Frequency.Text = "Keyword Frequency"
        '
        'lblInternalLinkCountRecommended
        '
        Me.lblInternalLinkCountRecommended.AutoSize = True
        Me.lblInternalLinkCountRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblInternalLinkCountRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternalLinkCountRecommended.Location = New System.Drawing.Point(246, 160)
        Me.lblInternalLinkCountRecommended.Name = "lblInternalLinkCountRecommended"
        Me.lblInternalLinkCountRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblInternalLinkCountRecommended.TabIndex = 116
        Me.lblInternalLinkCountRecommended.Text = "__"
        Me.lblInternalLinkCountRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOutboundLinkCountRecommended
        '
        Me.lblOutboundLinkCountRecommended.AutoSize = True
        Me.lblOutboundLinkCountRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblOutboundLinkCountRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutboundLinkCountRecommended.Location = New System.Drawing.Point(246, 180)
        Me.lblOutboundLinkCountRecommended.Name = "lblOutboundLinkCountRecommended"
        Me.lblOutboundLinkCountRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblOutboundLinkCountRecommended.TabIndex = 117
        Me.lblOutboundLinkCountRecommended.Text = "__"
        Me.lblOutboundLinkCountRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalLinkCountRecommended
        '
        Me.lblTotalLinkCountRecommended.AutoSize = True
        Me.lblTotalLinkCountRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTotalLinkCountRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalLinkCountRecommended.Location = New System.Drawing.Point(246, 200)
        Me.lblTotalLinkCountRecommended.Name = "lblTotalLinkCountRecommended"
        Me.lblTotalLinkCountRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblTotalLinkCountRecommended.TabIndex = 118
        Me.lblTotalLinkCountRecommended.Text = "__"
        Me.lblTotalLinkCountRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'msgctrlAlert
        '
        Me.msgctrlAlert.AutoSize = True
        Me.msgctrlAlert.BackColor = System.Drawing.Color.Transparent
        Me.msgctrlAlert.Dock = System.Windows.Forms.DockStyle.Top
        Me.msgctrlAlert.ForeColor = System.Drawing.Color.Black
        Me.msgctrlAlert.GroupboxHeading = " Alert "
        Me.msgctrlAlert.Heading = "Linking"
        Me.msgctrlAlert.Image = MessageControl.Images.warning
        Me.msgctrlAlert.LinkHelpText = Nothing
        Me.msgctrlAlert.LinkHelpTopic = Nothing
        Me.msgctrlAlert.LinkType = MessageControl.HelpLinkType.learnMore
        Me.msgctrlAlert.Location = New System.Drawing.Point(9, 251)
        Me.msgctrlAlert.Margin = New System.Windows.Forms.Padding(0)
        Me.msgctrlAlert.Message = ""
        Me.msgctrlAlert.MessageColor = System.Drawing.Color.Black
        Me.msgctrlAlert.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgctrlAlert.Name = "msgctrlAlert"
        Me.msgctrlAlert.Size = New System.Drawing.Size(283, 84)
        Me.msgctrlAlert.TabIndex = 113
        Me.msgctrlAlert.Visible = False
        '
        'TaskPaneLinking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.msgctrlAlert)
        Me.Controls.Add(Me.gboxContents)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "TaskPaneLinking"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(301, 343)
        Me.gboxContents.ResumeLayout(False)
        Me.gboxContents.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxContents As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents linkWord_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblOutboundKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkKeyword_Density As System.Windows.Forms.LinkLabel
    Friend WithEvents lblInternalKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblOutboundKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents lblOutboundKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblInternalKWDRecommended As System.Windows.Forms.Label
    Friend WithEvents lblOutboundKWDActual As System.Windows.Forms.Label
    Friend WithEvents lblInternalKWFActual As System.Windows.Forms.Label
    Friend WithEvents lblInternalKWFRecommended As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblInternalLinkCountActual As System.Windows.Forms.Label
    Friend WithEvents lblOutboundLinkCountActual As System.Windows.Forms.Label
    Friend WithEvents lblTotalLinkCountActual As System.Windows.Forms.Label
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents lblInternalLinkCountRecommended As System.Windows.Forms.Label
    Friend WithEvents lblOutboundLinkCountRecommended As System.Windows.Forms.Label
    Friend WithEvents lblTotalLinkCountRecommended As System.Windows.Forms.Label
    Friend WithEvents msgctrlAlert As MessageControl

End Class
