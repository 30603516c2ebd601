<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlFind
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
        Me.components = New System.ComponentModel.Container()
        Me.txtFindValue = New System.Windows.Forms.TextBox()
        Me.cboFindField = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'txtFindValue
        '
        Me.txtFindValue.Location = New System.Drawing.Point(127, 0)
        Me.txtFindValue.Name = "txtFindValue"
        Me.txtFindValue.Size = New System.Drawing.Size(230, 20)
        Me.txtFindValue.TabIndex = 0
        '
        'cboFindField
        '
        Me.cboFindField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFindField.FormattingEnabled = True
        Me.cboFindField.Location = New System.Drawing.Point(0, 0)
        Me.cboFindField.Name = "cboFindField"
        Me.cboFindField.Size = New System.Drawing.Size(121, 21)
        Me.cboFindField.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(363, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ctlFind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cboFindField)
        Me.Controls.Add(Me.txtFindValue)
        Me.Name = "ctlFind"
        Me.Size = New System.Drawing.Size(418, 25)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFindValue As System.Windows.Forms.TextBox
    Friend WithEvents cboFindField As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer


End Class
