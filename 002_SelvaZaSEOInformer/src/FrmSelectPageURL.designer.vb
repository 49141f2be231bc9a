<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPageURL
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.comboURL = New System.Windows.Forms.ComboBox
        Me.chkShowOnlyUnassignedPages = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(334, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please select the web form into which the metadata should be placed"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(255, 95)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(336, 95)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'comboURL
        '
        Me.comboURL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboURL.FormattingEnabled = True
        Me.comboURL.Location = New System.Drawing.Point(15, 59)
        Me.comboURL.Name = "comboURL"
        Me.comboURL.Size = New System.Drawing.Size(396, 21)
        Me.comboURL.TabIndex = 4
        '
        'chkShowOnlyUnassignedPages
        '
        Me.chkShowOnlyUnassignedPages.AutoSize = True
        Me.chkShowOnlyUnassignedPages.Location = New System.Drawing.Point(15, 27)
        Me.chkShowOnlyUnassignedPages.Name = "chkShowOnlyUnassignedPages"
        Me.chkShowOnlyUnassignedPages.Size = New System.Drawing.Size(251, 17)
        Me.chkShowOnlyUnassignedPages.TabIndex = 5
        Me.chkShowOnlyUnassignedPages.Text = "Exclude web pages that already have metadata"
        Me.chkShowOnlyUnassignedPages.UseVisualStyleBackColor = True
        '
        'frmAssignMetadata
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(418, 142)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkShowOnlyUnassignedPages)
        Me.Controls.Add(Me.comboURL)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAssignMetadata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Re-assign Metadata"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents comboURL As System.Windows.Forms.ComboBox
    Friend WithEvents chkShowOnlyUnassignedPages As System.Windows.Forms.CheckBox
End Class
