<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchasePaymentAdd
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
        Me.lblBank = New System.Windows.Forms.Label()
        Me.lupBank = New RalriTec.ctlLookup()
        Me.lblSupplier = New System.Windows.Forms.Label()
        Me.lupSupplier = New RalriTec.ctlLookup()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblDiscount = New System.Windows.Forms.Label()
        Me.curDiscount = New RalriTec.ctlCurrencyBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
        Me.txtDetail3 = New System.Windows.Forms.TextBox()
        Me.txtDetail4 = New System.Windows.Forms.TextBox()
        Me.txtDetail5 = New System.Windows.Forms.TextBox()
        Me.chkIncludeInReturn = New System.Windows.Forms.CheckBox()
        Me.grdInvoices = New System.Windows.Forms.DataGridView()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.colInvNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colOutstanding = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAllocate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTrans
        '
        Me.lblTrans.AutoSize = True
        Me.lblTrans.Location = New System.Drawing.Point(12, 19)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(110, 13)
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
        Me.lblRefNo.Size = New System.Drawing.Size(110, 13)
        Me.lblRefNo.TabIndex = 2
        Me.lblRefNo.Text = "Reference"
        '
        'txtRefNo
        '
        Me.txtRefNo.MaxLength = 10
        Me.txtRefNo.Location = New System.Drawing.Point(130, 45)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 3
        '
        'lblBank
        '
        Me.lblBank.AutoSize = True
        Me.lblBank.Location = New System.Drawing.Point(12, 79)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(110, 13)
        Me.lblBank.TabIndex = 4
        Me.lblBank.Text = "Bank"
        '
        'lupBank
        '
        Me.lupBank.AmountSplit = Nothing
        Me.lupBank.ForceSplit = False
        Me.lupBank.IsLocked = False
        Me.lupBank.IsSplit = False
        Me.lupBank.Location = New System.Drawing.Point(130, 75)
        Me.lupBank.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupBank.Name = "lupBank"
        Me.lupBank.NominalCodeSplit = Nothing
        Me.lupBank.ShowSplit = False
        Me.lupBank.Size = New System.Drawing.Size(300, 25)
        Me.lupBank.SplitChecksumAmount = 0.0R
        Me.lupBank.TabIndex = 5
        Me.lupBank.TextField = "[PLEASE SELECT]"
        '
        'lblSupplier
        '
        Me.lblSupplier.AutoSize = True
        Me.lblSupplier.Location = New System.Drawing.Point(12, 109)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Size = New System.Drawing.Size(110, 13)
        Me.lblSupplier.TabIndex = 6
        Me.lblSupplier.Text = "Supplier"
        '
        'lupSupplier
        '
        Me.lupSupplier.AmountSplit = Nothing
        Me.lupSupplier.ForceSplit = False
        Me.lupSupplier.IsLocked = False
        Me.lupSupplier.IsSplit = False
        Me.lupSupplier.Location = New System.Drawing.Point(130, 105)
        Me.lupSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupSupplier.Name = "lupSupplier"
        Me.lupSupplier.NominalCodeSplit = Nothing
        Me.lupSupplier.ShowSplit = False
        Me.lupSupplier.Size = New System.Drawing.Size(300, 25)
        Me.lupSupplier.SplitChecksumAmount = 0.0R
        Me.lupSupplier.TabIndex = 7
        Me.lupSupplier.TextField = "[PLEASE SELECT]"
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 139)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(110, 13)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 135)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.Size = New System.Drawing.Size(120, 20)
        Me.curAmount.TabIndex = 9
        Me.curAmount.Value = 0.0R
        '
        'lblDiscount
        '
        Me.lblDiscount.AutoSize = True
        Me.lblDiscount.Location = New System.Drawing.Point(12, 169)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(110, 13)
        Me.lblDiscount.TabIndex = 10
        Me.lblDiscount.Text = "Discount"
        '
        'curDiscount
        '
        Me.curDiscount.bNudgeFix = False
        Me.curDiscount.IsReadOnly = False
        Me.curDiscount.Location = New System.Drawing.Point(130, 165)
        Me.curDiscount.Name = "curDiscount"
        Me.curDiscount.Size = New System.Drawing.Size(120, 20)
        Me.curDiscount.TabIndex = 11
        Me.curDiscount.Value = 0.0R
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 199)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(110, 13)
        Me.lblDetail.TabIndex = 12
        Me.lblDetail.Text = "Details"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 50
        Me.txtDetail1.Location = New System.Drawing.Point(130, 195)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail1.TabIndex = 13
        '
        'txtDetail2
        '
        Me.txtDetail2.MaxLength = 50
        Me.txtDetail2.Location = New System.Drawing.Point(130, 220)
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail2.TabIndex = 14
        '
        'txtDetail3
        '
        Me.txtDetail3.MaxLength = 50
        Me.txtDetail3.Location = New System.Drawing.Point(130, 245)
        Me.txtDetail3.Name = "txtDetail3"
        Me.txtDetail3.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail3.TabIndex = 15
        '
        'txtDetail4
        '
        Me.txtDetail4.MaxLength = 50
        Me.txtDetail4.Location = New System.Drawing.Point(130, 270)
        Me.txtDetail4.Name = "txtDetail4"
        Me.txtDetail4.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail4.TabIndex = 16
        '
        'txtDetail5
        '
        Me.txtDetail5.MaxLength = 50
        Me.txtDetail5.Location = New System.Drawing.Point(130, 295)
        Me.txtDetail5.Name = "txtDetail5"
        Me.txtDetail5.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail5.TabIndex = 17
        '
        'chkIncludeInReturn
        '
        Me.chkIncludeInReturn.Location = New System.Drawing.Point(130, 322)
        Me.chkIncludeInReturn.Name = "chkIncludeInReturn"
        Me.chkIncludeInReturn.Size = New System.Drawing.Size(250, 17)
        Me.chkIncludeInReturn.TabIndex = 18
        Me.chkIncludeInReturn.Text = "Include in third party return"
        Me.chkIncludeInReturn.UseVisualStyleBackColor = True
        '
        'grdInvoices
        '
        Me.grdInvoices.AllowUserToAddRows = False
        Me.grdInvoices.AllowUserToDeleteRows = False
        Me.grdInvoices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdInvoices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colInvNo, Me.colRefNo, Me.colDetail, Me.colOutstanding, Me.colAllocate})
        Me.grdInvoices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdInvoices.Location = New System.Drawing.Point(12, 350)
        Me.grdInvoices.Name = "grdInvoices"
        Me.grdInvoices.Size = New System.Drawing.Size(596, 150)
        Me.grdInvoices.TabIndex = 19
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(440, 515)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(530, 515)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'colInvNo
        '
        Me.colInvNo.HeaderText = "Invoice"
        Me.colInvNo.Name = "colInvNo"
        Me.colInvNo.ReadOnly = True
        Me.colInvNo.Width = 60
        '
        'colRefNo
        '
        Me.colRefNo.HeaderText = "Ref"
        Me.colRefNo.Name = "colRefNo"
        Me.colRefNo.ReadOnly = True
        Me.colRefNo.Width = 80
        '
        'colDetail
        '
        Me.colDetail.HeaderText = "Detail"
        Me.colDetail.Name = "colDetail"
        Me.colDetail.ReadOnly = True
        Me.colDetail.Width = 180
        '
        'colOutstanding
        '
        Me.colOutstanding.HeaderText = "Outstanding"
        Me.colOutstanding.Name = "colOutstanding"
        Me.colOutstanding.ReadOnly = True
        Me.colOutstanding.Width = 90
        '
        'colAllocate
        '
        Me.colAllocate.HeaderText = "Allocate"
        Me.colAllocate.Name = "colAllocate"
        Me.colAllocate.Width = 90
        '
        'frmPurchasePaymentAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(620, 555)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdInvoices)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.txtDetail5)
        Me.Controls.Add(Me.txtDetail4)
        Me.Controls.Add(Me.txtDetail3)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.curDiscount)
        Me.Controls.Add(Me.lblDiscount)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lupSupplier)
        Me.Controls.Add(Me.lblSupplier)
        Me.Controls.Add(Me.lupBank)
        Me.Controls.Add(Me.lblBank)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPurchasePaymentAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pay Supplier"
        CType(Me.grdInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents lupBank As RalriTec.ctlLookup
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents lupSupplier As RalriTec.ctlLookup
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDiscount As System.Windows.Forms.Label
    Friend WithEvents curDiscount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail5 As System.Windows.Forms.TextBox
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents grdInvoices As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents colInvNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colOutstanding As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAllocate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
