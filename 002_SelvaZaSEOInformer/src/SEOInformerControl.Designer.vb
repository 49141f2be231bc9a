<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SEOInformerControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SEOInformerControl))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.panelTaskPanes = New System.Windows.Forms.Panel
        Me.MessageControl1 = New MessageControl
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tbrMain = New System.Windows.Forms.ToolStrip
        Me.ToolStripBtnHome = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnSummary = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnPageURL = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnTitle = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnMetaDescription = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnMetaKeywords = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnBody = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnStylizedText = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnHeadings = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnImageAlt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnLinking = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBtnPageIssues = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboPagewords = New System.Windows.Forms.ToolStripComboBox
        Me.mnuMore = New System.Windows.Forms.ToolStripDropDownButton
        Me.mnuDensityAnalysis = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMetaManager = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuResearchKeywords = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActivate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSupport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.btnLoadKeyword = New System.Windows.Forms.ToolStripButton
        Me.btnCurrentDocumentName = New System.Windows.Forms.Button
        Me.PanelHeading1 = New panelHeading
        Me.panelTaskPanes.SuspendLayout()
        Me.tbrMain.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'panelTaskPanes
        '
        Me.panelTaskPanes.AutoSize = True
        Me.panelTaskPanes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panelTaskPanes.BackColor = System.Drawing.Color.White
        Me.panelTaskPanes.BackgroundImage = CType(resources.GetObject("panelTaskPanes.BackgroundImage"), System.Drawing.Image)
        Me.panelTaskPanes.Controls.Add(Me.MessageControl1)
        Me.panelTaskPanes.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTaskPanes.Location = New System.Drawing.Point(0, 106)
        Me.panelTaskPanes.Name = "panelTaskPanes"
        Me.panelTaskPanes.Size = New System.Drawing.Size(312, 126)
        Me.panelTaskPanes.TabIndex = 215
        '
        'MessageControl1
        '
        Me.MessageControl1.AutoSize = True
        Me.MessageControl1.BackColor = System.Drawing.Color.Transparent
        Me.MessageControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessageControl1.ForeColor = System.Drawing.Color.Black
        Me.MessageControl1.GroupboxHeading = ""
        Me.MessageControl1.Heading = "No Page Selected"
        Me.MessageControl1.Image = MessageControl.Images.tip
        Me.MessageControl1.LinkHelpText = Nothing
        Me.MessageControl1.LinkHelpTopic = Nothing
        Me.MessageControl1.LinkType = MessageControl.HelpLinkType.learnMore
        Me.MessageControl1.Location = New System.Drawing.Point(0, 0)
        Me.MessageControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageControl1.Message = "message here"
        Me.MessageControl1.MessageColor = System.Drawing.Color.Black
        Me.MessageControl1.MessageFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageControl1.MinimumMessageLines = 2
        Me.MessageControl1.Name = "MessageControl1"
        Me.MessageControl1.Padding = New System.Windows.Forms.Padding(6, 6, 6, 10)
        Me.MessageControl1.Size = New System.Drawing.Size(312, 126)
        Me.MessageControl1.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'tbrMain
        '
        Me.tbrMain.BackColor = System.Drawing.Color.Transparent
        Me.tbrMain.BackgroundImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.tile_windows_tan
        Me.tbrMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tbrMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtnHome, Me.ToolStripBtnSummary, Me.ToolStripBtnPageURL, Me.ToolStripBtnTitle, Me.ToolStripBtnMetaDescription, Me.ToolStripBtnMetaKeywords, Me.ToolStripBtnBody, Me.ToolStripBtnStylizedText, Me.ToolStripBtnHeadings, Me.ToolStripBtnImageAlt, Me.ToolStripBtnLinking, Me.ToolStripBtnPageIssues})
        Me.tbrMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tbrMain.Location = New System.Drawing.Point(0, 52)
        Me.tbrMain.Name = "tbrMain"
        Me.tbrMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tbrMain.Size = New System.Drawing.Size(312, 25)
        Me.tbrMain.TabIndex = 0
        Me.tbrMain.Text = "ToolStrip1"
        '
        'ToolStripBtnHome
        '
        Me.ToolStripBtnHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnHome.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Home
        Me.ToolStripBtnHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnHome.Name = "ToolStripBtnHome"
        Me.ToolStripBtnHome.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnHome.Text = "ToolStripButton1"
        '
        'ToolStripBtnSummary
        '
        Me.ToolStripBtnSummary.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnSummary.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Summary
        Me.ToolStripBtnSummary.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnSummary.Name = "ToolStripBtnSummary"
        Me.ToolStripBtnSummary.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnSummary.Text = "ToolStripButton2"
        '
        'ToolStripBtnPageURL
        '
        Me.ToolStripBtnPageURL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnPageURL.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_URL
        Me.ToolStripBtnPageURL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnPageURL.Name = "ToolStripBtnPageURL"
        Me.ToolStripBtnPageURL.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnPageURL.Text = "ToolStripButton3"
        '
        'ToolStripBtnTitle
        '
        Me.ToolStripBtnTitle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnTitle.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Page_Title
        Me.ToolStripBtnTitle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnTitle.Name = "ToolStripBtnTitle"
        Me.ToolStripBtnTitle.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnTitle.Text = "ToolStripButton4"
        '
        'ToolStripBtnMetaDescription
        '
        Me.ToolStripBtnMetaDescription.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnMetaDescription.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Meta_Description
        Me.ToolStripBtnMetaDescription.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnMetaDescription.Name = "ToolStripBtnMetaDescription"
        Me.ToolStripBtnMetaDescription.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnMetaDescription.Text = "ToolStripButton5"
        '
        'ToolStripBtnMetaKeywords
        '
        Me.ToolStripBtnMetaKeywords.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnMetaKeywords.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Meta_Keywords
        Me.ToolStripBtnMetaKeywords.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnMetaKeywords.Name = "ToolStripBtnMetaKeywords"
        Me.ToolStripBtnMetaKeywords.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnMetaKeywords.Text = "ToolStripButton6"
        '
        'ToolStripBtnBody
        '
        Me.ToolStripBtnBody.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnBody.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Body
        Me.ToolStripBtnBody.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnBody.Name = "ToolStripBtnBody"
        Me.ToolStripBtnBody.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnBody.Text = "ToolStripButton7"
        '
        'ToolStripBtnStylizedText
        '
        Me.ToolStripBtnStylizedText.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnStylizedText.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_stylized_text
        Me.ToolStripBtnStylizedText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnStylizedText.Name = "ToolStripBtnStylizedText"
        Me.ToolStripBtnStylizedText.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnStylizedText.Text = "ToolStripButton1"
        Me.ToolStripBtnStylizedText.ToolTipText = "Stylized Text"
        '
        'ToolStripBtnHeadings
        '
        Me.ToolStripBtnHeadings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnHeadings.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_page_Headings
        Me.ToolStripBtnHeadings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnHeadings.Name = "ToolStripBtnHeadings"
        Me.ToolStripBtnHeadings.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnHeadings.Text = "ToolStripButton8"
        '
        'ToolStripBtnImageAlt
        '
        Me.ToolStripBtnImageAlt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnImageAlt.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_imageAltText
        Me.ToolStripBtnImageAlt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnImageAlt.Name = "ToolStripBtnImageAlt"
        Me.ToolStripBtnImageAlt.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnImageAlt.Text = "ToolStripButton9"
        '
        'ToolStripBtnLinking
        '
        Me.ToolStripBtnLinking.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnLinking.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Linking
        Me.ToolStripBtnLinking.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnLinking.Name = "ToolStripBtnLinking"
        Me.ToolStripBtnLinking.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnLinking.Text = "ToolStripButton10"
        '
        'ToolStripBtnPageIssues
        '
        Me.ToolStripBtnPageIssues.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnPageIssues.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Spam
        Me.ToolStripBtnPageIssues.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnPageIssues.Name = "ToolStripBtnPageIssues"
        Me.ToolStripBtnPageIssues.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnPageIssues.Text = "ToolStripButton5"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.BackgroundImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.tile_windows_tan
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboPagewords, Me.mnuMore, Me.btnLoadKeyword})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 27)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(312, 25)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "Keyword:"
        '
        'ToolStripComboPagewords
        '
        Me.ToolStripComboPagewords.Name = "ToolStripComboPagewords"
        Me.ToolStripComboPagewords.Size = New System.Drawing.Size(121, 25)
        '
        'mnuMore
        '
        Me.mnuMore.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuMore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuMore.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDensityAnalysis, Me.mnuMetaManager, Me.mnuResearchKeywords, Me.mnuHelp, Me.ToolStripMenuItem1, Me.mnuPurchase, Me.mnuActivate, Me.mnuSupport, Me.mnuAbout})
        Me.mnuMore.Image = CType(resources.GetObject("mnuMore.Image"), System.Drawing.Image)
        Me.mnuMore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuMore.Name = "mnuMore"
        Me.mnuMore.Size = New System.Drawing.Size(48, 22)
        Me.mnuMore.Text = "More"
        '
        'mnuDensityAnalysis
        '
        Me.mnuDensityAnalysis.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Keyword_Density
        Me.mnuDensityAnalysis.Name = "mnuDensityAnalysis"
        Me.mnuDensityAnalysis.Size = New System.Drawing.Size(208, 22)
        Me.mnuDensityAnalysis.Text = "Keyword Density Analysis"
        '
        'mnuMetaManager
        '
        Me.mnuMetaManager.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_MetaManager
        Me.mnuMetaManager.Name = "mnuMetaManager"
        Me.mnuMetaManager.Size = New System.Drawing.Size(208, 22)
        Me.mnuMetaManager.Text = "Metadata Manager"
        '
        'mnuResearchKeywords
        '
        Me.mnuResearchKeywords.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Meta_Keywords
        Me.mnuResearchKeywords.Name = "mnuResearchKeywords"
        Me.mnuResearchKeywords.Size = New System.Drawing.Size(208, 22)
        Me.mnuResearchKeywords.Text = "Research Keywords"
        '
        'mnuHelp
        '
        Me.mnuHelp.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Help
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(208, 22)
        Me.mnuHelp.Text = "Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(205, 6)
        '
        'mnuPurchase
        '
        Me.mnuPurchase.Name = "mnuPurchase"
        Me.mnuPurchase.Size = New System.Drawing.Size(208, 22)
        Me.mnuPurchase.Text = "Purchase this software"
        '
        'mnuActivate
        '
        Me.mnuActivate.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Activate
        Me.mnuActivate.Name = "mnuActivate"
        Me.mnuActivate.Size = New System.Drawing.Size(208, 22)
        Me.mnuActivate.Text = "Activate this software"
        '
        'mnuSupport
        '
        Me.mnuSupport.Name = "mnuSupport"
        Me.mnuSupport.Size = New System.Drawing.Size(208, 22)
        Me.mnuSupport.Text = "Support"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.Application_Icon
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(208, 22)
        Me.mnuAbout.Text = "About SEO Informer"
        '
        'btnLoadKeyword
        '
        Me.btnLoadKeyword.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Refresh
        Me.btnLoadKeyword.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLoadKeyword.Name = "btnLoadKeyword"
        Me.btnLoadKeyword.Size = New System.Drawing.Size(23, 22)
        '
        'btnCurrentDocumentName
        '
        Me.btnCurrentDocumentName.BackgroundImage = CType(resources.GetObject("btnCurrentDocumentName.BackgroundImage"), System.Drawing.Image)
        Me.btnCurrentDocumentName.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCurrentDocumentName.FlatAppearance.BorderSize = 0
        Me.btnCurrentDocumentName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCurrentDocumentName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCurrentDocumentName.ForeColor = System.Drawing.Color.White
        Me.btnCurrentDocumentName.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCurrentDocumentName.Location = New System.Drawing.Point(0, 0)
        Me.btnCurrentDocumentName.Name = "btnCurrentDocumentName"
        Me.btnCurrentDocumentName.Size = New System.Drawing.Size(312, 27)
        Me.btnCurrentDocumentName.TabIndex = 216
        Me.btnCurrentDocumentName.Text = ".."
        Me.btnCurrentDocumentName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCurrentDocumentName.UseVisualStyleBackColor = True
        '
        'PanelHeading1
        '
        Me.PanelHeading1.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeading1.CloseButtonVisible = False
        Me.PanelHeading1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelHeading1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeading1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelHeading1.Heading = "Page URL"
        Me.PanelHeading1.Location = New System.Drawing.Point(0, 77)
        Me.PanelHeading1.Name = "PanelHeading1"
        Me.PanelHeading1.NavNextEnabled = True
        Me.PanelHeading1.NavNextVisible = True
        Me.PanelHeading1.NavPreviousEnabled = True
        Me.PanelHeading1.NavPreviousVisible = True
        Me.PanelHeading1.Size = New System.Drawing.Size(312, 29)
        Me.PanelHeading1.TabIndex = 217
        '
        'SEOInformerControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.panelTaskPanes)
        Me.Controls.Add(Me.PanelHeading1)
        Me.Controls.Add(Me.tbrMain)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.btnCurrentDocumentName)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "SEOInformerControl"
        Me.Size = New System.Drawing.Size(312, 406)
        Me.panelTaskPanes.ResumeLayout(False)
        Me.panelTaskPanes.PerformLayout()
        Me.tbrMain.ResumeLayout(False)
        Me.tbrMain.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents panelTaskPanes As System.Windows.Forms.Panel
    Friend WithEvents tbrMain As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboPagewords As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripBtnHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnSummary As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnPageURL As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnTitle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnMetaDescription As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnMetaKeywords As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnBody As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnHeadings As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnImageAlt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnLinking As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBtnPageIssues As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents mnuMore As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents mnuMetaManager As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResearchKeywords As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnLoadKeyword As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuDensityAnalysis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCurrentDocumentName As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mnuActivate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelHeading1 As panelHeading
    Friend WithEvents ToolStripBtnStylizedText As System.Windows.Forms.ToolStripButton
    Friend WithEvents MessageControl1 As MessageControl
    Friend WithEvents mnuPurchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSupport As System.Windows.Forms.ToolStripMenuItem

End Class
