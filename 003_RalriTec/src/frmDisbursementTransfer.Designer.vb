<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisbursementTransfer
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
        Me.lblFromClientMatter = New System.Windows.Forms.Label()
        Me.txtFromClientMatter = New System.Windows.Forms.TextBox()
        Me.lblToClientMatter = New System.Windows.Forms.Label()
        Me.ctlToClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblTransfer = New System.Windows.Forms.Label()
        Me.dteTransfer = New System.Windows.Forms.DateTimePicker()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
        Me.txtDetail3 = New System.Windows.Forms.TextBox()
        Me.txtDetail4 = New System.Windows.Forms.TextBox()
        Me.txtDetail5 = New System.Windows.Forms.TextBox()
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
        Me.txtTransNo.Location = New System.Drawing.Point(130, 15)
        Me.txtTransNo.Name = "txtTransNo"
        Me.txtTransNo.Size = New System.Drawing.Size(80, 20)
        Me.txtTransNo.TabIndex = 1
        '
        'lblFromClientMatter
        '
        Me.lblFromClientMatter.AutoSize = True
        Me.lblFromClientMatter.Location = New System.Drawing.Point(12, 49)
        Me.lblFromClientMatter.Name = "lblFromClientMatter"
        Me.lblFromClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblFromClientMatter.TabIndex = 2
        Me.lblFromClientMatter.Text = "From Client/Matter"
        '
        'txtFromClientMatter
        '
        Me.txtFromClientMatter.ReadOnly = True
        Me.txtFromClientMatter.Location = New System.Drawing.Point(130, 45)
        Me.txtFromClientMatter.Name = "txtFromClientMatter"
        Me.txtFromClientMatter.Size = New System.Drawing.Size(200, 20)
        Me.txtFromClientMatter.TabIndex = 3
        '
        'lblToClientMatter
        '
        Me.lblToClientMatter.AutoSize = True
        Me.lblToClientMatter.Location = New System.Drawing.Point(12, 79)
        Me.lblToClientMatter.Name = "lblToClientMatter"
        Me.lblToClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblToClientMatter.TabIndex = 4
        Me.lblToClientMatter.Text = "To Client/Matter"
        '
        'ctlToClientMatter
        '
        Me.ctlToClientMatter.EnableSplit = False
        Me.ctlToClientMatter.Location = New System.Drawing.Point(130, 75)
        Me.ctlToClientMatter.Name = "ctlToClientMatter"
        Me.ctlToClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlToClientMatter.TabIndex = 5
        '
        'lblTransfer
        '
        Me.lblTransfer.AutoSize = True
        Me.lblTransfer.Location = New System.Drawing.Point(12, 109)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(100, 13)
        Me.lblTransfer.TabIndex = 6
        Me.lblTransfer.Text = "Transfer Date"
        '
        'dteTransfer
        '
        Me.dteTransfer.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteTransfer.Location = New System.Drawing.Point(130, 105)
        Me.dteTransfer.Name = "dteTransfer"
        Me.dteTransfer.Size = New System.Drawing.Size(110, 20)
        Me.dteTransfer.TabIndex = 7
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 139)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 135)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.Size = New System.Drawing.Size(110, 20)
        Me.curAmount.TabIndex = 9
        Me.curAmount.Value = 0.0R
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 169)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail.TabIndex = 10
        Me.lblDetail.Text = "Details"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 40
        Me.txtDetail1.Location = New System.Drawing.Point(130, 165)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail1.TabIndex = 11
        '
        'txtDetail2
        '
        Me.txtDetail2.MaxLength = 40
        Me.txtDetail2.Location = New System.Drawing.Point(130, 189)
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail2.TabIndex = 12
        '
        'txtDetail3
        '
        Me.txtDetail3.MaxLength = 40
        Me.txtDetail3.Location = New System.Drawing.Point(130, 213)
        Me.txtDetail3.Name = "txtDetail3"
        Me.txtDetail3.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail3.TabIndex = 13
        '
        'txtDetail4
        '
        Me.txtDetail4.MaxLength = 40
        Me.txtDetail4.Location = New System.Drawing.Point(130, 237)
        Me.txtDetail4.Name = "txtDetail4"
        Me.txtDetail4.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail4.TabIndex = 14
        '
        'txtDetail5
        '
        Me.txtDetail5.MaxLength = 40
        Me.txtDetail5.Location = New System.Drawing.Point(130, 261)
        Me.txtDetail5.Name = "txtDetail5"
        Me.txtDetail5.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail5.TabIndex = 15
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(250, 295)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 16
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(340, 295)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDisbursementTransfer
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(590, 335)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDetail5)
        Me.Controls.Add(Me.txtDetail4)
        Me.Controls.Add(Me.txtDetail3)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.dteTransfer)
        Me.Controls.Add(Me.lblTransfer)
        Me.Controls.Add(Me.ctlToClientMatter)
        Me.Controls.Add(Me.lblToClientMatter)
        Me.Controls.Add(Me.txtFromClientMatter)
        Me.Controls.Add(Me.lblFromClientMatter)
        Me.Controls.Add(Me.txtTransNo)
        Me.Controls.Add(Me.lblTransNo)
        Me.KeyPreview = True
        Me.Name = "frmDisbursementTransfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Disbursement Transfer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTransNo As System.Windows.Forms.Label
    Friend WithEvents txtTransNo As System.Windows.Forms.TextBox
    Friend WithEvents lblFromClientMatter As System.Windows.Forms.Label
    Friend WithEvents txtFromClientMatter As System.Windows.Forms.TextBox
    Friend WithEvents lblToClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlToClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblTransfer As System.Windows.Forms.Label
    Friend WithEvents dteTransfer As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail5 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
