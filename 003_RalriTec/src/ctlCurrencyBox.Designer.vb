<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlCurrencyBox
    Inherits System.Windows.Forms.UserControl

    'ctlCurrencyBox overrides dispose to clean up the component list.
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
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.txtForeignCurr = New System.Windows.Forms.TextBox
        Me.txtForeignAmt = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.MaxLength = 15
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(94, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtForeignCurr
        '
        Me.txtForeignCurr.Location = New System.Drawing.Point(102, 0)
        Me.txtForeignCurr.Name = "txtForeignCurr"
        Me.txtForeignCurr.ReadOnly = True
        Me.txtForeignCurr.Size = New System.Drawing.Size(44, 20)
        Me.txtForeignCurr.TabIndex = 1
        Me.txtForeignCurr.TabStop = False
        '
        'txtForeignAmt
        '
        Me.txtForeignAmt.Location = New System.Drawing.Point(152, 0)
        Me.txtForeignAmt.Name = "txtForeignAmt"
        Me.txtForeignAmt.ReadOnly = True
        Me.txtForeignAmt.Size = New System.Drawing.Size(76, 20)
        Me.txtForeignAmt.TabIndex = 2
        Me.txtForeignAmt.TabStop = False
        '
        'ctlCurrencyBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.txtForeignAmt)
        Me.Controls.Add(Me.txtForeignCurr)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "ctlCurrencyBox"
        Me.Size = New System.Drawing.Size(231, 20)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtForeignCurr As System.Windows.Forms.TextBox
    Friend WithEvents txtForeignAmt As System.Windows.Forms.TextBox

End Class
