<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientMatterSelect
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
        Me.txtClientMatter = New System.Windows.Forms.TextBox()
        Me.btnLookup = New System.Windows.Forms.Button()
        Me.lblClientMatterDesc = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtClientMatter
        '
        Me.txtClientMatter.Location = New System.Drawing.Point(3, 3)
        Me.txtClientMatter.Name = "txtClientMatter"
        Me.txtClientMatter.Size = New System.Drawing.Size(100, 20)
        Me.txtClientMatter.TabIndex = 0
        '
        'btnLookup
        '
        Me.btnLookup.Location = New System.Drawing.Point(100, 3)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(25, 23)
        Me.btnLookup.TabIndex = 1
        Me.btnLookup.Text = ".."
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'lblClientMatterDesc
        '
        Me.lblClientMatterDesc.AutoSize = True
        Me.lblClientMatterDesc.Location = New System.Drawing.Point(144, 10)
        Me.lblClientMatterDesc.Name = "lblClientMatterDesc"
        Me.lblClientMatterDesc.Size = New System.Drawing.Size(39, 13)
        Me.lblClientMatterDesc.TabIndex = 2
        Me.lblClientMatterDesc.Text = "Label1"
        '
        'ClientMatterSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.lblClientMatterDesc)
        Me.Controls.Add(Me.btnLookup)
        Me.Controls.Add(Me.txtClientMatter)
        Me.Name = "ClientMatterSelect"
        Me.Size = New System.Drawing.Size(435, 40)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtClientMatter As System.Windows.Forms.TextBox
    Friend WithEvents btnLookup As System.Windows.Forms.Button
    Friend WithEvents lblClientMatterDesc As System.Windows.Forms.Label

End Class
