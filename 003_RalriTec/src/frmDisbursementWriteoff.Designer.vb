<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisbursementWriteoff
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
        Me.lblTransNo = New System.Windows.Forms.Label()
        Me.txtTransNo = New System.Windows.Forms.TextBox()
        Me.lblWriteoffAcc = New System.Windows.Forms.Label()
        Me.lupWriteoffAcc = New RalriTec.ctlLookup()
        Me.lblWriteoff = New System.Windows.Forms.Label()
        Me.dteWriteoff = New System.Windows.Forms.DateTimePicker()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTransNo
        '
        Me.lblTransNo.AutoSize = True
        Me.lblTransNo.Location = New System.Drawing.Point(12, 19)
        Me.lblTransNo.Name = "lblTransNo"
        Me.lblTransNo.Size = New System.Drawing.Size(100, 13)
        Me.lblTransNo.TabIndex = 0
        Me.lblTransNo.Text = "Disbursement No"
        '
        'txtTransNo
        '
        Me.txtTransNo.ReadOnly = True
        Me.txtTransNo.Location = New System.Drawing.Point(150, 15)
        Me.txtTransNo.Name = "txtTransNo"
        Me.txtTransNo.Size = New System.Drawing.Size(80, 20)
        Me.txtTransNo.TabIndex = 1
        '
        'lblWriteoffAcc
        '
        Me.lblWriteoffAcc.AutoSize = True
        Me.lblWriteoffAcc.Location = New System.Drawing.Point(12, 49)
        Me.lblWriteoffAcc.Name = "lblWriteoffAcc"
        Me.lblWriteoffAcc.Size = New System.Drawing.Size(100, 13)
        Me.lblWriteoffAcc.TabIndex = 2
        Me.lblWriteoffAcc.Text = "Write Off Account"
        '
        'lupWriteoffAcc
        '
        Me.lupWriteoffAcc.AmountSplit = Nothing
        Me.lupWriteoffAcc.ForceSplit = False
        Me.lupWriteoffAcc.IsLocked = False
        Me.lupWriteoffAcc.IsSplit = False
        Me.lupWriteoffAcc.Location = New System.Drawing.Point(150, 45)
        Me.lupWriteoffAcc.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupWriteoffAcc.Name = "lupWriteoffAcc"
        Me.lupWriteoffAcc.NominalCodeSplit = Nothing
        Me.lupWriteoffAcc.ShowSplit = False
        Me.lupWriteoffAcc.Size = New System.Drawing.Size(194, 25)
        Me.lupWriteoffAcc.SplitChecksumAmount = 0.0R
        Me.lupWriteoffAcc.TabIndex = 3
        Me.lupWriteoffAcc.TextField = "[PLEASE SELECT]"
        Me.lupWriteoffAcc.Value = ""
        Me.lupWriteoffAcc.VatCodeSplit = Nothing
        '
        'lblWriteoff
        '
        Me.lblWriteoff.AutoSize = True
        Me.lblWriteoff.Location = New System.Drawing.Point(12, 79)
        Me.lblWriteoff.Name = "lblWriteoff"
        Me.lblWriteoff.Size = New System.Drawing.Size(100, 13)
        Me.lblWriteoff.TabIndex = 4
        Me.lblWriteoff.Text = "Write Off Date"
        '
        'dteWriteoff
        '
        Me.dteWriteoff.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteWriteoff.Location = New System.Drawing.Point(150, 75)
        Me.dteWriteoff.Name = "dteWriteoff"
        Me.dteWriteoff.Size = New System.Drawing.Size(110, 20)
        Me.dteWriteoff.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(150, 105)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(240, 105)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDisbursementWriteoff
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(420, 145)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.dteWriteoff)
        Me.Controls.Add(Me.lblWriteoff)
        Me.Controls.Add(Me.lupWriteoffAcc)
        Me.Controls.Add(Me.lblWriteoffAcc)
        Me.Controls.Add(Me.txtTransNo)
        Me.Controls.Add(Me.lblTransNo)
        Me.KeyPreview = True
        Me.Name = "frmDisbursementWriteoff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Disbursement Write Off"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTransNo As System.Windows.Forms.Label
    Friend WithEvents txtTransNo As System.Windows.Forms.TextBox
    Friend WithEvents lblWriteoffAcc As System.Windows.Forms.Label
    Friend WithEvents lupWriteoffAcc As RalriTec.ctlLookup
    Friend WithEvents lblWriteoff As System.Windows.Forms.Label
    Friend WithEvents dteWriteoff As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
