Imports System.Windows.Forms

<global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskPaneSummary
    Inherits TaskPaneBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gboxErrors = New System.Windows.Forms.GroupBox()
        Me.gridViewErrorLog = New System.Windows.Forms.DataGridView()
        Me.lblSpacer = New System.Windows.Forms.Label()
        Me.gboxSummary = New System.Windows.Forms.GroupBox()
        Me.tblStats = New System.Windows.Forms.TableLayoutPanel()
        Me.pictureStylizedText = New System.Windows.Forms.PictureBox()
        Me.linkMetaKeywords = New System.Windows.Forms.LinkLabel()
        Me.linkPageURL = New System.Windows.Forms.LinkLabel()
        Me.linkMetaDescription = New System.Windows.Forms.LinkLabel()
        Me.linkPageBody = New System.Windows.Forms.LinkLabel()
        Me.linkPageTitle = New System.Windows.Forms.LinkLabel()
        Me.picturePageURL = New System.Windows.Forms.PictureBox()
        Me.pictureMetaDescription = New System.Windows.Forms.PictureBox()
        Me.picturePageBody = New System.Windows.Forms.PictureBox()
        Me.picturePageTitle = New System.Windows.Forms.PictureBox()
        Me.pictureMetaKeywords = New System.Windows.Forms.PictureBox()
        Me.linkLinking = New System.Windows.Forms.LinkLabel()
        Me.pictureLinking = New System.Windows.Forms.PictureBox()
        Me.picturePageIssues = New System.Windows.Forms.PictureBox()
        Me.linkPageIssues = New System.Windows.Forms.LinkLabel()
        Me.linkImageAltTags = New System.Windows.Forms.LinkLabel()
        Me.pictureAltText = New System.Windows.Forms.PictureBox()
        Me.pictureHeadingTags = New System.Windows.Forms.PictureBox()
        Me.linkHeadingTags = New System.Windows.Forms.LinkLabel()
        Me.linkStylizedText = New System.Windows.Forms.LinkLabel()
        Me.gboxErrors.SuspendLayout()
        CType(Me.gridViewErrorLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxSummary.SuspendLayout()
        Me.tblStats.SuspendLayout()
        CType(Me.pictureStylizedText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picturePageURL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureMetaDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picturePageBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picturePageTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureMetaKeywords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureLinking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picturePageIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureAltText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureHeadingTags, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gboxErrors
        '
        Me.gboxErrors.AutoSize = True
        Me.gboxErrors.Controls.Add(Me.gridViewErrorLog)
        Me.gboxErrors.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxErrors.ForeColor = System.Drawing.Color.Black
        Me.gboxErrors.Location = New System.Drawing.Point(9, 170)
        Me.gboxErrors.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxErrors.Name = "gboxErrors"
        Me.gboxErrors.Padding = New System.Windows.Forms.Padding(8, 5, 8, 5)
        Me.gboxErrors.Size = New System.Drawing.Size(287, 131)
        Me.gboxErrors.TabIndex = 115
        Me.gboxErrors.TabStop = False
        Me.gboxErrors.Text = " Page Errors "
        '
        'gridViewErrorLog
        '
        Me.gridViewErrorLog.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.gridViewErrorLog.BackgroundColor = System.Drawing.Color.White
        Me.gridViewErrorLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridViewErrorLog.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.gridViewErrorLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridViewErrorLog.Dock = System.Windows.Forms.DockStyle.Top
        Me.gridViewErrorLog.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.gridViewErrorLog.Location = New System.Drawing.Point(8, 18)
        Me.gridViewErrorLog.MultiSelect = False
        Me.gridViewErrorLog.Name = "gridViewErrorLog"
        Me.gridViewErrorLog.ReadOnly = True
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridViewErrorLog.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.gridViewErrorLog.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridViewErrorLog.RowTemplate.ReadOnly = True
        Me.gridViewErrorLog.Size = New System.Drawing.Size(271, 108)
        Me.gridViewErrorLog.TabIndex = 115
        '
        'lblSpacer
        '
        Me.lblSpacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSpacer.Location = New System.Drawing.Point(9, 162)
        Me.lblSpacer.Name = "lblSpacer"
        Me.lblSpacer.Size = New System.Drawing.Size(287, 8)
        Me.lblSpacer.TabIndex = 147
        '
        'gboxSummary
        '
        Me.gboxSummary.AutoSize = True
        Me.gboxSummary.Controls.Add(Me.tblStats)
        Me.gboxSummary.Dock = System.Windows.Forms.DockStyle.Top
        Me.gboxSummary.ForeColor = System.Drawing.Color.Black
        Me.gboxSummary.Location = New System.Drawing.Point(9, 8)
        Me.gboxSummary.Margin = New System.Windows.Forms.Padding(0)
        Me.gboxSummary.Name = "gboxSummary"
        Me.gboxSummary.Padding = New System.Windows.Forms.Padding(8, 5, 8, 6)
        Me.gboxSummary.Size = New System.Drawing.Size(287, 154)
        Me.gboxSummary.TabIndex = 148
        Me.gboxSummary.TabStop = False
        Me.gboxSummary.Text = " Analysis "
        '
        'tblStats
        '
        Me.tblStats.AutoSize = True
        Me.tblStats.ColumnCount = 4
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.tblStats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.tblStats.Controls.Add(Me.pictureStylizedText, 2, 2)
        Me.tblStats.Controls.Add(Me.linkMetaKeywords, 3, 1)
        Me.tblStats.Controls.Add(Me.linkPageURL, 1, 0)
        Me.tblStats.Controls.Add(Me.linkMetaDescription, 1, 1)
        Me.tblStats.Controls.Add(Me.linkPageBody, 1, 2)
        Me.tblStats.Controls.Add(Me.linkPageTitle, 3, 0)
        Me.tblStats.Controls.Add(Me.picturePageURL, 0, 0)
        Me.tblStats.Controls.Add(Me.pictureMetaDescription, 0, 1)
        Me.tblStats.Controls.Add(Me.picturePageBody, 0, 2)
        Me.tblStats.Controls.Add(Me.picturePageTitle, 2, 0)
        Me.tblStats.Controls.Add(Me.pictureMetaKeywords, 2, 1)
        Me.tblStats.Controls.Add(Me.linkLinking, 1, 4)
        Me.tblStats.Controls.Add(Me.pictureLinking, 0, 4)
        Me.tblStats.Controls.Add(Me.picturePageIssues, 2, 4)
        Me.tblStats.Controls.Add(Me.linkPageIssues, 3, 4)
        Me.tblStats.Controls.Add(Me.linkImageAltTags, 3, 3)
        Me.tblStats.Controls.Add(Me.pictureAltText, 2, 3)
        Me.tblStats.Controls.Add(Me.pictureHeadingTags, 0, 3)
        Me.tblStats.Controls.Add(Me.linkHeadingTags, 1, 3)
        Me.tblStats.Controls.Add(Me.linkStylizedText, 3, 2)
        Me.tblStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.tblStats.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblStats.Location = New System.Drawing.Point(8, 18)
        Me.tblStats.Margin = New System.Windows.Forms.Padding(0)
        Me.tblStats.Name = "tblStats"
        Me.tblStats.RowCount = 5
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblStats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tblStats.Size = New System.Drawing.Size(271, 130)
        Me.tblStats.TabIndex = 112
        '
        'pictureStylizedText
        '
        Me.pictureStylizedText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pictureStylizedText.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.pictureStylizedText.Location = New System.Drawing.Point(137, 57)
        Me.pictureStylizedText.Name = "pictureStylizedText"
        Me.pictureStylizedText.Size = New System.Drawing.Size(16, 16)
        Me.pictureStylizedText.TabIndex = 141
        Me.pictureStylizedText.TabStop = False
        '
        'linkMetaKeywords
        '
        Me.linkMetaKeywords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkMetaKeywords.AutoSize = True
        Me.linkMetaKeywords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkMetaKeywords.ForeColor = System.Drawing.Color.Black
        Me.linkMetaKeywords.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkMetaKeywords.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkMetaKeywords.Location = New System.Drawing.Point(158, 32)
        Me.linkMetaKeywords.Margin = New System.Windows.Forms.Padding(0)
        Me.linkMetaKeywords.Name = "linkMetaKeywords"
        Me.linkMetaKeywords.Size = New System.Drawing.Size(81, 13)
        Me.linkMetaKeywords.TabIndex = 121
        Me.linkMetaKeywords.TabStop = True
        Me.linkMetaKeywords.Tag = "5"
        Me.linkMetaKeywords.Text = "Meta Keywords"
        Me.linkMetaKeywords.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkPageURL
        '
        Me.linkPageURL.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkPageURL.AutoSize = True
        Me.linkPageURL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkPageURL.ForeColor = System.Drawing.Color.Black
        Me.linkPageURL.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkPageURL.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkPageURL.Location = New System.Drawing.Point(24, 6)
        Me.linkPageURL.Margin = New System.Windows.Forms.Padding(0)
        Me.linkPageURL.Name = "linkPageURL"
        Me.linkPageURL.Size = New System.Drawing.Size(53, 13)
        Me.linkPageURL.TabIndex = 116
        Me.linkPageURL.TabStop = True
        Me.linkPageURL.Tag = "2"
        Me.linkPageURL.Text = "Page URL"
        Me.linkPageURL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkMetaDescription
        '
        Me.linkMetaDescription.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkMetaDescription.AutoSize = True
        Me.linkMetaDescription.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkMetaDescription.ForeColor = System.Drawing.Color.Black
        Me.linkMetaDescription.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkMetaDescription.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkMetaDescription.Location = New System.Drawing.Point(24, 32)
        Me.linkMetaDescription.Margin = New System.Windows.Forms.Padding(0)
        Me.linkMetaDescription.Name = "linkMetaDescription"
        Me.linkMetaDescription.Size = New System.Drawing.Size(87, 13)
        Me.linkMetaDescription.TabIndex = 117
        Me.linkMetaDescription.TabStop = True
        Me.linkMetaDescription.Tag = "4"
        Me.linkMetaDescription.Text = "Meta Description"
        Me.linkMetaDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkPageBody
        '
        Me.linkPageBody.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkPageBody.AutoSize = True
        Me.linkPageBody.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkPageBody.ForeColor = System.Drawing.Color.Black
        Me.linkPageBody.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkPageBody.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkPageBody.Location = New System.Drawing.Point(24, 58)
        Me.linkPageBody.Margin = New System.Windows.Forms.Padding(0)
        Me.linkPageBody.Name = "linkPageBody"
        Me.linkPageBody.Size = New System.Drawing.Size(58, 13)
        Me.linkPageBody.TabIndex = 118
        Me.linkPageBody.TabStop = True
        Me.linkPageBody.Tag = "6"
        Me.linkPageBody.Text = "Page Body"
        Me.linkPageBody.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkPageTitle
        '
        Me.linkPageTitle.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkPageTitle.AutoSize = True
        Me.linkPageTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkPageTitle.ForeColor = System.Drawing.Color.Black
        Me.linkPageTitle.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkPageTitle.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkPageTitle.Location = New System.Drawing.Point(158, 6)
        Me.linkPageTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.linkPageTitle.Name = "linkPageTitle"
        Me.linkPageTitle.Size = New System.Drawing.Size(54, 13)
        Me.linkPageTitle.TabIndex = 121
        Me.linkPageTitle.TabStop = True
        Me.linkPageTitle.Tag = "3"
        Me.linkPageTitle.Text = "Page Title"
        Me.linkPageTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picturePageURL
        '
        Me.picturePageURL.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picturePageURL.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.picturePageURL.Location = New System.Drawing.Point(3, 5)
        Me.picturePageURL.Name = "picturePageURL"
        Me.picturePageURL.Size = New System.Drawing.Size(16, 16)
        Me.picturePageURL.TabIndex = 133
        Me.picturePageURL.TabStop = False
        '
        'pictureMetaDescription
        '
        Me.pictureMetaDescription.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pictureMetaDescription.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.pictureMetaDescription.Location = New System.Drawing.Point(3, 31)
        Me.pictureMetaDescription.Name = "pictureMetaDescription"
        Me.pictureMetaDescription.Size = New System.Drawing.Size(16, 16)
        Me.pictureMetaDescription.TabIndex = 134
        Me.pictureMetaDescription.TabStop = False
        '
        'picturePageBody
        '
        Me.picturePageBody.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picturePageBody.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.picturePageBody.Location = New System.Drawing.Point(3, 57)
        Me.picturePageBody.Name = "picturePageBody"
        Me.picturePageBody.Size = New System.Drawing.Size(16, 16)
        Me.picturePageBody.TabIndex = 132
        Me.picturePageBody.TabStop = False
        '
        'picturePageTitle
        '
        Me.picturePageTitle.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picturePageTitle.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.picturePageTitle.Location = New System.Drawing.Point(137, 5)
        Me.picturePageTitle.Name = "picturePageTitle"
        Me.picturePageTitle.Size = New System.Drawing.Size(16, 16)
        Me.picturePageTitle.TabIndex = 135
        Me.picturePageTitle.TabStop = False
        '
        'pictureMetaKeywords
        '
        Me.pictureMetaKeywords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pictureMetaKeywords.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.pictureMetaKeywords.Location = New System.Drawing.Point(137, 31)
        Me.pictureMetaKeywords.Name = "pictureMetaKeywords"
        Me.pictureMetaKeywords.Size = New System.Drawing.Size(16, 16)
        Me.pictureMetaKeywords.TabIndex = 136
        Me.pictureMetaKeywords.TabStop = False
        '
        'linkLinking
        '
        Me.linkLinking.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkLinking.AutoSize = True
        Me.linkLinking.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkLinking.ForeColor = System.Drawing.Color.Black
        Me.linkLinking.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkLinking.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkLinking.Location = New System.Drawing.Point(24, 110)
        Me.linkLinking.Margin = New System.Windows.Forms.Padding(0)
        Me.linkLinking.Name = "linkLinking"
        Me.linkLinking.Size = New System.Drawing.Size(39, 13)
        Me.linkLinking.TabIndex = 121
        Me.linkLinking.TabStop = True
        Me.linkLinking.Tag = "10"
        Me.linkLinking.Text = "Linking"
        Me.linkLinking.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureLinking
        '
        Me.pictureLinking.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pictureLinking.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.pictureLinking.Location = New System.Drawing.Point(3, 109)
        Me.pictureLinking.Name = "pictureLinking"
        Me.pictureLinking.Size = New System.Drawing.Size(16, 16)
        Me.pictureLinking.TabIndex = 139
        Me.pictureLinking.TabStop = False
        '
        'picturePageIssues
        '
        Me.picturePageIssues.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picturePageIssues.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.picturePageIssues.Location = New System.Drawing.Point(137, 109)
        Me.picturePageIssues.Name = "picturePageIssues"
        Me.picturePageIssues.Size = New System.Drawing.Size(16, 16)
        Me.picturePageIssues.TabIndex = 138
        Me.picturePageIssues.TabStop = False
        '
        'linkPageIssues
        '
        Me.linkPageIssues.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkPageIssues.AutoSize = True
        Me.linkPageIssues.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkPageIssues.ForeColor = System.Drawing.Color.Black
        Me.linkPageIssues.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkPageIssues.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkPageIssues.Location = New System.Drawing.Point(158, 110)
        Me.linkPageIssues.Margin = New System.Windows.Forms.Padding(0)
        Me.linkPageIssues.Name = "linkPageIssues"
        Me.linkPageIssues.Size = New System.Drawing.Size(65, 13)
        Me.linkPageIssues.TabIndex = 120
        Me.linkPageIssues.TabStop = True
        Me.linkPageIssues.Tag = "11"
        Me.linkPageIssues.Text = "Page Issues"
        Me.linkPageIssues.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkImageAltTags
        '
        Me.linkImageAltTags.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkImageAltTags.AutoSize = True
        Me.linkImageAltTags.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkImageAltTags.ForeColor = System.Drawing.Color.Black
        Me.linkImageAltTags.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkImageAltTags.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkImageAltTags.Location = New System.Drawing.Point(158, 84)
        Me.linkImageAltTags.Margin = New System.Windows.Forms.Padding(0)
        Me.linkImageAltTags.Name = "linkImageAltTags"
        Me.linkImageAltTags.Size = New System.Drawing.Size(79, 13)
        Me.linkImageAltTags.TabIndex = 119
        Me.linkImageAltTags.TabStop = True
        Me.linkImageAltTags.Tag = "9"
        Me.linkImageAltTags.Text = "Image Alt Tags"
        Me.linkImageAltTags.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureAltText
        '
        Me.pictureAltText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pictureAltText.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.pictureAltText.Location = New System.Drawing.Point(137, 83)
        Me.pictureAltText.Name = "pictureAltText"
        Me.pictureAltText.Size = New System.Drawing.Size(16, 16)
        Me.pictureAltText.TabIndex = 131
        Me.pictureAltText.TabStop = False
        '
        'pictureHeadingTags
        '
        Me.pictureHeadingTags.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pictureHeadingTags.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.pictureHeadingTags.Location = New System.Drawing.Point(3, 83)
        Me.pictureHeadingTags.Name = "pictureHeadingTags"
        Me.pictureHeadingTags.Size = New System.Drawing.Size(16, 16)
        Me.pictureHeadingTags.TabIndex = 137
        Me.pictureHeadingTags.TabStop = False
        '
        'linkHeadingTags
        '
        Me.linkHeadingTags.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkHeadingTags.AutoSize = True
        Me.linkHeadingTags.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkHeadingTags.ForeColor = System.Drawing.Color.Black
        Me.linkHeadingTags.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkHeadingTags.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkHeadingTags.Location = New System.Drawing.Point(24, 84)
        Me.linkHeadingTags.Margin = New System.Windows.Forms.Padding(0)
        Me.linkHeadingTags.Name = "linkHeadingTags"
        Me.linkHeadingTags.Size = New System.Drawing.Size(72, 13)
        Me.linkHeadingTags.TabIndex = 121
        Me.linkHeadingTags.TabStop = True
        Me.linkHeadingTags.Tag = "8"
        Me.linkHeadingTags.Text = "Heading Tags"
        Me.linkHeadingTags.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkStylizedText
        '
        Me.linkStylizedText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.linkStylizedText.AutoSize = True
        Me.linkStylizedText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkStylizedText.ForeColor = System.Drawing.Color.Black
        Me.linkStylizedText.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkStylizedText.LinkColor = System.Drawing.SystemColors.ControlText
        Me.linkStylizedText.Location = New System.Drawing.Point(158, 58)
        Me.linkStylizedText.Margin = New System.Windows.Forms.Padding(0)
        Me.linkStylizedText.Name = "linkStylizedText"
        Me.linkStylizedText.Size = New System.Drawing.Size(69, 13)
        Me.linkStylizedText.TabIndex = 140
        Me.linkStylizedText.TabStop = True
        Me.linkStylizedText.Tag = "7"
        Me.linkStylizedText.Text = "Stylized Text"
        Me.linkStylizedText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaskPaneSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.gboxErrors)
        Me.Controls.Add(Me.lblSpacer)
        Me.Controls.Add(Me.gboxSummary)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "TaskPaneSummary"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Size = New System.Drawing.Size(305, 309)
        Me.gboxErrors.ResumeLayout(False)
        CType(Me.gridViewErrorLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxSummary.ResumeLayout(False)
        Me.gboxSummary.PerformLayout()
        Me.tblStats.ResumeLayout(False)
        Me.tblStats.PerformLayout()
        CType(Me.pictureStylizedText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picturePageURL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureMetaDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picturePageBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picturePageTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureMetaKeywords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureLinking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picturePageIssues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureAltText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureHeadingTags, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxErrors As System.Windows.Forms.GroupBox
    Friend WithEvents gridViewErrorLog As System.Windows.Forms.DataGridView
    Friend WithEvents lblSpacer As System.Windows.Forms.Label

    Friend WithEvents gboxSummary As System.Windows.Forms.GroupBox
    Friend WithEvents tblStats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents linkHeadingTags As System.Windows.Forms.LinkLabel
    Friend WithEvents linkMetaKeywords As System.Windows.Forms.LinkLabel
    Friend WithEvents linkPageURL As System.Windows.Forms.LinkLabel
    Friend WithEvents linkMetaDescription As System.Windows.Forms.LinkLabel
    Friend WithEvents linkPageBody As System.Windows.Forms.LinkLabel
    Friend WithEvents linkImageAltTags As System.Windows.Forms.LinkLabel
    Friend WithEvents linkPageTitle As System.Windows.Forms.LinkLabel
    Friend WithEvents picturePageURL As System.Windows.Forms.PictureBox
    Friend WithEvents pictureMetaDescription As System.Windows.Forms.PictureBox
    Friend WithEvents picturePageBody As System.Windows.Forms.PictureBox
    Friend WithEvents pictureAltText As System.Windows.Forms.PictureBox
    Friend WithEvents picturePageTitle As System.Windows.Forms.PictureBox
    Friend WithEvents pictureMetaKeywords As System.Windows.Forms.PictureBox
    Friend WithEvents pictureHeadingTags As System.Windows.Forms.PictureBox
    Friend WithEvents picturePageIssues As System.Windows.Forms.PictureBox
    Friend WithEvents linkPageIssues As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLinking As System.Windows.Forms.LinkLabel
    Friend WithEvents pictureLinking As System.Windows.Forms.PictureBox
    Friend WithEvents pictureStylizedText As System.Windows.Forms.PictureBox
    Friend WithEvents linkStylizedText As System.Windows.Forms.LinkLabel
End Class
