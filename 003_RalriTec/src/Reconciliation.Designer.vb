<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reconciliation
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.colTicked = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colTransNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPayee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.lblBankCode = New System.Windows.Forms.Label()
        Me.lupBankCode = New RalriTec.ctlLookup()
        Me.lblOpening = New System.Windows.Forms.Label()
        Me.dteOpening = New System.Windows.Forms.DateTimePicker()
        Me.lblOpeningBal = New System.Windows.Forms.Label()
        Me.curOpeningBal = New RalriTec.ctlCurrencyBox()
        Me.lblClosing = New System.Windows.Forms.Label()
        Me.dteClosing = New System.Windows.Forms.DateTimePicker()
        Me.lblClosingBal = New System.Windows.Forms.Label()
        Me.curClosingBal = New RalriTec.ctlCurrencyBox()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.grdItems = New System.Windows.Forms.DataGridView()
        Me.lblTickedTotal = New System.Windows.Forms.Label()
        Me.curTickedTotal = New RalriTec.ctlCurrencyBox()
        Me.lblCalculatedBal = New System.Windows.Forms.Label()
        Me.curCalculatedBal = New RalriTec.ctlCurrencyBox()
        Me.lblDifference = New System.Windows.Forms.Label()
        Me.curDifference = New RalriTec.ctlCurrencyBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBankCode
        '
        Me.lblBankCode.AutoSize = True
        Me.lblBankCode.Location = New System.Drawing.Point(12, 19)
        Me.lblBankCode.Name = "lblBankCode"
        Me.lblBankCode.Size = New System.Drawing.Size(100, 13)
        Me.lblBankCode.TabIndex = 0
        Me.lblBankCode.Text = "Bank"
        '
        'lupBankCode
        '
        Me.lupBankCode.AmountSplit = Nothing
        Me.lupBankCode.ForceSplit = False
        Me.lupBankCode.IsLocked = False
        Me.lupBankCode.IsSplit = False
        Me.lupBankCode.Location = New System.Drawing.Point(130, 15)
        Me.lupBankCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupBankCode.Name = "lupBankCode"
        Me.lupBankCode.NominalCodeSplit = Nothing
        Me.lupBankCode.ShowSplit = False
        Me.lupBankCode.Size = New System.Drawing.Size(174, 24)
        Me.lupBankCode.SplitChecksumAmount = 0.0R
        Me.lupBankCode.TabIndex = 1
        Me.lupBankCode.TextField = "[PLEASE SELECT]"
        Me.lupBankCode.Value = ""
        Me.lupBankCode.VatCodeSplit = Nothing
        '
        'lblOpening
        '
        Me.lblOpening.AutoSize = True
        Me.lblOpening.Location = New System.Drawing.Point(12, 49)
        Me.lblOpening.Name = "lblOpening"
        Me.lblOpening.Size = New System.Drawing.Size(100, 13)
        Me.lblOpening.TabIndex = 2
        Me.lblOpening.Text = "Opening Date"
        '
        'dteOpening
        '
        Me.dteOpening.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteOpening.Location = New System.Drawing.Point(130, 45)
        Me.dteOpening.Name = "dteOpening"
        Me.dteOpening.Size = New System.Drawing.Size(110, 20)
        Me.dteOpening.TabIndex = 3
        '
        'lblOpeningBal
        '
        Me.lblOpeningBal.AutoSize = True
        Me.lblOpeningBal.Location = New System.Drawing.Point(12, 79)
        Me.lblOpeningBal.Name = "lblOpeningBal"
        Me.lblOpeningBal.Size = New System.Drawing.Size(100, 13)
        Me.lblOpeningBal.TabIndex = 4
        Me.lblOpeningBal.Text = "Opening Balance"
        '
        'curOpeningBal
        '
        Me.curOpeningBal.bNudgeFix = False
        Me.curOpeningBal.IsReadOnly = False
        Me.curOpeningBal.Location = New System.Drawing.Point(130, 75)
        Me.curOpeningBal.Name = "curOpeningBal"
        Me.curOpeningBal.ShowForeignCurr = False
        Me.curOpeningBal.Size = New System.Drawing.Size(100, 20)
        Me.curOpeningBal.TabIndex = 5
        Me.curOpeningBal.Value = 0.0R
        '
        'lblClosing
        '
        Me.lblClosing.AutoSize = True
        Me.lblClosing.Location = New System.Drawing.Point(12, 109)
        Me.lblClosing.Name = "lblClosing"
        Me.lblClosing.Size = New System.Drawing.Size(100, 13)
        Me.lblClosing.TabIndex = 6
        Me.lblClosing.Text = "Statement Date"
        '
        'dteClosing
        '
        Me.dteClosing.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteClosing.Location = New System.Drawing.Point(130, 105)
        Me.dteClosing.Name = "dteClosing"
        Me.dteClosing.Size = New System.Drawing.Size(110, 20)
        Me.dteClosing.TabIndex = 7
        '
        'lblClosingBal
        '
        Me.lblClosingBal.AutoSize = True
        Me.lblClosingBal.Location = New System.Drawing.Point(12, 139)
        Me.lblClosingBal.Name = "lblClosingBal"
        Me.lblClosingBal.Size = New System.Drawing.Size(100, 13)
        Me.lblClosingBal.TabIndex = 8
        Me.lblClosingBal.Text = "Statement Balance"
        '
        'curClosingBal
        '
        Me.curClosingBal.bNudgeFix = False
        Me.curClosingBal.IsReadOnly = False
        Me.curClosingBal.Location = New System.Drawing.Point(130, 135)
        Me.curClosingBal.Name = "curClosingBal"
        Me.curClosingBal.ShowForeignCurr = False
        Me.curClosingBal.Size = New System.Drawing.Size(100, 20)
        Me.curClosingBal.TabIndex = 9
        Me.curClosingBal.Value = 0.0R
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(130, 165)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(100, 23)
        Me.btnShow.TabIndex = 10
        Me.btnShow.Text = "Show Items"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'grdItems
        '
        Me.grdItems.Location = New System.Drawing.Point(12, 195)
        Me.grdItems.Name = "grdItems"
        Me.grdItems.Size = New System.Drawing.Size(760, 300)
        Me.grdItems.TabIndex = 11
        Me.grdItems.AllowUserToAddRows = False
        Me.grdItems.AllowUserToDeleteRows = False
        Me.grdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTicked, Me.colTransNo, Me.colDate, Me.colRefNo, Me.colDetail, Me.colPayee, Me.colType, Me.colAmount})
        Me.grdItems.RowHeadersVisible = False
        Me.grdItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'colTicked
        '
        Me.colTicked.HeaderText = "Ticked"
        Me.colTicked.Name = "colTicked"
        Me.colTicked.Width = 50
        '
        'colTransNo
        '
        Me.colTransNo.HeaderText = "Number"
        Me.colTransNo.Name = "colTransNo"
        Me.colTransNo.Width = 60
        Me.colTransNo.ReadOnly = True
        '
        'colDate
        '
        Me.colDate.HeaderText = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Width = 80
        Me.colDate.ReadOnly = True
        '
        'colRefNo
        '
        Me.colRefNo.HeaderText = "Ref No"
        Me.colRefNo.Name = "colRefNo"
        Me.colRefNo.Width = 80
        Me.colRefNo.ReadOnly = True
        '
        'colDetail
        '
        Me.colDetail.HeaderText = "Detail"
        Me.colDetail.Name = "colDetail"
        Me.colDetail.Width = 180
        Me.colDetail.ReadOnly = True
        '
        'colPayee
        '
        Me.colPayee.HeaderText = "Payee"
        Me.colPayee.Name = "colPayee"
        Me.colPayee.Width = 140
        Me.colPayee.ReadOnly = True
        '
        'colType
        '
        Me.colType.HeaderText = "Type"
        Me.colType.Name = "colType"
        Me.colType.Width = 40
        Me.colType.ReadOnly = True
        '
        'colAmount
        '
        Me.colAmount.HeaderText = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Width = 90
        Me.colAmount.ReadOnly = True
        Me.colAmount.DefaultCellStyle = DataGridViewCellStyle1
        '
        'lblTickedTotal
        '
        Me.lblTickedTotal.AutoSize = True
        Me.lblTickedTotal.Location = New System.Drawing.Point(12, 509)
        Me.lblTickedTotal.Name = "lblTickedTotal"
        Me.lblTickedTotal.Size = New System.Drawing.Size(100, 13)
        Me.lblTickedTotal.TabIndex = 12
        Me.lblTickedTotal.Text = "Ticked Total"
        '
        'curTickedTotal
        '
        Me.curTickedTotal.bNudgeFix = False
        Me.curTickedTotal.IsReadOnly = False
        Me.curTickedTotal.Enabled = False
        Me.curTickedTotal.Location = New System.Drawing.Point(130, 505)
        Me.curTickedTotal.Name = "curTickedTotal"
        Me.curTickedTotal.ShowForeignCurr = False
        Me.curTickedTotal.Size = New System.Drawing.Size(100, 20)
        Me.curTickedTotal.TabIndex = 13
        Me.curTickedTotal.Value = 0.0R
        '
        'lblCalculatedBal
        '
        Me.lblCalculatedBal.AutoSize = True
        Me.lblCalculatedBal.Location = New System.Drawing.Point(12, 539)
        Me.lblCalculatedBal.Name = "lblCalculatedBal"
        Me.lblCalculatedBal.Size = New System.Drawing.Size(100, 13)
        Me.lblCalculatedBal.TabIndex = 14
        Me.lblCalculatedBal.Text = "Calculated Balance"
        '
        'curCalculatedBal
        '
        Me.curCalculatedBal.bNudgeFix = False
        Me.curCalculatedBal.IsReadOnly = False
        Me.curCalculatedBal.Enabled = False
        Me.curCalculatedBal.Location = New System.Drawing.Point(130, 535)
        Me.curCalculatedBal.Name = "curCalculatedBal"
        Me.curCalculatedBal.ShowForeignCurr = False
        Me.curCalculatedBal.Size = New System.Drawing.Size(100, 20)
        Me.curCalculatedBal.TabIndex = 15
        Me.curCalculatedBal.Value = 0.0R
        '
        'lblDifference
        '
        Me.lblDifference.AutoSize = True
        Me.lblDifference.Location = New System.Drawing.Point(12, 569)
        Me.lblDifference.Name = "lblDifference"
        Me.lblDifference.Size = New System.Drawing.Size(100, 13)
        Me.lblDifference.TabIndex = 16
        Me.lblDifference.Text = "Difference"
        '
        'curDifference
        '
        Me.curDifference.bNudgeFix = False
        Me.curDifference.IsReadOnly = False
        Me.curDifference.Enabled = False
        Me.curDifference.Location = New System.Drawing.Point(130, 565)
        Me.curDifference.Name = "curDifference"
        Me.curDifference.ShowForeignCurr = False
        Me.curDifference.Size = New System.Drawing.Size(100, 20)
        Me.curDifference.TabIndex = 17
        Me.curDifference.Value = 0.0R
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(535, 565)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(616, 565)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 19
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(697, 565)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Reconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(784, 605)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.curDifference)
        Me.Controls.Add(Me.lblDifference)
        Me.Controls.Add(Me.curCalculatedBal)
        Me.Controls.Add(Me.lblCalculatedBal)
        Me.Controls.Add(Me.curTickedTotal)
        Me.Controls.Add(Me.lblTickedTotal)
        Me.Controls.Add(Me.grdItems)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.curClosingBal)
        Me.Controls.Add(Me.lblClosingBal)
        Me.Controls.Add(Me.dteClosing)
        Me.Controls.Add(Me.lblClosing)
        Me.Controls.Add(Me.curOpeningBal)
        Me.Controls.Add(Me.lblOpeningBal)
        Me.Controls.Add(Me.dteOpening)
        Me.Controls.Add(Me.lblOpening)
        Me.Controls.Add(Me.lupBankCode)
        Me.Controls.Add(Me.lblBankCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Reconciliation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bank Reconciliation"
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBankCode As System.Windows.Forms.Label
    Friend WithEvents lupBankCode As RalriTec.ctlLookup
    Friend WithEvents lblOpening As System.Windows.Forms.Label
    Friend WithEvents dteOpening As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblOpeningBal As System.Windows.Forms.Label
    Friend WithEvents curOpeningBal As RalriTec.ctlCurrencyBox
    Friend WithEvents lblClosing As System.Windows.Forms.Label
    Friend WithEvents dteClosing As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblClosingBal As System.Windows.Forms.Label
    Friend WithEvents curClosingBal As RalriTec.ctlCurrencyBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents grdItems As System.Windows.Forms.DataGridView
    Friend WithEvents lblTickedTotal As System.Windows.Forms.Label
    Friend WithEvents curTickedTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents lblCalculatedBal As System.Windows.Forms.Label
    Friend WithEvents curCalculatedBal As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDifference As System.Windows.Forms.Label
    Friend WithEvents curDifference As RalriTec.ctlCurrencyBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents colTicked As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colTransNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPayee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAmount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
