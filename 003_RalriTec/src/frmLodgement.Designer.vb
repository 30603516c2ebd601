<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLodgement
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdLodgementItems = New System.Windows.Forms.DataGridView()
        Me.Selected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TransNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpGetLodgementItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLodgementItems = New RalriTec.dsLodgementItems()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRef = New System.Windows.Forms.TextBox()
        Me.dteTrans = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SpGetLodgementItemsTableAdapter = New RalriTec.dsLodgementItemsTableAdapters.spGetLodgementItemsTableAdapter()
        Me.txtCashNoSplit = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.curTotalAmount = New RalriTec.ctlCurrencyBox()
        Me.lupBankCode = New RalriTec.ctlLookup()
        CType(Me.grdLodgementItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetLodgementItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLodgementItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdLodgementItems
        '
        Me.grdLodgementItems.AllowUserToAddRows = False
        Me.grdLodgementItems.AllowUserToDeleteRows = False
        Me.grdLodgementItems.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Silver
        Me.grdLodgementItems.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.grdLodgementItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdLodgementItems.AutoGenerateColumns = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdLodgementItems.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.grdLodgementItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdLodgementItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selected, Me.TransNo, Me.DateDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.DetailDataGridViewTextBoxColumn, Me.PayeeDataGridViewTextBoxColumn, Me.Amount})
        Me.grdLodgementItems.DataSource = Me.SpGetLodgementItemsBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdLodgementItems.DefaultCellStyle = DataGridViewCellStyle15
        Me.grdLodgementItems.Location = New System.Drawing.Point(10, 37)
        Me.grdLodgementItems.MultiSelect = False
        Me.grdLodgementItems.Name = "grdLodgementItems"
        Me.grdLodgementItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdLodgementItems.Size = New System.Drawing.Size(916, 309)
        Me.grdLodgementItems.TabIndex = 2
        '
        'Selected
        '
        Me.Selected.FalseValue = "0"
        Me.Selected.HeaderText = "Selected"
        Me.Selected.IndeterminateValue = "0"
        Me.Selected.Name = "Selected"
        Me.Selected.TrueValue = "1"
        '
        'TransNo
        '
        Me.TransNo.DataPropertyName = "Number"
        Me.TransNo.HeaderText = "Number"
        Me.TransNo.Name = "TransNo"
        Me.TransNo.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn
        '
        Me.RefNoDataGridViewTextBoxColumn.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.Name = "RefNoDataGridViewTextBoxColumn"
        Me.RefNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DetailDataGridViewTextBoxColumn
        '
        Me.DetailDataGridViewTextBoxColumn.DataPropertyName = "Detail"
        Me.DetailDataGridViewTextBoxColumn.HeaderText = "Detail"
        Me.DetailDataGridViewTextBoxColumn.Name = "DetailDataGridViewTextBoxColumn"
        Me.DetailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PayeeDataGridViewTextBoxColumn
        '
        Me.PayeeDataGridViewTextBoxColumn.DataPropertyName = "Payee"
        Me.PayeeDataGridViewTextBoxColumn.HeaderText = "Payee"
        Me.PayeeDataGridViewTextBoxColumn.Name = "PayeeDataGridViewTextBoxColumn"
        Me.PayeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle16.Format = "C2"
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle16
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'SpGetLodgementItemsBindingSource
        '
        Me.SpGetLodgementItemsBindingSource.DataMember = "spGetLodgementItems"
        Me.SpGetLodgementItemsBindingSource.DataSource = Me.DsLodgementItems
        '
        'DsLodgementItems
        '
        Me.DsLodgementItems.DataSetName = "dsLodgementItems"
        Me.DsLodgementItems.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 472)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "Total Selected"
        '
        'txtRef
        '
        Me.txtRef.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRef.Location = New System.Drawing.Point(134, 434)
        Me.txtRef.MaxLength = 20
        Me.txtRef.Name = "txtRef"
        Me.txtRef.Size = New System.Drawing.Size(94, 20)
        Me.txtRef.TabIndex = 5
        '
        'dteTrans
        '
        Me.dteTrans.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dteTrans.Location = New System.Drawing.Point(134, 399)
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Size = New System.Drawing.Size(131, 20)
        Me.dteTrans.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 437)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Ref"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 368)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 13)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Bank A/c Lodged To"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 403)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Lodgement Date"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(853, 500)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(772, 500)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'SpGetLodgementItemsTableAdapter
        '
        Me.SpGetLodgementItemsTableAdapter.ClearBeforeFill = True
        '
        'txtCashNoSplit
        '
        Me.txtCashNoSplit.Enabled = False
        Me.txtCashNoSplit.Location = New System.Drawing.Point(382, 400)
        Me.txtCashNoSplit.Name = "txtCashNoSplit"
        Me.txtCashNoSplit.Size = New System.Drawing.Size(444, 20)
        Me.txtCashNoSplit.TabIndex = 111
        Me.txtCashNoSplit.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "Detail"
        Me.CtlFind1.Grid = Me.grdLodgementItems
        Me.CtlFind1.Location = New System.Drawing.Point(12, 6)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 0
        '
        'curTotalAmount
        '
        Me.curTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.curTotalAmount.bNudgeFix = False
        Me.curTotalAmount.Enabled = False
        Me.curTotalAmount.IsReadOnly = False
        Me.curTotalAmount.Location = New System.Drawing.Point(134, 465)
        Me.curTotalAmount.Name = "curTotalAmount"
        Me.curTotalAmount.ShowForeignCurr = False
        Me.curTotalAmount.Size = New System.Drawing.Size(94, 20)
        Me.curTotalAmount.TabIndex = 108
        Me.curTotalAmount.Value = 0.0R
        '
        'lupBankCode
        '
        Me.lupBankCode.AmountSplit = Nothing
        Me.lupBankCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lupBankCode.ForceSplit = False
        Me.lupBankCode.IsLocked = False
        Me.lupBankCode.IsSplit = False
        Me.lupBankCode.Location = New System.Drawing.Point(134, 368)
        Me.lupBankCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupBankCode.Name = "lupBankCode"
        Me.lupBankCode.NominalCodeSplit = Nothing
        Me.lupBankCode.ShowSplit = False
        Me.lupBankCode.Size = New System.Drawing.Size(194, 25)
        Me.lupBankCode.SplitChecksumAmount = 0.0R
        Me.lupBankCode.TabIndex = 3
        Me.lupBankCode.TextField = "[PLEASE SELECT]"
        Me.lupBankCode.Value = ""
        Me.lupBankCode.VatCodeSplit = Nothing
        '
        'frmLodgement
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(938, 535)
        Me.Controls.Add(Me.CtlFind1)
        Me.Controls.Add(Me.txtCashNoSplit)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.curTotalAmount)
        Me.Controls.Add(Me.lupBankCode)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtRef)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.grdLodgementItems)
        Me.KeyPreview = True
        Me.Name = "frmLodgement"
        Me.Text = "Lodgements"
        CType(Me.grdLodgementItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetLodgementItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLodgementItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdLodgementItems As System.Windows.Forms.DataGridView
    Friend WithEvents lupBankCode As RalriTec.ctlLookup
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRef As System.Windows.Forms.TextBox
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents curTotalAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents DsLodgementItems As RalriTec.dsLodgementItems
    Friend WithEvents SpGetLodgementItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpGetLodgementItemsTableAdapter As RalriTec.dsLodgementItemsTableAdapters.spGetLodgementItemsTableAdapter
    Friend WithEvents txtCashNoSplit As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents Selected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TransNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
