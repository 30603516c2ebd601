<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlLookupClient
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
    Me.btnLookup = New System.Windows.Forms.Button
    Me.txtClient = New System.Windows.Forms.TextBox
    Me.lblClientName = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'btnLookup
    '
    Me.btnLookup.Location = New System.Drawing.Point(122, 0)
    Me.btnLookup.Name = "btnLookup"
    Me.btnLookup.Size = New System.Drawing.Size(27, 25)
    Me.btnLookup.TabIndex = 3
    Me.btnLookup.TabStop = False
    Me.btnLookup.Text = "..."
    Me.btnLookup.UseVisualStyleBackColor = True
    '
    'txtClient
    '
    Me.txtClient.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtClient.Location = New System.Drawing.Point(0, 0)
    Me.txtClient.Name = "txtClient"
    Me.txtClient.Size = New System.Drawing.Size(125, 20)
    Me.txtClient.TabIndex = 2
    '
    'lblClientName
    '
    Me.lblClientName.AutoSize = True
    Me.lblClientName.Location = New System.Drawing.Point(164, 6)
    Me.lblClientName.Name = "lblClientName"
    Me.lblClientName.Size = New System.Drawing.Size(0, 13)
    Me.lblClientName.TabIndex = 5
    '
    'ctlLookupClient
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
    Me.Controls.Add(Me.lblClientName)
    Me.Controls.Add(Me.btnLookup)
    Me.Controls.Add(Me.txtClient)
    Me.Name = "ctlLookupClient"
    Me.Size = New System.Drawing.Size(405, 32)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents btnLookup As System.Windows.Forms.Button
  Friend WithEvents txtClient As System.Windows.Forms.TextBox
  Friend WithEvents lblClientName As System.Windows.Forms.Label

End Class
