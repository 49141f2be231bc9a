<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.labelProductName = New System.Windows.Forms.Label
        Me.labelVersion = New System.Windows.Forms.Label
        Me.labelCopyright = New System.Windows.Forms.Label
        Me.linkWebSite = New System.Windows.Forms.LinkLabel
        Me.linkPageAnalyzer = New System.Windows.Forms.LinkLabel
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.labelProductName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.labelVersion, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.labelCopyright, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.linkWebSite, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.linkPageAnalyzer, 0, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 82)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 90)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'labelProductName
        '
        Me.labelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labelProductName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelProductName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.labelProductName.Location = New System.Drawing.Point(6, 0)
        Me.labelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labelProductName.Name = "labelProductName"
        Me.labelProductName.Size = New System.Drawing.Size(191, 15)
        Me.labelProductName.TabIndex = 1
        Me.labelProductName.Text = "SEO Informer"
        Me.labelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelVersion
        '
        Me.labelVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labelVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.labelVersion.Location = New System.Drawing.Point(6, 15)
        Me.labelVersion.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labelVersion.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labelVersion.Name = "labelVersion"
        Me.labelVersion.Size = New System.Drawing.Size(191, 15)
        Me.labelVersion.TabIndex = 2
        Me.labelVersion.Text = "Version 1.0.0"
        Me.labelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCopyright
        '
        Me.labelCopyright.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labelCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.labelCopyright.Location = New System.Drawing.Point(6, 30)
        Me.labelCopyright.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labelCopyright.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labelCopyright.Name = "labelCopyright"
        Me.labelCopyright.Size = New System.Drawing.Size(191, 17)
        Me.labelCopyright.TabIndex = 3
        Me.labelCopyright.Text = "(c) 2006 SelvaZa, LLC."
        Me.labelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkWebSite
        '
        Me.linkWebSite.AutoSize = True
        Me.linkWebSite.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkWebSite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.linkWebSite.LinkColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.linkWebSite.Location = New System.Drawing.Point(3, 50)
        Me.linkWebSite.Name = "linkWebSite"
        Me.linkWebSite.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.linkWebSite.Size = New System.Drawing.Size(155, 13)
        Me.linkWebSite.TabIndex = 4
        Me.linkWebSite.TabStop = True
        Me.linkWebSite.Text = "http://www.seo-informer.example"
        Me.linkWebSite.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        '
        'linkPageAnalyzer
        '
        Me.linkPageAnalyzer.AutoSize = True
        Me.linkPageAnalyzer.Font = Me.linkWebSite.Font
        Me.linkPageAnalyzer.LinkColor = Me.linkWebSite.LinkColor
        Me.linkPageAnalyzer.Location = New System.Drawing.Point(3, 70)
        Me.linkPageAnalyzer.Name = "linkPageAnalyzer"
        Me.linkPageAnalyzer.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.linkPageAnalyzer.Size = New System.Drawing.Size(155, 13)
        Me.linkPageAnalyzer.TabIndex = 5
        Me.linkPageAnalyzer.TabStop = True
        Me.linkPageAnalyzer.Text = "Analyze a remote page"
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(332, 301)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AboutForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents labelProductName As System.Windows.Forms.Label
    Friend WithEvents labelVersion As System.Windows.Forms.Label
    Friend WithEvents labelCopyright As System.Windows.Forms.Label
    Friend WithEvents linkWebSite As System.Windows.Forms.LinkLabel
    Friend WithEvents linkPageAnalyzer As System.Windows.Forms.LinkLabel
End Class
