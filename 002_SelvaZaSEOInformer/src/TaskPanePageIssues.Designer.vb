<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPanePageIssues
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
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.linkKeyword_Frequency = New System.Windows.Forms.LinkLabel
        Me.linkCharacter_Count = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblIsStopWordRecommended = New System.Windows.Forms.Label
        Me.lblHasControlsActual = New System.Windows.Forms.Label
        Me.lblIsStopWordActual = New System.Windows.Forms.Label
        Me.lblHasControlsRecommended = New System.Windows.Forms.Label
        Me.lblHasTinyTextRecommended = New System.Windows.Forms.Label
        Me.lblHasCSSInSeparateFileActual = New System.Windows.Forms.Label
        Me.lblHasTinyTextActual = New System.Windows.Forms.Label
        Me.lblHasCSSInSeparateFileRecommended = New System.Windows.Forms.Label
        Me.lblHasKeywordRepeatsRecommended = New System.Windows.Forms.Label
        Me.lblHasFramesActual = New System.Windows.Forms.Label
        Me.lblHasKeywordRepeatsActual = New System.Windows.Forms.Label
        Me.lblHasInternalVBScriptRecommended = New System.Windows.Forms.Label
        Me.lblHasFramesRecommended = New System.Windows.Forms.Label
        Me.lblHasInternalJavaScriptRecommended = New System.Windows.Forms.Label
        Me.lblHasInternalVBScriptActual = New System.Windows.Forms.Label
        Me.lblHasInternalJavaScriptActual = New System.Windows.Forms.Label
        Me.lblKeyword = New System.Windows.Forms.Label
        Me.lblHtmlCoding = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.gboxAnalysis.Size = New System.Drawing.Size(316, 263)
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
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tblStats.Controls.Add(Me.LinkLabel8, 0, 11)
        Me.tblStats.Controls.Add(Me.LinkLabel6, 0, 9)
        Me.tblStats.Controls.Add(Me.LinkLabel4, 0, 8)
        Me.tblStats.Controls.Add(Me.LinkLabel3, 0, 6)
        Me.tblStats.Controls.Add(Me.LinkLabel2, 0, 5)
        Me.tblStats.Controls.Add(Me.LinkLabel1, 0, 4)
        Me.tblStats.Controls.Add(Me.linkKeyword_Frequency, 0, 3)
        Me.tblStats.Controls.Add(Me.linkCharacter_Count, 0, 2)
        Me.tblStats.Controls.Add(Me.Label1, 1, 0)
        Me.tblStats.Controls.Add(Me.Label3, 2, 0)
        Me.tblStats.Controls.Add(Me.lblIsStopWordRecommended, 2, 11)
        Me.tblStats.Controls.Add(Me.lblHasControlsActual, 1, 2)
        Me.tblStats.Controls.Add(Me.lblIsStopWordActual, 1, 11)
        Me.tblStats.Controls.Add(Me.lblHasControlsRecommended, 2, 2)
        Me.tblStats.Controls.Add(Me.lblHasTinyTextRecommended, 2, 9)
        Me.tblStats.Controls.Add(Me.lblHasCSSInSeparateFileActual, 1, 3)
        Me.tblStats.Controls.Add(Me.lblHasTinyTextActual, 1, 9)
        Me.tblStats.Controls.Add(Me.lblHasCSSInSeparateFileRecommended, 2, 3)
        Me.tblStats.Controls.Add(Me.lblHasKeywordRepeatsRecommended, 2, 8)
        Me.tblStats.Controls.Add(Me.lblHasFramesActual, 1, 4)
        Me.tblStats.Controls.Add(Me.lblHasKeywordRepeatsActual, 1, 8)
        Me.tblStats.Controls.Add(Me.lblHasInternalVBScriptRecommended, 2, 6)
        Me.tblStats.Controls.Add(Me.lblHasFramesRecommended, 2, 4)
        Me.tblStats.Controls.Add(Me.lblHasInternalJavaScriptRecommended, 2, 5)
        Me.tblStats.Controls.Add(Me.lblHasInternalVBScriptActual, 1, 6)
        Me.tblStats.Controls.Add(Me.lblHasInternalJavaScriptActual, 1, 5)
        Me.tblStats.Controls.Add(Me.lblKeyword, 0, 10)
        Me.tblStats.Controls.Add(Me.lblHtmlCoding, 0, 1)
        Me.tblStats.Controls.Add(Me.Label2, 0, 7)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 18)
        Me.tblStats.Margin = New System.Windows.Forms.Padding(0)
        Me.tblStats.Name = "tblStats"
        Me.tblStats.RowCount = 12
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
        Me.tblStats.Size = New System.Drawing.Size(300, 240)
        Me.tblStats.TabIndex = 107
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel8.Location = New System.Drawing.Point(0, 220)
        Me.LinkLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(119, 20)
        Me.LinkLabel8.TabIndex = 110
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Tag = "keyword_contains_stop_words"
        Me.LinkLabel8.Text = "Contains Stop Words"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel6.Location = New System.Drawing.Point(0, 180)
        Me.LinkLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(119, 20)
        Me.LinkLabel6.TabIndex = 108
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Tag = "tiny_text"
        Me.LinkLabel6.Text = "Tiny Text"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel4.Location = New System.Drawing.Point(0, 160)
        Me.LinkLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(119, 20)
        Me.LinkLabel4.TabIndex = 111
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Tag = "keyword_repeats"
        Me.LinkLabel4.Text = "Keyword Repeats"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel3.Location = New System.Drawing.Point(0, 120)
        Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(119, 20)
        Me.LinkLabel3.TabIndex = 110
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Tag = "internal_script"
        Me.LinkLabel3.Text = "Internal VB Script"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 100)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(119, 20)
        Me.LinkLabel2.TabIndex = 109
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Tag = "internal_script"
        Me.LinkLabel2.Text = "Internal JavaScript"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 80)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(119, 20)
        Me.LinkLabel1.TabIndex = 108
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "has_frames"
        Me.LinkLabel1.Text = "Has Frames"
        '
        'linkKeyword_Frequency
        '
        Me.linkKeyword_Frequency.AutoSize = True
        Me.linkKeyword_Frequency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkKeyword_Frequency.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkKeyword_Frequency.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkKeyword_Frequency.Location = New System.Drawing.Point(0, 60)
        Me.linkKeyword_Frequency.Margin = New System.Windows.Forms.Padding(0)
        Me.linkKeyword_Frequency.Name = "linkKeyword_Frequency"
        Me.linkKeyword_Frequency.Size = New System.Drawing.Size(119, 20)
        Me.linkKeyword_Frequency.TabIndex = 110
        Me.linkKeyword_Frequency.TabStop = True
        Me.linkKeyword_Frequency.Tag = "css_in_separate_file"
        Me.linkKeyword_Frequency.Text = "CSS in Separate File"
        '
        'linkCharacter_Count
        '
        Me.linkCharacter_Count.AutoSize = True
        Me.linkCharacter_Count.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linkCharacter_Count.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linkCharacter_Count.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkCharacter_Count.Location = New System.Drawing.Point(0, 40)
        Me.linkCharacter_Count.Margin = New System.Windows.Forms.Padding(0)
        Me.linkCharacter_Count.Name = "linkCharacter_Count"
        Me.linkCharacter_Count.Size = New System.Drawing.Size(119, 20)
        Me.linkCharacter_Count.TabIndex = 109
        Me.linkCharacter_Count.TabStop = True
        Me.linkCharacter_Count.Tag = "has_controls"
        Me.linkCharacter_Count.Text = "Has Controls"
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
        'lblIsStopWordRecommended
        '
        Me.lblIsStopWordRecommended.AutoSize = True
        Me.lblIsStopWordRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblIsStopWordRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsStopWordRecommended.Location = New System.Drawing.Point(246, 220)
        Me.lblIsStopWordRecommended.Name = "lblIsStopWordRecommended"
        Me.lblIsStopWordRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblIsStopWordRecommended.TabIndex = 77
        Me.lblIsStopWordRecommended.Text = "__"
        Me.lblIsStopWordRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasControlsActual
        '
        Me.lblHasControlsActual.AutoSize = True
        Me.lblHasControlsActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasControlsActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasControlsActual.Location = New System.Drawing.Point(156, 40)
        Me.lblHasControlsActual.Name = "lblHasControlsActual"
        Me.lblHasControlsActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasControlsActual.TabIndex = 16
        Me.lblHasControlsActual.Tag = "hasControls"
        Me.lblHasControlsActual.Text = "__"
        Me.lblHasControlsActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIsStopWordActual
        '
        Me.lblIsStopWordActual.AutoSize = True
        Me.lblIsStopWordActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblIsStopWordActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsStopWordActual.Location = New System.Drawing.Point(156, 220)
        Me.lblIsStopWordActual.Name = "lblIsStopWordActual"
        Me.lblIsStopWordActual.Size = New System.Drawing.Size(19, 20)
        Me.lblIsStopWordActual.TabIndex = 76
        Me.lblIsStopWordActual.Text = "__"
        Me.lblIsStopWordActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasControlsRecommended
        '
        Me.lblHasControlsRecommended.AutoSize = True
        Me.lblHasControlsRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasControlsRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasControlsRecommended.Location = New System.Drawing.Point(246, 40)
        Me.lblHasControlsRecommended.Name = "lblHasControlsRecommended"
        Me.lblHasControlsRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasControlsRecommended.TabIndex = 20
        Me.lblHasControlsRecommended.Text = "__"
        Me.lblHasControlsRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasTinyTextRecommended
        '
        Me.lblHasTinyTextRecommended.AutoSize = True
        Me.lblHasTinyTextRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasTinyTextRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasTinyTextRecommended.Location = New System.Drawing.Point(246, 180)
        Me.lblHasTinyTextRecommended.Name = "lblHasTinyTextRecommended"
        Me.lblHasTinyTextRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasTinyTextRecommended.TabIndex = 70
        Me.lblHasTinyTextRecommended.Text = "__"
        Me.lblHasTinyTextRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasCSSInSeparateFileActual
        '
        Me.lblHasCSSInSeparateFileActual.AutoSize = True
        Me.lblHasCSSInSeparateFileActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasCSSInSeparateFileActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasCSSInSeparateFileActual.Location = New System.Drawing.Point(156, 60)
        Me.lblHasCSSInSeparateFileActual.Name = "lblHasCSSInSeparateFileActual"
        Me.lblHasCSSInSeparateFileActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasCSSInSeparateFileActual.TabIndex = 17
        Me.lblHasCSSInSeparateFileActual.Text = "__"
        Me.lblHasCSSInSeparateFileActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasTinyTextActual
        '
        Me.lblHasTinyTextActual.AutoSize = True
        Me.lblHasTinyTextActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasTinyTextActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasTinyTextActual.Location = New System.Drawing.Point(156, 180)
        Me.lblHasTinyTextActual.Name = "lblHasTinyTextActual"
        Me.lblHasTinyTextActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasTinyTextActual.TabIndex = 66
        Me.lblHasTinyTextActual.Text = "__"
        Me.lblHasTinyTextActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasCSSInSeparateFileRecommended
        '
        Me.lblHasCSSInSeparateFileRecommended.AutoSize = True
        Me.lblHasCSSInSeparateFileRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasCSSInSeparateFileRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasCSSInSeparateFileRecommended.Location = New System.Drawing.Point(246, 60)
        Me.lblHasCSSInSeparateFileRecommended.Name = "lblHasCSSInSeparateFileRecommended"
        Me.lblHasCSSInSeparateFileRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasCSSInSeparateFileRecommended.TabIndex = 21
        Me.lblHasCSSInSeparateFileRecommended.Text = "__"
        Me.lblHasCSSInSeparateFileRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasKeywordRepeatsRecommended
        '
        Me.lblHasKeywordRepeatsRecommended.AutoSize = True
        Me.lblHasKeywordRepeatsRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasKeywordRepeatsRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasKeywordRepeatsRecommended.Location = New System.Drawing.Point(246, 160)
        Me.lblHasKeywordRepeatsRecommended.Name = "lblHasKeywordRepeatsRecommended"
        Me.lblHasKeywordRepeatsRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasKeywordRepeatsRecommended.TabIndex = 63
        Me.lblHasKeywordRepeatsRecommended.Text = "__"
        Me.lblHasKeywordRepeatsRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasFramesActual
        '
        Me.lblHasFramesActual.AutoSize = True
        Me.lblHasFramesActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasFramesActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasFramesActual.Location = New System.Drawing.Point(156, 80)
        Me.lblHasFramesActual.Name = "lblHasFramesActual"
        Me.lblHasFramesActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasFramesActual.TabIndex = 56
        Me.lblHasFramesActual.Text = "__"
        Me.lblHasFramesActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasKeywordRepeatsActual
        '
        Me.lblHasKeywordRepeatsActual.AutoSize = True
        Me.lblHasKeywordRepeatsActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasKeywordRepeatsActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasKeywordRepeatsActual.Location = New System.Drawing.Point(156, 160)
        Me.lblHasKeywordRepeatsActual.Name = "lblHasKeywordRepeatsActual"
        Me.lblHasKeywordRepeatsActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasKeywordRepeatsActual.TabIndex = 59
        Me.lblHasKeywordRepeatsActual.Text = "__"
        Me.lblHasKeywordRepeatsActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasInternalVBScriptRecommended
        '
        Me.lblHasInternalVBScriptRecommended.AutoSize = True
        Me.lblHasInternalVBScriptRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasInternalVBScriptRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasInternalVBScriptRecommended.Location = New System.Drawing.Point(246, 120)
        Me.lblHasInternalVBScriptRecommended.Name = "lblHasInternalVBScriptRecommended"
        Me.lblHasInternalVBScriptRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasInternalVBScriptRecommended.TabIndex = 62
        Me.lblHasInternalVBScriptRecommended.Text = "__"
        Me.lblHasInternalVBScriptRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasFramesRecommended
        '
        Me.lblHasFramesRecommended.AutoSize = True
        Me.lblHasFramesRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasFramesRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasFramesRecommended.Location = New System.Drawing.Point(246, 80)
        Me.lblHasFramesRecommended.Name = "lblHasFramesRecommended"
        Me.lblHasFramesRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasFramesRecommended.TabIndex = 60
        Me.lblHasFramesRecommended.Text = "__"
        Me.lblHasFramesRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasInternalJavaScriptRecommended
        '
        Me.lblHasInternalJavaScriptRecommended.AutoSize = True
        Me.lblHasInternalJavaScriptRecommended.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasInternalJavaScriptRecommended.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasInternalJavaScriptRecommended.Location = New System.Drawing.Point(246, 100)
        Me.lblHasInternalJavaScriptRecommended.Name = "lblHasInternalJavaScriptRecommended"
        Me.lblHasInternalJavaScriptRecommended.Size = New System.Drawing.Size(19, 20)
        Me.lblHasInternalJavaScriptRecommended.TabIndex = 61
        Me.lblHasInternalJavaScriptRecommended.Text = "__"
        Me.lblHasInternalJavaScriptRecommended.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasInternalVBScriptActual
        '
        Me.lblHasInternalVBScriptActual.AutoSize = True
        Me.lblHasInternalVBScriptActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasInternalVBScriptActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasInternalVBScriptActual.Location = New System.Drawing.Point(156, 120)
        Me.lblHasInternalVBScriptActual.Name = "lblHasInternalVBScriptActual"
        Me.lblHasInternalVBScriptActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasInternalVBScriptActual.TabIndex = 58
        Me.lblHasInternalVBScriptActual.Text = "__"
        Me.lblHasInternalVBScriptActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHasInternalJavaScriptActual
        '
        Me.lblHasInternalJavaScriptActual.AutoSize = True
        Me.lblHasInternalJavaScriptActual.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHasInternalJavaScriptActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHasInternalJavaScriptActual.Location = New System.Drawing.Point(156, 100)
        Me.lblHasInternalJavaScriptActual.Name = "lblHasInternalJavaScriptActual"
        Me.lblHasInternalJavaScriptActual.Size = New System.Drawing.Size(19, 20)
        Me.lblHasInternalJavaScriptActual.TabIndex = 57
        Me.lblHasInternalJavaScriptActual.Text = "__"
        Me.lblHasInternalJavaScriptActual.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKeyword
        '
        Me.lblKeyword.AutoSize = True
        Me.lblKeyword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKeyword.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.lblKeyword.Location = New System.Drawing.Point(0, 200)
        Me.lblKeyword.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKeyword.Name = "lblKeyword"
        Me.lblKeyword.Size = New System.Drawing.Size(119, 20)
        Me.lblKeyword.TabIndex = 112
        Me.lblKeyword.Text = "Target Keyword"
        '
        'lblHtmlCoding
        '
        Me.lblHtmlCoding.AutoSize = True
        Me.lblHtmlCoding.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHtmlCoding.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHtmlCoding.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.lblHtmlCoding.Location = New System.Drawing.Point(0, 20)
        Me.lblHtmlCoding.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHtmlCoding.Name = "lblHtmlCoding"
        Me.lblHtmlCoding.Size = New System.Drawing.Size(119, 20)
        Me.lblHtmlCoding.TabIndex = 113
        Me.lblHtmlCoding.Text = "HTML/Coding"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 140)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 20)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "Spam"
        '
        'TaskPanePageIssues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxAnalysis)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "TaskPanePageIssues"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(334, 279)
        Me.gboxAnalysis.ResumeLayout(False)
        Me.gboxAnalysis.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCharacter_Count As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblIsStopWordRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasControlsActual As System.Windows.Forms.Label
    Friend WithEvents lblIsStopWordActual As System.Windows.Forms.Label
    Friend WithEvents lblHasControlsRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasTinyTextRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasTinyTextActual As System.Windows.Forms.Label
    Friend WithEvents lblHasKeywordRepeatsRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasFramesActual As System.Windows.Forms.Label
    Friend WithEvents lblHasKeywordRepeatsActual As System.Windows.Forms.Label
    Friend WithEvents lblHasInternalVBScriptRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasFramesRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasInternalJavaScriptRecommended As System.Windows.Forms.Label
    Friend WithEvents lblHasInternalVBScriptActual As System.Windows.Forms.Label
    Friend WithEvents lblHasInternalJavaScriptActual As System.Windows.Forms.Label
    Friend WithEvents linkKeyword_Frequency As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHasCSSInSeparateFileActual As System.Windows.Forms.Label
    Friend WithEvents lblHasCSSInSeparateFileRecommended As System.Windows.Forms.Label
    Friend WithEvents lblKeyword As System.Windows.Forms.Label
    Friend WithEvents lblHtmlCoding As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
