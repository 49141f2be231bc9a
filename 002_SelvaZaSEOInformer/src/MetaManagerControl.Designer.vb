<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MetaManagerControl
    Inherits System.Windows.Forms.UserControl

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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MetaManagerControl))
        Me.DataGridViewMetaTags = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCopyMetadata = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReassignMetadata = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearMetadata = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImportMetaData = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLoadStats = New System.Windows.Forms.ToolStripMenuItem
        Me.lblLine = New System.Windows.Forms.Label
        Me.pnlPageSelection = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tslblHeader = New System.Windows.Forms.ToolStripLabel
        Me.btnRefreshList = New System.Windows.Forms.ToolStripButton
        Me.lblBottom = New System.Windows.Forms.Label
        Me.lblRight = New System.Windows.Forms.Label
        Me.lblLeft = New System.Windows.Forms.Label
        Me.pnlDetails = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtOptimizationKeywords = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtUrl = New System.Windows.Forms.TextBox
        Me.lblDescriptionChars = New System.Windows.Forms.Label
        Me.lblPageTitle = New System.Windows.Forms.Label
        Me.lblTitleChars = New System.Windows.Forms.Label
        Me.lblKeywordsCount = New System.Windows.Forms.Label
        Me.txtPageTitle = New System.Windows.Forms.TextBox
        Me.lblKeywordsPrompt = New System.Windows.Forms.Label
        Me.lblMetaDescriptionPrompt = New System.Windows.Forms.Label
        Me.txtMetaKeywords = New System.Windows.Forms.TextBox
        Me.txtMetaDescription = New System.Windows.Forms.TextBox
        Me.ToolStripBrowser = New System.Windows.Forms.ToolStrip
        Me.btnLeft = New System.Windows.Forms.ToolStripButton
        Me.btnRight = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.btnHelp = New System.Windows.Forms.ToolStripButton
        Me.btnReassignMetadata = New System.Windows.Forms.ToolStripButton
        Me.btnCopyMetadata = New System.Windows.Forms.ToolStripButton
        Me.btnImportMetadata = New System.Windows.Forms.ToolStripButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        CType(Me.DataGridViewMetaTags, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlPageSelection.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlDetails.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStripBrowser.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewMetaTags
        '
        Me.DataGridViewMetaTags.AllowUserToAddRows = False
        Me.DataGridViewMetaTags.AllowUserToDeleteRows = False
        Me.DataGridViewMetaTags.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewMetaTags.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewMetaTags.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.MenuText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(193, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewMetaTags.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewMetaTags.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMetaTags.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridViewMetaTags.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(193, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewMetaTags.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewMetaTags.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewMetaTags.EnableHeadersVisualStyles = False
        Me.DataGridViewMetaTags.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridViewMetaTags.Location = New System.Drawing.Point(2, 26)
        Me.DataGridViewMetaTags.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewMetaTags.MultiSelect = False
        Me.DataGridViewMetaTags.Name = "DataGridViewMetaTags"
        Me.DataGridViewMetaTags.ReadOnly = True
        Me.DataGridViewMetaTags.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewMetaTags.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewMetaTags.RowHeadersVisible = False
        Me.DataGridViewMetaTags.RowHeadersWidth = 30
        Me.DataGridViewMetaTags.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewMetaTags.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewMetaTags.Size = New System.Drawing.Size(802, 344)
        Me.DataGridViewMetaTags.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 201
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 200
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCopyMetadata, Me.mnuReassignMetadata, Me.mnuClearMetadata, Me.mnuImportMetaData, Me.mnuLoadStats})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(179, 114)
        '
        'mnuCopyMetadata
        '
        Me.mnuCopyMetadata.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Copy
        Me.mnuCopyMetadata.Name = "mnuCopyMetadata"
        Me.mnuCopyMetadata.Size = New System.Drawing.Size(178, 22)
        Me.mnuCopyMetadata.Text = "Copy Metadata"
        '
        'mnuReassignMetadata
        '
        Me.mnuReassignMetadata.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Reassign
        Me.mnuReassignMetadata.Name = "mnuReassignMetadata"
        Me.mnuReassignMetadata.Size = New System.Drawing.Size(178, 22)
        Me.mnuReassignMetadata.Text = "Re-assign Metadata"
        '
        'mnuClearMetadata
        '
        Me.mnuClearMetadata.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Remove
        Me.mnuClearMetadata.Name = "mnuClearMetadata"
        Me.mnuClearMetadata.Size = New System.Drawing.Size(178, 22)
        Me.mnuClearMetadata.Text = "Remove Metadata"
        '
        'mnuImportMetaData
        '
        Me.mnuImportMetaData.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Import
        Me.mnuImportMetaData.Name = "mnuImportMetaData"
        Me.mnuImportMetaData.Size = New System.Drawing.Size(178, 22)
        Me.mnuImportMetaData.Text = "Import Metadata"
        '
        'mnuLoadStats
        '
        Me.mnuLoadStats.Name = "mnuLoadStats"
        Me.mnuLoadStats.Size = New System.Drawing.Size(178, 22)
        Me.mnuLoadStats.Text = "Load Stats"
        '
        'lblLine
        '
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLine.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLine.Location = New System.Drawing.Point(0, 0)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(806, 2)
        Me.lblLine.TabIndex = 3
        '
        'pnlPageSelection
        '
        Me.pnlPageSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.pnlPageSelection.Controls.Add(Me.DataGridViewMetaTags)
        Me.pnlPageSelection.Controls.Add(Me.ToolStrip1)
        Me.pnlPageSelection.Controls.Add(Me.lblBottom)
        Me.pnlPageSelection.Controls.Add(Me.lblRight)
        Me.pnlPageSelection.Controls.Add(Me.lblLeft)
        Me.pnlPageSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPageSelection.Location = New System.Drawing.Point(0, 0)
        Me.pnlPageSelection.Name = "pnlPageSelection"
        Me.pnlPageSelection.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlPageSelection.Size = New System.Drawing.Size(806, 373)
        Me.pnlPageSelection.TabIndex = 5
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.tile_54px
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslblHeader, Me.btnRefreshList})
        Me.ToolStrip1.Location = New System.Drawing.Point(2, 1)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(10, 0, 5, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(802, 25)
        Me.ToolStrip1.TabIndex = 128
        Me.ToolStrip1.Text = "ToolStrip2"
        '
        'tslblHeader
        '
        Me.tslblHeader.BackColor = System.Drawing.Color.Transparent
        Me.tslblHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslblHeader.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_MetaManager
        Me.tslblHeader.Name = "tslblHeader"
        Me.tslblHeader.Size = New System.Drawing.Size(231, 22)
        Me.tslblHeader.Text = " SEO Informer  [ Metadata Manager ]"
        '
        'btnRefreshList
        '
        Me.btnRefreshList.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnRefreshList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshList.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Refresh
        Me.btnRefreshList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefreshList.Name = "btnRefreshList"
        Me.btnRefreshList.Size = New System.Drawing.Size(84, 22)
        Me.btnRefreshList.Text = "Refresh List"
        Me.btnRefreshList.ToolTipText = "Refresh List"
        '
        'lblBottom
        '
        Me.lblBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.lblBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblBottom.Location = New System.Drawing.Point(2, 370)
        Me.lblBottom.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBottom.Name = "lblBottom"
        Me.lblBottom.Size = New System.Drawing.Size(802, 2)
        Me.lblBottom.TabIndex = 111
        '
        'lblRight
        '
        Me.lblRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.lblRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblRight.Location = New System.Drawing.Point(804, 1)
        Me.lblRight.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRight.Name = "lblRight"
        Me.lblRight.Size = New System.Drawing.Size(1, 371)
        Me.lblRight.TabIndex = 113
        '
        'lblLeft
        '
        Me.lblLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.lblLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLeft.Location = New System.Drawing.Point(1, 1)
        Me.lblLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLeft.Name = "lblLeft"
        Me.lblLeft.Size = New System.Drawing.Size(1, 371)
        Me.lblLeft.TabIndex = 112
        '
        'pnlDetails
        '
        Me.pnlDetails.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.pnlDetails.Controls.Add(Me.Panel1)
        Me.pnlDetails.Controls.Add(Me.ToolStripBrowser)
        Me.pnlDetails.Controls.Add(Me.Label1)
        Me.pnlDetails.Controls.Add(Me.Label2)
        Me.pnlDetails.Controls.Add(Me.Label3)
        Me.pnlDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetails.Location = New System.Drawing.Point(0, 0)
        Me.pnlDetails.Name = "pnlDetails"
        Me.pnlDetails.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlDetails.Size = New System.Drawing.Size(806, 314)
        Me.pnlDetails.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtOptimizationKeywords)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtUrl)
        Me.Panel1.Controls.Add(Me.lblDescriptionChars)
        Me.Panel1.Controls.Add(Me.lblPageTitle)
        Me.Panel1.Controls.Add(Me.lblTitleChars)
        Me.Panel1.Controls.Add(Me.lblKeywordsCount)
        Me.Panel1.Controls.Add(Me.txtPageTitle)
        Me.Panel1.Controls.Add(Me.lblKeywordsPrompt)
        Me.Panel1.Controls.Add(Me.lblMetaDescriptionPrompt)
        Me.Panel1.Controls.Add(Me.txtMetaKeywords)
        Me.Panel1.Controls.Add(Me.txtMetaDescription)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(2, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 285)
        Me.Panel1.TabIndex = 126
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 235)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "Optimization Keywords"
        '
        'txtOptimizationKeywords
        '
        Me.txtOptimizationKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptimizationKeywords.Location = New System.Drawing.Point(156, 232)
        Me.txtOptimizationKeywords.Multiline = True
        Me.txtOptimizationKeywords.Name = "txtOptimizationKeywords"
        Me.txtOptimizationKeywords.Size = New System.Drawing.Size(446, 40)
        Me.txtOptimizationKeywords.TabIndex = 129
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Page File"
        '
        'txtUrl
        '
        Me.txtUrl.BackColor = System.Drawing.SystemColors.Window
        Me.txtUrl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUrl.Location = New System.Drawing.Point(156, 13)
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.ReadOnly = True
        Me.txtUrl.Size = New System.Drawing.Size(446, 21)
        Me.txtUrl.TabIndex = 122
        '
        'lblDescriptionChars
        '
        Me.lblDescriptionChars.AutoSize = True
        Me.lblDescriptionChars.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescriptionChars.Location = New System.Drawing.Point(608, 134)
        Me.lblDescriptionChars.Name = "lblDescriptionChars"
        Me.lblDescriptionChars.Size = New System.Drawing.Size(11, 13)
        Me.lblDescriptionChars.TabIndex = 125
        Me.lblDescriptionChars.Text = "."
        '
        'lblPageTitle
        '
        Me.lblPageTitle.AutoSize = True
        Me.lblPageTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPageTitle.Location = New System.Drawing.Point(12, 40)
        Me.lblPageTitle.Name = "lblPageTitle"
        Me.lblPageTitle.Size = New System.Drawing.Size(54, 13)
        Me.lblPageTitle.TabIndex = 116
        Me.lblPageTitle.Text = "Page Title"
        '
        'lblTitleChars
        '
        Me.lblTitleChars.AutoSize = True
        Me.lblTitleChars.BackColor = System.Drawing.Color.White
        Me.lblTitleChars.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleChars.Location = New System.Drawing.Point(608, 37)
        Me.lblTitleChars.Name = "lblTitleChars"
        Me.lblTitleChars.Size = New System.Drawing.Size(11, 13)
        Me.lblTitleChars.TabIndex = 123
        Me.lblTitleChars.Text = "."
        '
        'lblKeywordsCount
        '
        Me.lblKeywordsCount.AutoSize = True
        Me.lblKeywordsCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordsCount.Location = New System.Drawing.Point(608, 63)
        Me.lblKeywordsCount.Name = "lblKeywordsCount"
        Me.lblKeywordsCount.Size = New System.Drawing.Size(11, 13)
        Me.lblKeywordsCount.TabIndex = 124
        Me.lblKeywordsCount.Text = "."
        '
        'txtPageTitle
        '
        Me.txtPageTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPageTitle.Location = New System.Drawing.Point(156, 37)
        Me.txtPageTitle.MaxLength = 255
        Me.txtPageTitle.Name = "txtPageTitle"
        Me.txtPageTitle.Size = New System.Drawing.Size(446, 21)
        Me.txtPageTitle.TabIndex = 117
        '
        'lblKeywordsPrompt
        '
        Me.lblKeywordsPrompt.AutoSize = True
        Me.lblKeywordsPrompt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeywordsPrompt.Location = New System.Drawing.Point(12, 66)
        Me.lblKeywordsPrompt.Name = "lblKeywordsPrompt"
        Me.lblKeywordsPrompt.Size = New System.Drawing.Size(81, 13)
        Me.lblKeywordsPrompt.TabIndex = 118
        Me.lblKeywordsPrompt.Text = "Meta Keywords"
        '
        'lblMetaDescriptionPrompt
        '
        Me.lblMetaDescriptionPrompt.AutoSize = True
        Me.lblMetaDescriptionPrompt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetaDescriptionPrompt.Location = New System.Drawing.Point(12, 140)
        Me.lblMetaDescriptionPrompt.Name = "lblMetaDescriptionPrompt"
        Me.lblMetaDescriptionPrompt.Size = New System.Drawing.Size(87, 13)
        Me.lblMetaDescriptionPrompt.TabIndex = 119
        Me.lblMetaDescriptionPrompt.Text = "Meta Description"
        '
        'txtMetaKeywords
        '
        Me.txtMetaKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetaKeywords.Location = New System.Drawing.Point(156, 63)
        Me.txtMetaKeywords.Multiline = True
        Me.txtMetaKeywords.Name = "txtMetaKeywords"
        Me.txtMetaKeywords.Size = New System.Drawing.Size(446, 65)
        Me.txtMetaKeywords.TabIndex = 120
        '
        'txtMetaDescription
        '
        Me.txtMetaDescription.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetaDescription.Location = New System.Drawing.Point(156, 134)
        Me.txtMetaDescription.Multiline = True
        Me.txtMetaDescription.Name = "txtMetaDescription"
        Me.txtMetaDescription.Size = New System.Drawing.Size(446, 92)
        Me.txtMetaDescription.TabIndex = 120
        '
        'ToolStripBrowser
        '
        Me.ToolStripBrowser.BackColor = System.Drawing.Color.White
        Me.ToolStripBrowser.BackgroundImage = CType(resources.GetObject("ToolStripBrowser.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripBrowser.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripBrowser.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnLeft, Me.btnRight, Me.ToolStripSeparator2, Me.btnSave, Me.ToolStripSeparator1, Me.btnDelete, Me.btnHelp, Me.btnReassignMetadata, Me.btnCopyMetadata, Me.btnImportMetadata})
        Me.ToolStripBrowser.Location = New System.Drawing.Point(2, 1)
        Me.ToolStripBrowser.Name = "ToolStripBrowser"
        Me.ToolStripBrowser.Padding = New System.Windows.Forms.Padding(10, 0, 5, 0)
        Me.ToolStripBrowser.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripBrowser.Size = New System.Drawing.Size(802, 25)
        Me.ToolStripBrowser.TabIndex = 127
        Me.ToolStripBrowser.Text = "ToolStrip2"
        '
        'btnLeft
        '
        Me.btnLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeft.Image = CType(resources.GetObject("btnLeft.Image"), System.Drawing.Image)
        Me.btnLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(95, 22)
        Me.btnLeft.Text = "Previous Page"
        '
        'btnRight
        '
        Me.btnRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRight.Image = CType(resources.GetObject("btnRight.Image"), System.Drawing.Image)
        Me.btnRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(77, 22)
        Me.btnRight.Text = "Next Page"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Save
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 22)
        Me.btnSave.Text = "Save Changes"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Remove
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(115, 22)
        Me.btnDelete.Text = "Remove Metadata"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnHelp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Help
        Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(48, 22)
        Me.btnHelp.Text = "Help"
        '
        'btnReassignMetadata
        '
        Me.btnReassignMetadata.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReassignMetadata.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Reassign
        Me.btnReassignMetadata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReassignMetadata.Name = "btnReassignMetadata"
        Me.btnReassignMetadata.Size = New System.Drawing.Size(123, 22)
        Me.btnReassignMetadata.Text = "Re-assign Metadata"
        '
        'btnCopyMetadata
        '
        Me.btnCopyMetadata.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyMetadata.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.MM_Copy
        Me.btnCopyMetadata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCopyMetadata.Name = "btnCopyMetadata"
        Me.btnCopyMetadata.Size = New System.Drawing.Size(101, 22)
        Me.btnCopyMetadata.Text = "Copy Metadata"
        '
        'btnImportMetadata
        '
        Me.btnImportMetadata.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportMetadata.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Meta_Description
        Me.btnImportMetadata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImportMetadata.Name = "btnImportMetadata"
        Me.btnImportMetadata.Size = New System.Drawing.Size(108, 22)
        Me.btnImportMetadata.Text = "Import Metadata"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Location = New System.Drawing.Point(2, 311)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(802, 2)
        Me.Label1.TabIndex = 111
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Location = New System.Drawing.Point(804, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1, 312)
        Me.Label2.TabIndex = 113
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(1, 1)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1, 312)
        Me.Label3.TabIndex = 112
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 2)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlPageSelection)
        Me.SplitContainer1.Panel1MinSize = 85
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlDetails)
        Me.SplitContainer1.Size = New System.Drawing.Size(806, 689)
        Me.SplitContainer1.SplitterDistance = 373
        Me.SplitContainer1.SplitterWidth = 2
        Me.SplitContainer1.TabIndex = 7
        '
        'MetaManagerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.tile_1000px
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.lblLine)
        Me.Name = "MetaManagerControl"
        Me.Size = New System.Drawing.Size(806, 691)
        CType(Me.DataGridViewMetaTags, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlPageSelection.ResumeLayout(False)
        Me.pnlPageSelection.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlDetails.ResumeLayout(False)
        Me.pnlDetails.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStripBrowser.ResumeLayout(False)
        Me.ToolStripBrowser.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewMetaTags As System.Windows.Forms.DataGridView
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlPageSelection As System.Windows.Forms.Panel
    Private WithEvents lblBottom As System.Windows.Forms.Label
    Private WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents pnlDetails As System.Windows.Forms.Panel
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripBrowser As System.Windows.Forms.ToolStrip
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnRefreshList As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslblHeader As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLeft As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRight As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuCopyMetadata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReassignMetadata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearMetadata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnReassignMetadata As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCopyMetadata As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents lblDescriptionChars As System.Windows.Forms.Label
    Friend WithEvents lblPageTitle As System.Windows.Forms.Label
    Friend WithEvents lblTitleChars As System.Windows.Forms.Label
    Friend WithEvents lblKeywordsCount As System.Windows.Forms.Label
    Friend WithEvents txtPageTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblKeywordsPrompt As System.Windows.Forms.Label
    Friend WithEvents lblMetaDescriptionPrompt As System.Windows.Forms.Label
    Friend WithEvents txtMetaKeywords As System.Windows.Forms.TextBox
    Friend WithEvents txtMetaDescription As System.Windows.Forms.TextBox
    Friend WithEvents mnuImportMetaData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnImportMetadata As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtOptimizationKeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents mnuLoadStats As System.Windows.Forms.ToolStripMenuItem

End Class
