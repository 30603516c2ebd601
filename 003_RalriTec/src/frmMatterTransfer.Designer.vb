<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatterTransfer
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
        Me.lblMatter = New System.Windows.Forms.Label()
        Me.txtMatter = New System.Windows.Forms.TextBox()
        Me.lblOldClient = New System.Windows.Forms.Label()
        Me.txtOldClient = New System.Windows.Forms.TextBox()
        Me.lblNewClient = New System.Windows.Forms.Label()
        Me.lupNewClient = New RalriTec.ctlLookupClient()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMatter
        '
        Me.lblMatter.AutoSize = True
        Me.lblMatter.Location = New System.Drawing.Point(15, 19)
        Me.lblMatter.Name = "lblMatter"
        Me.lblMatter.Size = New System.Drawing.Size(60, 13)
        Me.lblMatter.TabIndex = 0
        Me.lblMatter.Text = "Matter"
        '
        'txtMatter
        '
        Me.txtMatter.Location = New System.Drawing.Point(100, 15)
        Me.txtMatter.ReadOnly = True
        Me.txtMatter.Name = "txtMatter"
        Me.txtMatter.Size = New System.Drawing.Size(100, 20)
        Me.txtMatter.TabIndex = 1
        '
        'lblOldClient
        '
        Me.lblOldClient.AutoSize = True
        Me.lblOldClient.Location = New System.Drawing.Point(15, 47)
        Me.lblOldClient.Name = "lblOldClient"
        Me.lblOldClient.Size = New System.Drawing.Size(60, 13)
        Me.lblOldClient.TabIndex = 2
        Me.lblOldClient.Text = "From Client"
        '
        'txtOldClient
        '
        Me.txtOldClient.Location = New System.Drawing.Point(100, 43)
        Me.txtOldClient.ReadOnly = True
        Me.txtOldClient.Name = "txtOldClient"
        Me.txtOldClient.Size = New System.Drawing.Size(100, 20)
        Me.txtOldClient.TabIndex = 3
        '
        'lblNewClient
        '
        Me.lblNewClient.AutoSize = True
        Me.lblNewClient.Location = New System.Drawing.Point(15, 75)
        Me.lblNewClient.Name = "lblNewClient"
        Me.lblNewClient.Size = New System.Drawing.Size(60, 13)
        Me.lblNewClient.TabIndex = 4
        Me.lblNewClient.Text = "To Client"
        '
        'lupNewClient
        '
        Me.lupNewClient.Location = New System.Drawing.Point(100, 71)
        Me.lupNewClient.Name = "lupNewClient"
        Me.lupNewClient.Size = New System.Drawing.Size(300, 26)
        Me.lupNewClient.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(245, 105)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "Transfer"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(326, 105)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmMatterTransfer
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(414, 141)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lupNewClient)
        Me.Controls.Add(Me.lblNewClient)
        Me.Controls.Add(Me.txtOldClient)
        Me.Controls.Add(Me.lblOldClient)
        Me.Controls.Add(Me.txtMatter)
        Me.Controls.Add(Me.lblMatter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMatterTransfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matter Transfer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMatter As System.Windows.Forms.Label
    Friend WithEvents txtMatter As System.Windows.Forms.TextBox
    Friend WithEvents lblOldClient As System.Windows.Forms.Label
    Friend WithEvents txtOldClient As System.Windows.Forms.TextBox
    Friend WithEvents lblNewClient As System.Windows.Forms.Label
    Friend WithEvents lupNewClient As RalriTec.ctlLookupClient
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
