<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlLookup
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
        Me.cboLookup = New System.Windows.Forms.ComboBox()
        Me.btnLookup = New System.Windows.Forms.Button()
        Me.btnLookupSplit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cboLookup
        '
        Me.cboLookup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboLookup.FormattingEnabled = True
        Me.cboLookup.Location = New System.Drawing.Point(0, 0)
        Me.cboLookup.Name = "cboLookup"
        Me.cboLookup.Size = New System.Drawing.Size(111, 21)
        Me.cboLookup.TabIndex = 0
        '
        'btnLookup
        '
        Me.btnLookup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLookup.Location = New System.Drawing.Point(117, 0)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(26, 22)
        Me.btnLookup.TabIndex = 1
        Me.btnLookup.TabStop = False
        Me.btnLookup.Text = "..."
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'btnLookupSplit
        '
        Me.btnLookupSplit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLookupSplit.Location = New System.Drawing.Point(149, 0)
        Me.btnLookupSplit.Name = "btnLookupSplit"
        Me.btnLookupSplit.Size = New System.Drawing.Size(26, 22)
        Me.btnLookupSplit.TabIndex = 2
        Me.btnLookupSplit.TabStop = False
        Me.btnLookupSplit.Text = "..."
        Me.btnLookupSplit.UseVisualStyleBackColor = True
        Me.btnLookupSplit.Visible = False
        '
        'ctlLookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.btnLookupSplit)
        Me.Controls.Add(Me.btnLookup)
        Me.Controls.Add(Me.cboLookup)
        Me.Name = "ctlLookup"
        Me.Size = New System.Drawing.Size(174, 24)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboLookup As System.Windows.Forms.ComboBox
    Friend WithEvents btnLookup As System.Windows.Forms.Button
    Friend WithEvents btnLookupSplit As System.Windows.Forms.Button

End Class
