<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class keywordResearchControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(keywordResearchControl))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.progressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.panelBrowserOuter = New System.Windows.Forms.Panel
        Me.panelBrowser = New System.Windows.Forms.Panel
        Me.PlainToolStrip1 = New PlainToolStrip
        Me.btnBack = New System.Windows.Forms.ToolStripButton
        Me.btnForward = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.comboProviders = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton
        Me.btnStop = New System.Windows.Forms.ToolStripButton
        Me.PlainToolStrip2 = New PlainToolStrip
        Me.btnHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1.SuspendLayout()
        Me.panelBrowserOuter.SuspendLayout()
        Me.panelBrowser.SuspendLayout()
        Me.PlainToolStrip1.SuspendLayout()
        Me.PlainToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(590, 455)
        Me.WebBrowser1.TabIndex = 1
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus, Me.progressBar})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 519)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(600, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(585, 17)
        Me.lblStatus.Spring = True
        Me.lblStatus.Text = "Ready"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'progressBar
        '
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Size = New System.Drawing.Size(100, 18)
        Me.progressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progressBar.Visible = False
        '
        'panelBrowserOuter
        '
        Me.panelBrowserOuter.BackColor = System.Drawing.Color.Transparent
        Me.panelBrowserOuter.Controls.Add(Me.panelBrowser)
        Me.panelBrowserOuter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelBrowserOuter.Location = New System.Drawing.Point(0, 54)
        Me.panelBrowserOuter.Name = "panelBrowserOuter"
        Me.panelBrowserOuter.Padding = New System.Windows.Forms.Padding(3)
        Me.panelBrowserOuter.Size = New System.Drawing.Size(600, 465)
        Me.panelBrowserOuter.TabIndex = 4
        '
        'panelBrowser
        '
        Me.panelBrowser.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelBrowser.Controls.Add(Me.WebBrowser1)
        Me.panelBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelBrowser.Location = New System.Drawing.Point(3, 3)
        Me.panelBrowser.Name = "panelBrowser"
        Me.panelBrowser.Size = New System.Drawing.Size(594, 459)
        Me.panelBrowser.TabIndex = 2
        '
        'PlainToolStrip1
        '
        Me.PlainToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.PlainToolStrip1.BackgroundImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.tile_windows_tan
        Me.PlainToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PlainToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBack, Me.btnForward, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.comboProviders, Me.ToolStripSeparator1, Me.btnRefresh, Me.btnStop})
        Me.PlainToolStrip1.Location = New System.Drawing.Point(0, 29)
        Me.PlainToolStrip1.Name = "PlainToolStrip1"
        Me.PlainToolStrip1.Size = New System.Drawing.Size(600, 25)
        Me.PlainToolStrip1.TabIndex = 3
        Me.PlainToolStrip1.Text = "PlainToolStrip1"
        '
        'btnBack
        '
        Me.btnBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(23, 22)
        Me.btnBack.Text = "Previous"
        '
        'btnForward
        '
        Me.btnForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnForward.Image = CType(resources.GetObject("btnForward.Image"), System.Drawing.Image)
        Me.btnForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(23, 22)
        Me.btnForward.Text = "Next"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripLabel2.Text = "Provider:"
        '
        'comboProviders
        '
        Me.comboProviders.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboProviders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboProviders.Name = "comboProviders"
        Me.comboProviders.Size = New System.Drawing.Size(221, 25)
        Me.comboProviders.ToolTipText = "Select a keyword research provider"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnRefresh
        '
        Me.btnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRefresh.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Refresh
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(23, 22)
        Me.btnRefresh.Text = "ToolStripButton1"
        Me.btnRefresh.ToolTipText = "Reload keyword research tool"
        '
        'btnStop
        '
        Me.btnStop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnStop.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_close
        Me.btnStop.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnStop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(23, 22)
        Me.btnStop.Text = "Stop"
        Me.btnStop.Visible = False
        '
        'PlainToolStrip2
        '
        Me.PlainToolStrip2.AutoSize = False
        Me.PlainToolStrip2.BackgroundImage = Global.SelvaZa.SEOInformer.My.Resources.Resources.tile_54px
        Me.PlainToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PlainToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnHelp, Me.ToolStripLabel1})
        Me.PlainToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.PlainToolStrip2.Name = "PlainToolStrip2"
        Me.PlainToolStrip2.Size = New System.Drawing.Size(600, 29)
        Me.PlainToolStrip2.TabIndex = 7
        Me.PlainToolStrip2.Text = "PlainToolStrip2"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnHelp.Image = Global.SelvaZa.SEOInformer.My.Resources.Resources.tb_Help
        Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(23, 26)
        Me.btnHelp.Text = "ToolStripButton1"
        Me.btnHelp.ToolTipText = "Online Help"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Image = CType(resources.GetObject("ToolStripLabel1.Image"), System.Drawing.Image)
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(5, 1, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(265, 26)
        Me.ToolStripLabel1.Text = " SEO Informer  [ Keyword Suggestion Tool ]"
        '
        'keywordResearchControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.panelBrowserOuter)
        Me.Controls.Add(Me.PlainToolStrip1)
        Me.Controls.Add(Me.PlainToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "keywordResearchControl"
        Me.Size = New System.Drawing.Size(600, 541)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.panelBrowserOuter.ResumeLayout(False)
        Me.panelBrowser.ResumeLayout(False)
        Me.PlainToolStrip1.ResumeLayout(False)
        Me.PlainToolStrip1.PerformLayout()
        Me.PlainToolStrip2.ResumeLayout(False)
        Me.PlainToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents panelBrowserOuter As System.Windows.Forms.Panel
    Friend WithEvents progressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents PlainToolStrip1 As PlainToolStrip
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents comboProviders As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnStop As System.Windows.Forms.ToolStripButton
    Friend WithEvents PlainToolStrip2 As PlainToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents panelBrowser As System.Windows.Forms.Panel

End Class
