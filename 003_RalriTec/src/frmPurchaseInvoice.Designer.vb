<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseInvoice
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.grdPurchaseInvoice = New System.Windows.Forms.DataGridView()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuppCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllocateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignVatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignTotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VwPurchaseInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PInvoiceDataSet1 = New RalriTec.PInvoiceDataSet1()
        Me.VwPurchaseInvoiceTableAdapter = New RalriTec.PInvoiceDataSet1TableAdapters.vwPurchaseInvoiceTableAdapter()
        Me.txtSelectedTransNo = New System.Windows.Forms.TextBox()
        Me.CtlCustomise1 = New RalriTec.ctlCustomise()
        Me.CtlHelpButton1 = New RalriTec.ctlHelpButton()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        CType(Me.grdPurchaseInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwPurchaseInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PInvoiceDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(938, 494)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(848, 494)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 32
        Me.btnPrint.Tag = "_PURCHASEINVOICE:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(758, 494)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 31
        Me.btnView.Tag = "_PURCHASEINVOICE:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(668, 494)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 30
        Me.btnEdit.Tag = "_PURCHASEINVOICE:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(578, 494)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 29
        Me.btnAdd.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'grdPurchaseInvoice
        '
        Me.grdPurchaseInvoice.AllowUserToAddRows = False
        Me.grdPurchaseInvoice.AllowUserToDeleteRows = False
        Me.grdPurchaseInvoice.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.grdPurchaseInvoice.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdPurchaseInvoice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPurchaseInvoice.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdPurchaseInvoice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdPurchaseInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdPurchaseInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.SuppCodeDataGridViewTextBoxColumn, Me.NomCodeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn, Me.Detail1DataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.VatDataGridViewTextBoxColumn, Me.VatAmtDataGridViewTextBoxColumn, Me.TotAmtDataGridViewTextBoxColumn, Me.Detail2DataGridViewTextBoxColumn, Me.Detail3DataGridViewTextBoxColumn, Me.Detail4DataGridViewTextBoxColumn, Me.Detail5DataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.PaidDataGridViewCheckBoxColumn, Me.AllocateDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn, Me.ForeignVatDataGridViewTextBoxColumn, Me.ForeignTotDataGridViewTextBoxColumn})
        Me.grdPurchaseInvoice.DataSource = Me.VwPurchaseInvoiceBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdPurchaseInvoice.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdPurchaseInvoice.Location = New System.Drawing.Point(23, 43)
        Me.grdPurchaseInvoice.MultiSelect = False
        Me.grdPurchaseInvoice.Name = "grdPurchaseInvoice"
        Me.grdPurchaseInvoice.ReadOnly = True
        Me.grdPurchaseInvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdPurchaseInvoice.Size = New System.Drawing.Size(990, 431)
        Me.grdPurchaseInvoice.TabIndex = 28
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn
        '
        Me.RefNoDataGridViewTextBoxColumn.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.Name = "RefNoDataGridViewTextBoxColumn"
        Me.RefNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuppCodeDataGridViewTextBoxColumn
        '
        Me.SuppCodeDataGridViewTextBoxColumn.DataPropertyName = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn.HeaderText = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn.Name = "SuppCodeDataGridViewTextBoxColumn"
        Me.SuppCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn
        '
        Me.NomCodeDataGridViewTextBoxColumn.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.Name = "NomCodeDataGridViewTextBoxColumn"
        Me.NomCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn
        '
        Me.LogCodeDataGridViewTextBoxColumn.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.Name = "LogCodeDataGridViewTextBoxColumn"
        Me.LogCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail1DataGridViewTextBoxColumn
        '
        Me.Detail1DataGridViewTextBoxColumn.DataPropertyName = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn.HeaderText = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn.Name = "Detail1DataGridViewTextBoxColumn"
        Me.Detail1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VatDataGridViewTextBoxColumn
        '
        Me.VatDataGridViewTextBoxColumn.DataPropertyName = "Vat"
        Me.VatDataGridViewTextBoxColumn.HeaderText = "Vat"
        Me.VatDataGridViewTextBoxColumn.Name = "VatDataGridViewTextBoxColumn"
        Me.VatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VatAmtDataGridViewTextBoxColumn
        '
        Me.VatAmtDataGridViewTextBoxColumn.DataPropertyName = "VatAmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.VatAmtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.VatAmtDataGridViewTextBoxColumn.HeaderText = "VatAmt"
        Me.VatAmtDataGridViewTextBoxColumn.Name = "VatAmtDataGridViewTextBoxColumn"
        Me.VatAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotAmtDataGridViewTextBoxColumn
        '
        Me.TotAmtDataGridViewTextBoxColumn.DataPropertyName = "TotAmt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.TotAmtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.TotAmtDataGridViewTextBoxColumn.HeaderText = "TotAmt"
        Me.TotAmtDataGridViewTextBoxColumn.Name = "TotAmtDataGridViewTextBoxColumn"
        Me.TotAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail2DataGridViewTextBoxColumn
        '
        Me.Detail2DataGridViewTextBoxColumn.DataPropertyName = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn.HeaderText = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn.Name = "Detail2DataGridViewTextBoxColumn"
        Me.Detail2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail3DataGridViewTextBoxColumn
        '
        Me.Detail3DataGridViewTextBoxColumn.DataPropertyName = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn.HeaderText = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn.Name = "Detail3DataGridViewTextBoxColumn"
        Me.Detail3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail4DataGridViewTextBoxColumn
        '
        Me.Detail4DataGridViewTextBoxColumn.DataPropertyName = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn.HeaderText = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn.Name = "Detail4DataGridViewTextBoxColumn"
        Me.Detail4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail5DataGridViewTextBoxColumn
        '
        Me.Detail5DataGridViewTextBoxColumn.DataPropertyName = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn.HeaderText = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn.Name = "Detail5DataGridViewTextBoxColumn"
        Me.Detail5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaidDataGridViewCheckBoxColumn
        '
        Me.PaidDataGridViewCheckBoxColumn.DataPropertyName = "Paid"
        Me.PaidDataGridViewCheckBoxColumn.HeaderText = "Paid"
        Me.PaidDataGridViewCheckBoxColumn.Name = "PaidDataGridViewCheckBoxColumn"
        Me.PaidDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AllocateDataGridViewTextBoxColumn
        '
        Me.AllocateDataGridViewTextBoxColumn.DataPropertyName = "Allocate"
        Me.AllocateDataGridViewTextBoxColumn.HeaderText = "Allocate"
        Me.AllocateDataGridViewTextBoxColumn.Name = "AllocateDataGridViewTextBoxColumn"
        Me.AllocateDataGridViewTextBoxColumn.ReadOnly = True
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
        'ForeignVatDataGridViewTextBoxColumn
        '
        Me.ForeignVatDataGridViewTextBoxColumn.DataPropertyName = "ForeignVat"
        Me.ForeignVatDataGridViewTextBoxColumn.HeaderText = "ForeignVat"
        Me.ForeignVatDataGridViewTextBoxColumn.Name = "ForeignVatDataGridViewTextBoxColumn"
        Me.ForeignVatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignTotDataGridViewTextBoxColumn
        '
        Me.ForeignTotDataGridViewTextBoxColumn.DataPropertyName = "ForeignTot"
        Me.ForeignTotDataGridViewTextBoxColumn.HeaderText = "ForeignTot"
        Me.ForeignTotDataGridViewTextBoxColumn.Name = "ForeignTotDataGridViewTextBoxColumn"
        Me.ForeignTotDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VwPurchaseInvoiceBindingSource
        '
        Me.VwPurchaseInvoiceBindingSource.DataMember = "vwPurchaseInvoice"
        Me.VwPurchaseInvoiceBindingSource.DataSource = Me.PInvoiceDataSet1
        '
        'PInvoiceDataSet1
        '
        Me.PInvoiceDataSet1.DataSetName = "PInvoiceDataSet1"
        Me.PInvoiceDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VwPurchaseInvoiceTableAdapter
        '
        Me.VwPurchaseInvoiceTableAdapter.ClearBeforeFill = True
        '
        'txtSelectedTransNo
        '
        Me.txtSelectedTransNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSelectedTransNo.Enabled = False
        Me.txtSelectedTransNo.Location = New System.Drawing.Point(23, 494)
        Me.txtSelectedTransNo.Name = "txtSelectedTransNo"
        Me.txtSelectedTransNo.Size = New System.Drawing.Size(123, 20)
        Me.txtSelectedTransNo.TabIndex = 35
        '
        'CtlCustomise1
        '
        Me.CtlCustomise1.Grid = Me.grdPurchaseInvoice
        Me.CtlCustomise1.Location = New System.Drawing.Point(859, 12)
        Me.CtlCustomise1.Name = "CtlCustomise1"
        Me.CtlCustomise1.Size = New System.Drawing.Size(84, 28)
        Me.CtlCustomise1.TabIndex = 39
        '
        'CtlHelpButton1
        '
        Me.CtlHelpButton1.HelpDocument = "purchasetrans.htm"
        Me.CtlHelpButton1.Location = New System.Drawing.Point(949, 12)
        Me.CtlHelpButton1.Name = "CtlHelpButton1"
        Me.CtlHelpButton1.Size = New System.Drawing.Size(64, 27)
        Me.CtlHelpButton1.TabIndex = 38
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "RefNo"
        Me.CtlFind1.Grid = Me.grdPurchaseInvoice
        Me.CtlFind1.Location = New System.Drawing.Point(24, 12)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 37
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(402, 481)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 36
        '
        'frmPurchaseInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1034, 527)
        Me.Controls.Add(Me.CtlCustomise1)
        Me.Controls.Add(Me.CtlHelpButton1)
        Me.Controls.Add(Me.grdPurchaseInvoice)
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
        Me.Name = "frmPurchaseInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Invoices"
        CType(Me.grdPurchaseInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwPurchaseInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PInvoiceDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents grdPurchaseInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents PInvoiceDataSet1 As RalriTec.PInvoiceDataSet1
    Friend WithEvents VwPurchaseInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VwPurchaseInvoiceTableAdapter As RalriTec.PInvoiceDataSet1TableAdapters.vwPurchaseInvoiceTableAdapter
    Friend WithEvents txtSelectedTransNo As System.Windows.Forms.TextBox
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents CtlHelpButton1 As RalriTec.ctlHelpButton
    Friend WithEvents CtlCustomise1 As RalriTec.ctlCustomise
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuppCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllocateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignVatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignTotDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
