<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReceivedAdd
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
        Me.lblTrans = New System.Windows.Forms.Label()
        Me.dteTrans = New System.Windows.Forms.DateTimePicker()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.ctlClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblDiscount = New System.Windows.Forms.Label()
        Me.curDiscount = New RalriTec.ctlCurrencyBox()
        Me.lblFees = New System.Windows.Forms.Label()
        Me.curFees = New RalriTec.ctlCurrencyBox()
        Me.lblVat = New System.Windows.Forms.Label()
        Me.curVat = New RalriTec.ctlCurrencyBox()
        Me.lblOutlays = New System.Windows.Forms.Label()
        Me.curOutlays = New RalriTec.ctlCurrencyBox()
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
        'lblTrans
        '
        Me.lblTrans.AutoSize = True
        Me.lblTrans.Location = New System.Drawing.Point(12, 19)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(100, 13)
        Me.lblTrans.TabIndex = 0
        Me.lblTrans.Text = "Date"
        '
        'dteTrans
        '
        Me.dteTrans.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteTrans.Location = New System.Drawing.Point(130, 15)
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Size = New System.Drawing.Size(110, 20)
        Me.dteTrans.TabIndex = 1
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 49)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(100, 13)
        Me.lblRefNo.TabIndex = 2
        Me.lblRefNo.Text = "Reference"
        '
        'txtRefNo
        '
        Me.txtRefNo.MaxLength = 20
        Me.txtRefNo.Location = New System.Drawing.Point(130, 45)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 3
        '
        'lblClientMatter
        '
        Me.lblClientMatter.AutoSize = True
        Me.lblClientMatter.Location = New System.Drawing.Point(12, 79)
        Me.lblClientMatter.Name = "lblClientMatter"
        Me.lblClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblClientMatter.TabIndex = 4
        Me.lblClientMatter.Text = "Client/Matter"
        '
        'ctlClientMatter
        '
        Me.ctlClientMatter.EnableSplit = False
        Me.ctlClientMatter.Location = New System.Drawing.Point(130, 75)
        Me.ctlClientMatter.Name = "ctlClientMatter"
        Me.ctlClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlClientMatter.TabIndex = 5
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 109)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 6
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 105)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.Size = New System.Drawing.Size(110, 20)
        Me.curAmount.TabIndex = 7
        Me.curAmount.Value = 0.0R
        '
        'lblDiscount
        '
        Me.lblDiscount.AutoSize = True
        Me.lblDiscount.Location = New System.Drawing.Point(12, 139)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(100, 13)
        Me.lblDiscount.TabIndex = 8
        Me.lblDiscount.Text = "Discount"
        '
        'curDiscount
        '
        Me.curDiscount.bNudgeFix = False
        Me.curDiscount.IsReadOnly = False
        Me.curDiscount.Location = New System.Drawing.Point(130, 135)
        Me.curDiscount.Name = "curDiscount"
        Me.curDiscount.Size = New System.Drawing.Size(110, 20)
        Me.curDiscount.TabIndex = 9
        Me.curDiscount.Value = 0.0R
        '
        'lblFees
        '
        Me.lblFees.AutoSize = True
        Me.lblFees.Visible = False
        Me.lblFees.Location = New System.Drawing.Point(12, 169)
        Me.lblFees.Name = "lblFees"
        Me.lblFees.Size = New System.Drawing.Size(100, 13)
        Me.lblFees.TabIndex = 10
        Me.lblFees.Text = "Fees"
        '
        'curFees
        '
        Me.curFees.bNudgeFix = False
        Me.curFees.IsReadOnly = False
        Me.curFees.Visible = False
        Me.curFees.Location = New System.Drawing.Point(130, 165)
        Me.curFees.Name = "curFees"
        Me.curFees.Size = New System.Drawing.Size(110, 20)
        Me.curFees.TabIndex = 11
        Me.curFees.Value = 0.0R
        '
        'lblVat
        '
        Me.lblVat.AutoSize = True
        Me.lblVat.Visible = False
        Me.lblVat.Location = New System.Drawing.Point(12, 199)
        Me.lblVat.Name = "lblVat"
        Me.lblVat.Size = New System.Drawing.Size(100, 13)
        Me.lblVat.TabIndex = 12
        Me.lblVat.Text = "VAT"
        '
        'curVat
        '
        Me.curVat.bNudgeFix = False
        Me.curVat.IsReadOnly = False
        Me.curVat.Visible = False
        Me.curVat.Location = New System.Drawing.Point(130, 195)
        Me.curVat.Name = "curVat"
        Me.curVat.Size = New System.Drawing.Size(110, 20)
        Me.curVat.TabIndex = 13
        Me.curVat.Value = 0.0R
        '
        'lblOutlays
        '
        Me.lblOutlays.AutoSize = True
        Me.lblOutlays.Visible = False
        Me.lblOutlays.Location = New System.Drawing.Point(12, 229)
        Me.lblOutlays.Name = "lblOutlays"
        Me.lblOutlays.Size = New System.Drawing.Size(100, 13)
        Me.lblOutlays.TabIndex = 14
        Me.lblOutlays.Text = "Outlays"
        '
        'curOutlays
        '
        Me.curOutlays.bNudgeFix = False
        Me.curOutlays.IsReadOnly = False
        Me.curOutlays.Visible = False
        Me.curOutlays.Location = New System.Drawing.Point(130, 225)
        Me.curOutlays.Name = "curOutlays"
        Me.curOutlays.Size = New System.Drawing.Size(110, 20)
        Me.curOutlays.TabIndex = 15
        Me.curOutlays.Value = 0.0R
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 259)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail.TabIndex = 16
        Me.lblDetail.Text = "Details"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 40
        Me.txtDetail1.Location = New System.Drawing.Point(130, 255)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail1.TabIndex = 17
        '
        'txtDetail2
        '
        Me.txtDetail2.MaxLength = 40
        Me.txtDetail2.Location = New System.Drawing.Point(130, 279)
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail2.TabIndex = 18
        '
        'txtDetail3
        '
        Me.txtDetail3.MaxLength = 40
        Me.txtDetail3.Location = New System.Drawing.Point(130, 303)
        Me.txtDetail3.Name = "txtDetail3"
        Me.txtDetail3.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail3.TabIndex = 19
        '
        'txtDetail4
        '
        Me.txtDetail4.MaxLength = 40
        Me.txtDetail4.Location = New System.Drawing.Point(130, 327)
        Me.txtDetail4.Name = "txtDetail4"
        Me.txtDetail4.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail4.TabIndex = 20
        '
        'txtDetail5
        '
        Me.txtDetail5.MaxLength = 40
        Me.txtDetail5.Location = New System.Drawing.Point(130, 351)
        Me.txtDetail5.Name = "txtDetail5"
        Me.txtDetail5.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail5.TabIndex = 21
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(250, 385)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 22
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(340, 385)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCashReceivedAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(590, 425)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDetail5)
        Me.Controls.Add(Me.txtDetail4)
        Me.Controls.Add(Me.txtDetail3)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.curOutlays)
        Me.Controls.Add(Me.lblOutlays)
        Me.Controls.Add(Me.curVat)
        Me.Controls.Add(Me.lblVat)
        Me.Controls.Add(Me.curFees)
        Me.Controls.Add(Me.lblFees)
        Me.Controls.Add(Me.curDiscount)
        Me.Controls.Add(Me.lblDiscount)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.KeyPreview = True
        Me.Name = "frmCashReceivedAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Received"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDiscount As System.Windows.Forms.Label
    Friend WithEvents curDiscount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblFees As System.Windows.Forms.Label
    Friend WithEvents curFees As RalriTec.ctlCurrencyBox
    Friend WithEvents lblVat As System.Windows.Forms.Label
    Friend WithEvents curVat As RalriTec.ctlCurrencyBox
    Friend WithEvents lblOutlays As System.Windows.Forms.Label
    Friend WithEvents curOutlays As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail5 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
