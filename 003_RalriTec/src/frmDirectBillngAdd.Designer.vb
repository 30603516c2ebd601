<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectBillngAdd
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
        Me.lblDetail1 = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.lblAnalysisCode = New System.Windows.Forms.Label()
        Me.lupAnalysisCode = New RalriTec.ctlLookup()
        Me.grdItems = New System.Windows.Forms.DataGridView()
        Me.colBill = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colDisbNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colItemDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAmtToBill = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVatCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVatAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colWriteOff = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lblNet = New System.Windows.Forms.Label()
        Me.curNet = New RalriTec.ctlCurrencyBox()
        Me.lblVatTotal = New System.Windows.Forms.Label()
        Me.curVatTotal = New RalriTec.ctlCurrencyBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.curTotal = New RalriTec.ctlCurrencyBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblRefNo.Text = "Invoice Ref"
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
        'lblDetail1
        '
        Me.lblDetail1.AutoSize = True
        Me.lblDetail1.Location = New System.Drawing.Point(12, 109)
        Me.lblDetail1.Name = "lblDetail1"
        Me.lblDetail1.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail1.TabIndex = 6
        Me.lblDetail1.Text = "Narrative"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 250
        Me.txtDetail1.Location = New System.Drawing.Point(130, 105)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(500, 20)
        Me.txtDetail1.TabIndex = 7
        '
        'lblAnalysisCode
        '
        Me.lblAnalysisCode.AutoSize = True
        Me.lblAnalysisCode.Location = New System.Drawing.Point(12, 139)
        Me.lblAnalysisCode.Name = "lblAnalysisCode"
        Me.lblAnalysisCode.Size = New System.Drawing.Size(100, 13)
        Me.lblAnalysisCode.TabIndex = 8
        Me.lblAnalysisCode.Text = "Fees Analysis"
        '
        'lupAnalysisCode
        '
        Me.lupAnalysisCode.AmountSplit = Nothing
        Me.lupAnalysisCode.ForceSplit = False
        Me.lupAnalysisCode.IsLocked = False
        Me.lupAnalysisCode.IsSplit = False
        Me.lupAnalysisCode.ShowSplit = True
        Me.lupAnalysisCode.Location = New System.Drawing.Point(130, 135)
        Me.lupAnalysisCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupAnalysisCode.Name = "lupAnalysisCode"
        Me.lupAnalysisCode.NominalCodeSplit = Nothing
        Me.lupAnalysisCode.Size = New System.Drawing.Size(194, 25)
        Me.lupAnalysisCode.SplitChecksumAmount = 0.0R
        Me.lupAnalysisCode.TabIndex = 9
        Me.lupAnalysisCode.TextField = "[PLEASE SELECT]"
        Me.lupAnalysisCode.Value = ""
        Me.lupAnalysisCode.VatCodeSplit = Nothing
        '
        'grdItems
        '
        Me.grdItems.AllowUserToAddRows = False
        Me.grdItems.AllowUserToDeleteRows = False
        Me.grdItems.AutoGenerateColumns = False
        Me.grdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colBill, Me.colDisbNo, Me.colItemDate, Me.colDetail, Me.colType, Me.colAmount, Me.colAmtToBill, Me.colVatCode, Me.colVatAmt, Me.colTotal, Me.colWriteOff})
        Me.grdItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdItems.RowHeadersVisible = False
        Me.grdItems.Location = New System.Drawing.Point(12, 165)
        Me.grdItems.Name = "grdItems"
        Me.grdItems.Size = New System.Drawing.Size(900, 260)
        Me.grdItems.TabIndex = 10
        '
        'colBill
        '
        Me.colBill.DataPropertyName = "Bill"
        Me.colBill.HeaderText = "Bill"
        Me.colBill.Name = "colBill"
        Me.colBill.ReadOnly = False
        Me.colBill.Width = 40
        '
        'colDisbNo
        '
        Me.colDisbNo.DataPropertyName = "DisbNo"
        Me.colDisbNo.HeaderText = "Disb No"
        Me.colDisbNo.Name = "colDisbNo"
        Me.colDisbNo.ReadOnly = True
        Me.colDisbNo.Width = 60
        '
        'colItemDate
        '
        Me.colItemDate.DataPropertyName = "ItemDate"
        Me.colItemDate.HeaderText = "Date"
        Me.colItemDate.Name = "colItemDate"
        Me.colItemDate.ReadOnly = True
        Me.colItemDate.Width = 80
        '
        'colDetail
        '
        Me.colDetail.DataPropertyName = "Detail"
        Me.colDetail.HeaderText = "Detail"
        Me.colDetail.Name = "colDetail"
        Me.colDetail.ReadOnly = False
        Me.colDetail.Width = 220
        '
        'colType
        '
        Me.colType.DataPropertyName = "Type"
        Me.colType.HeaderText = "Type"
        Me.colType.Name = "colType"
        Me.colType.ReadOnly = True
        Me.colType.Width = 40
        '
        'colAmount
        '
        Me.colAmount.DataPropertyName = "Amount"
        Me.colAmount.DefaultCellStyle.Format = "######0.00"
        Me.colAmount.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colAmount.HeaderText = "Unbilled"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.ReadOnly = True
        Me.colAmount.Width = 80
        '
        'colAmtToBill
        '
        Me.colAmtToBill.DataPropertyName = "AmtToBill"
        Me.colAmtToBill.DefaultCellStyle.Format = "######0.00"
        Me.colAmtToBill.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colAmtToBill.HeaderText = "To Bill"
        Me.colAmtToBill.Name = "colAmtToBill"
        Me.colAmtToBill.ReadOnly = False
        Me.colAmtToBill.Width = 80
        '
        'colVatCode
        '
        Me.colVatCode.DataPropertyName = "VatCode"
        Me.colVatCode.HeaderText = "VAT"
        Me.colVatCode.Name = "colVatCode"
        Me.colVatCode.ReadOnly = False
        Me.colVatCode.Width = 40
        '
        'colVatAmt
        '
        Me.colVatAmt.DataPropertyName = "VatAmt"
        Me.colVatAmt.DefaultCellStyle.Format = "######0.00"
        Me.colVatAmt.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colVatAmt.HeaderText = "VAT Amount"
        Me.colVatAmt.Name = "colVatAmt"
        Me.colVatAmt.ReadOnly = True
        Me.colVatAmt.Width = 80
        '
        'colTotal
        '
        Me.colTotal.DataPropertyName = "Total"
        Me.colTotal.DefaultCellStyle.Format = "######0.00"
        Me.colTotal.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colTotal.HeaderText = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.ReadOnly = True
        Me.colTotal.Width = 80
        '
        'colWriteOff
        '
        Me.colWriteOff.DataPropertyName = "WriteOff"
        Me.colWriteOff.HeaderText = "Write Off Rest"
        Me.colWriteOff.Name = "colWriteOff"
        Me.colWriteOff.ReadOnly = False
        Me.colWriteOff.Width = 60
        '
        'lblNet
        '
        Me.lblNet.AutoSize = True
        Me.lblNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNet.Location = New System.Drawing.Point(12, 439)
        Me.lblNet.Name = "lblNet"
        Me.lblNet.Size = New System.Drawing.Size(60, 13)
        Me.lblNet.TabIndex = 11
        Me.lblNet.Text = "Net"
        '
        'curNet
        '
        Me.curNet.bNudgeFix = False
        Me.curNet.IsReadOnly = False
        Me.curNet.Enabled = False
        Me.curNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.curNet.Location = New System.Drawing.Point(80, 435)
        Me.curNet.Name = "curNet"
        Me.curNet.Size = New System.Drawing.Size(110, 20)
        Me.curNet.TabIndex = 12
        Me.curNet.Value = 0.0R
        '
        'lblVatTotal
        '
        Me.lblVatTotal.AutoSize = True
        Me.lblVatTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVatTotal.Location = New System.Drawing.Point(190, 439)
        Me.lblVatTotal.Name = "lblVatTotal"
        Me.lblVatTotal.Size = New System.Drawing.Size(60, 13)
        Me.lblVatTotal.TabIndex = 13
        Me.lblVatTotal.Text = "VAT"
        '
        'curVatTotal
        '
        Me.curVatTotal.bNudgeFix = False
        Me.curVatTotal.IsReadOnly = False
        Me.curVatTotal.Enabled = False
        Me.curVatTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.curVatTotal.Location = New System.Drawing.Point(240, 435)
        Me.curVatTotal.Name = "curVatTotal"
        Me.curVatTotal.Size = New System.Drawing.Size(110, 20)
        Me.curVatTotal.TabIndex = 14
        Me.curVatTotal.Value = 0.0R
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.Location = New System.Drawing.Point(350, 439)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(60, 13)
        Me.lblTotal.TabIndex = 15
        Me.lblTotal.Text = "Total"
        '
        'curTotal
        '
        Me.curTotal.bNudgeFix = False
        Me.curTotal.IsReadOnly = False
        Me.curTotal.Enabled = False
        Me.curTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.curTotal.Location = New System.Drawing.Point(400, 435)
        Me.curTotal.Name = "curTotal"
        Me.curTotal.Size = New System.Drawing.Size(110, 20)
        Me.curTotal.TabIndex = 16
        Me.curTotal.Value = 0.0R
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(747, 435)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(837, 435)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDirectBillngAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(924, 470)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.curTotal)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.curVatTotal)
        Me.Controls.Add(Me.lblVatTotal)
        Me.Controls.Add(Me.curNet)
        Me.Controls.Add(Me.lblNet)
        Me.Controls.Add(Me.grdItems)
        Me.Controls.Add(Me.lupAnalysisCode)
        Me.Controls.Add(Me.lblAnalysisCode)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail1)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.KeyPreview = True
        Me.Name = "frmDirectBillngAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Direct Billing"
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblDetail1 As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAnalysisCode As System.Windows.Forms.Label
    Friend WithEvents lupAnalysisCode As RalriTec.ctlLookup
    Friend WithEvents grdItems As System.Windows.Forms.DataGridView
    Friend WithEvents colBill As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colDisbNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colItemDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAmtToBill As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colVatCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colVatAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colWriteOff As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lblNet As System.Windows.Forms.Label
    Friend WithEvents curNet As RalriTec.ctlCurrencyBox
    Friend WithEvents lblVatTotal As System.Windows.Forms.Label
    Friend WithEvents curVatTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents curTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
