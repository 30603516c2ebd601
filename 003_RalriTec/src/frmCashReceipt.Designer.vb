<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReceipt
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnView = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.grdCashReceipt = New System.Windows.Forms.DataGridView
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TickedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.LodgementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LogCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CancelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MatterNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TprCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TprFlagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForeignAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TransIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VwCashReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashReceiptDataSet1 = New RalriTec.CashReceiptDataSet1
        Me.VwCashReceiptTableAdapter = New RalriTec.CashReceiptDataSet1TableAdapters.vwCashReceiptTableAdapter
        Me.txtSelectedTransNo = New System.Windows.Forms.TextBox
        Me.CtlFind1 = New RalriTec.ctlFind
        Me.CtlPermissions1 = New RalriTec.ctlPermissions
        Me.CtlHelpButton1 = New RalriTec.ctlHelpButton
        Me.CtlCustomise1 = New RalriTec.ctlCustomise
        CType(Me.grdCashReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwCashReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashReceiptDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(944, 401)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(854, 401)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 32
        Me.btnPrint.Tag = "_BANDCCASHRECEIPT:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(764, 401)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 31
        Me.btnView.Tag = "_BANDCCASHRECEIPT:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(674, 401)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 30
        Me.btnEdit.Tag = "_BANDCCASHRECEIPT:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(579, 401)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 29
        Me.btnAdd.Tag = "_BANDCCASHRECEIPT:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'grdCashReceipt
        '
        Me.grdCashReceipt.AllowUserToAddRows = False
        Me.grdCashReceipt.AllowUserToDeleteRows = False
        Me.grdCashReceipt.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdCashReceipt.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCashReceipt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdCashReceipt.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCashReceipt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdCashReceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCashReceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.PayeeDataGridViewTextBoxColumn, Me.DetailDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.TickedDataGridViewCheckBoxColumn, Me.LodgementDataGridViewTextBoxColumn, Me.NomCodeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.CancelDataGridViewTextBoxColumn, Me.MatterNoDataGridViewTextBoxColumn, Me.TprCodeDataGridViewTextBoxColumn, Me.TprFlagDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn, Me.TransIDDataGridViewTextBoxColumn})
        Me.grdCashReceipt.DataSource = Me.VwCashReceiptBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCashReceipt.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdCashReceipt.Location = New System.Drawing.Point(22, 43)
        Me.grdCashReceipt.MultiSelect = False
        Me.grdCashReceipt.Name = "grdCashReceipt"
        Me.grdCashReceipt.ReadOnly = True
        Me.grdCashReceipt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCashReceipt.Size = New System.Drawing.Size(1000, 343)
        Me.grdCashReceipt.TabIndex = 28
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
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
        'PayeeDataGridViewTextBoxColumn
        '
        Me.PayeeDataGridViewTextBoxColumn.DataPropertyName = "Payee"
        Me.PayeeDataGridViewTextBoxColumn.HeaderText = "Payee"
        Me.PayeeDataGridViewTextBoxColumn.Name = "PayeeDataGridViewTextBoxColumn"
        Me.PayeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DetailDataGridViewTextBoxColumn
        '
        Me.DetailDataGridViewTextBoxColumn.DataPropertyName = "Detail"
        Me.DetailDataGridViewTextBoxColumn.HeaderText = "Detail"
        Me.DetailDataGridViewTextBoxColumn.Name = "DetailDataGridViewTextBoxColumn"
        Me.DetailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TickedDataGridViewCheckBoxColumn
        '
        Me.TickedDataGridViewCheckBoxColumn.DataPropertyName = "Ticked"
        Me.TickedDataGridViewCheckBoxColumn.HeaderText = "Ticked"
        Me.TickedDataGridViewCheckBoxColumn.Name = "TickedDataGridViewCheckBoxColumn"
        Me.TickedDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'LodgementDataGridViewTextBoxColumn
        '
        Me.LodgementDataGridViewTextBoxColumn.DataPropertyName = "Lodgement"
        Me.LodgementDataGridViewTextBoxColumn.HeaderText = "Lodgement"
        Me.LodgementDataGridViewTextBoxColumn.Name = "LodgementDataGridViewTextBoxColumn"
        Me.LodgementDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn
        '
        Me.NomCodeDataGridViewTextBoxColumn.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.NomCodeDataGridViewTextBoxColumn.Name = "NomCodeDataGridViewTextBoxColumn"
        Me.NomCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn
        '
        Me.LogCodeDataGridViewTextBoxColumn.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.LogCodeDataGridViewTextBoxColumn.Name = "LogCodeDataGridViewTextBoxColumn"
        Me.LogCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CancelDataGridViewTextBoxColumn
        '
        Me.CancelDataGridViewTextBoxColumn.DataPropertyName = "Cancel"
        Me.CancelDataGridViewTextBoxColumn.HeaderText = "Cancel"
        Me.CancelDataGridViewTextBoxColumn.Name = "CancelDataGridViewTextBoxColumn"
        Me.CancelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatterNoDataGridViewTextBoxColumn
        '
        Me.MatterNoDataGridViewTextBoxColumn.DataPropertyName = "MatterNo"
        Me.MatterNoDataGridViewTextBoxColumn.HeaderText = "MatterNo"
        Me.MatterNoDataGridViewTextBoxColumn.Name = "MatterNoDataGridViewTextBoxColumn"
        Me.MatterNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TprCodeDataGridViewTextBoxColumn
        '
        Me.TprCodeDataGridViewTextBoxColumn.DataPropertyName = "TprCode"
        Me.TprCodeDataGridViewTextBoxColumn.HeaderText = "TprCode"
        Me.TprCodeDataGridViewTextBoxColumn.Name = "TprCodeDataGridViewTextBoxColumn"
        Me.TprCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TprFlagDataGridViewTextBoxColumn
        '
        Me.TprFlagDataGridViewTextBoxColumn.DataPropertyName = "TprFlag"
        Me.TprFlagDataGridViewTextBoxColumn.HeaderText = "TprFlag"
        Me.TprFlagDataGridViewTextBoxColumn.Name = "TprFlagDataGridViewTextBoxColumn"
        Me.TprFlagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCurrDataGridViewTextBoxColumn
        '
        Me.ForeignCurrDataGridViewTextBoxColumn.DataPropertyName = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.HeaderText = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.Name = "ForeignCurrDataGridViewTextBoxColumn"
        Me.ForeignCurrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignAmtDataGridViewTextBoxColumn
        '
        Me.ForeignAmtDataGridViewTextBoxColumn.DataPropertyName = "ForeignAmt"
        Me.ForeignAmtDataGridViewTextBoxColumn.HeaderText = "ForeignAmt"
        Me.ForeignAmtDataGridViewTextBoxColumn.Name = "ForeignAmtDataGridViewTextBoxColumn"
        Me.ForeignAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TransIDDataGridViewTextBoxColumn
        '
        Me.TransIDDataGridViewTextBoxColumn.DataPropertyName = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.HeaderText = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.Name = "TransIDDataGridViewTextBoxColumn"
        Me.TransIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VwCashReceiptBindingSource
        '
        Me.VwCashReceiptBindingSource.DataMember = "vwCashReceipt"
        Me.VwCashReceiptBindingSource.DataSource = Me.CashReceiptDataSet1
        '
        'CashReceiptDataSet1
        '
        Me.CashReceiptDataSet1.DataSetName = "CashReceiptDataSet1"
        Me.CashReceiptDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VwCashReceiptTableAdapter
        '
        Me.VwCashReceiptTableAdapter.ClearBeforeFill = True
        '
        'txtSelectedTransNo
        '
        Me.txtSelectedTransNo.Enabled = False
        Me.txtSelectedTransNo.Location = New System.Drawing.Point(22, 282)
        Me.txtSelectedTransNo.Name = "txtSelectedTransNo"
        Me.txtSelectedTransNo.Size = New System.Drawing.Size(123, 20)
        Me.txtSelectedTransNo.TabIndex = 35
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "RefNo"
        Me.CtlFind1.Grid = Me.grdCashReceipt
        Me.CtlFind1.Location = New System.Drawing.Point(22, 12)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 37
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(488, 270)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 36
        '
        'CtlHelpButton1
        '
        Me.CtlHelpButton1.HelpDocument = "cashreceiptlist.htm"
        Me.CtlHelpButton1.Location = New System.Drawing.Point(955, 12)
        Me.CtlHelpButton1.Name = "CtlHelpButton1"
        Me.CtlHelpButton1.Size = New System.Drawing.Size(64, 27)
        Me.CtlHelpButton1.TabIndex = 38
        '
        'CtlCustomise1
        '
        Me.CtlCustomise1.Grid = Me.grdCashReceipt
        Me.CtlCustomise1.Location = New System.Drawing.Point(869, 12)
        Me.CtlCustomise1.Name = "CtlCustomise1"
        Me.CtlCustomise1.Size = New System.Drawing.Size(80, 28)
        Me.CtlCustomise1.TabIndex = 39
        '
        'frmCashReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1044, 439)
        Me.Controls.Add(Me.CtlCustomise1)
        Me.Controls.Add(Me.CtlHelpButton1)
        Me.Controls.Add(Me.grdCashReceipt)
        Me.Controls.Add(Me.CtlFind1)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.txtSelectedTransNo)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmCashReceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Receipts"
        CType(Me.grdCashReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwCashReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashReceiptDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents grdCashReceipt As System.Windows.Forms.DataGridView
    Friend WithEvents CashReceiptDataSet1 As RalriTec.CashReceiptDataSet1
    Friend WithEvents VwCashReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VwCashReceiptTableAdapter As RalriTec.CashReceiptDataSet1TableAdapters.vwCashReceiptTableAdapter
    Friend WithEvents txtSelectedTransNo As System.Windows.Forms.TextBox
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TickedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LodgementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CancelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TprCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TprFlagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtlHelpButton1 As RalriTec.ctlHelpButton
    Friend WithEvents CtlCustomise1 As RalriTec.ctlCustomise
End Class
