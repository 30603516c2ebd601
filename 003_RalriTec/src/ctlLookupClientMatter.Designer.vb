<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlLookupClientMatter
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
    Me.txtClientMatter = New System.Windows.Forms.TextBox
    Me.btnLookup = New System.Windows.Forms.Button
    Me.lblClientMatter = New System.Windows.Forms.Label
    Me.btnSplitLookup = New System.Windows.Forms.Button
    Me.txtRef = New System.Windows.Forms.TextBox
    Me.SuspendLayout()
    '
    'txtClientMatter
    '
    Me.txtClientMatter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtClientMatter.Location = New System.Drawing.Point(0, 1)
    Me.txtClientMatter.Name = "txtClientMatter"
    Me.txtClientMatter.Size = New System.Drawing.Size(125, 20)
    Me.txtClientMatter.TabIndex = 0
    '
    'btnLookup
    '
    Me.btnLookup.Location = New System.Drawing.Point(122, 0)
    Me.btnLookup.Name = "btnLookup"
    Me.btnLookup.Size = New System.Drawing.Size(27, 25)
    Me.btnLookup.TabIndex = 1
    Me.btnLookup.TabStop = False
    Me.btnLookup.Text = "..."
    Me.btnLookup.UseVisualStyleBackColor = True
    '
    'lblClientMatter
    '
    Me.lblClientMatter.AutoSize = True
    Me.lblClientMatter.Location = New System.Drawing.Point(188, 7)
    Me.lblClientMatter.Name = "lblClientMatter"
    Me.lblClientMatter.Size = New System.Drawing.Size(0, 13)
    Me.lblClientMatter.TabIndex = 2
    '
    'btnSplitLookup
    '
    Me.btnSplitLookup.Location = New System.Drawing.Point(155, 0)
    Me.btnSplitLookup.Name = "btnSplitLookup"
    Me.btnSplitLookup.Size = New System.Drawing.Size(27, 25)
    Me.btnSplitLookup.TabIndex = 3
    Me.btnSplitLookup.TabStop = False
    Me.btnSplitLookup.Text = "..."
    Me.btnSplitLookup.UseVisualStyleBackColor = True
    '
    'txtRef
    '
    Me.txtRef.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtRef.Location = New System.Drawing.Point(0, 1)
    Me.txtRef.Name = "txtRef"
    Me.txtRef.Size = New System.Drawing.Size(125, 20)
    Me.txtRef.TabIndex = 4
    Me.txtRef.Visible = False
    '
    'ctlLookupClientMatter
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
    Me.Controls.Add(Me.btnLookup)
    Me.Controls.Add(Me.txtRef)
    Me.Controls.Add(Me.btnSplitLookup)
    Me.Controls.Add(Me.lblClientMatter)
    Me.Controls.Add(Me.txtClientMatter)
    Me.Name = "ctlLookupClientMatter"
    Me.Size = New System.Drawing.Size(440, 26)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents txtClientMatter As System.Windows.Forms.TextBox
  Friend WithEvents btnLookup As System.Windows.Forms.Button
  Friend WithEvents lblClientMatter As System.Windows.Forms.Label
  Friend WithEvents btnSplitLookup As System.Windows.Forms.Button
  Friend WithEvents txtRef As System.Windows.Forms.TextBox

End Class
