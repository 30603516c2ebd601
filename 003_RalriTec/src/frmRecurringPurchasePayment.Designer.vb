<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringPurchasePayment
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabTemplates = New System.Windows.Forms.TabPage()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.grdRecurringPurchasePayment = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntervalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IterationsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuppCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompletedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RECURRINGPURCHASESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringPurchasePayment = New RalriTec.dsRecurringPurchasePayment()
        Me.tabApplied = New System.Windows.Forms.TabPage()
        Me.grdRecurringPurchPaysBilled = New System.Windows.Forms.DataGridView()
        Me.ColNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuppCodeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail3DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail4DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail5DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllocateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignVatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignTotDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecurringIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PURCHASESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringPurchasePaysApplied = New RalriTec.dsRecurringPurchasePaysApplied()
        Me.tabPending = New System.Windows.Forms.TabPage()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnScan = New System.Windows.Forms.Button()
        Me.grdRecurringPurchPaysPending = New System.Windows.Forms.DataGridView()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuppCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllocateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignVatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignTotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecurringIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RECURRINGPURCHASESDUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringPurchasePaysPending = New RalriTec.dsRecurringPurchasePaysPending()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.RECURRINGPURCHASESDUETableAdapter = New RalriTec.dsRecurringPurchasePaysPendingTableAdapters.RECURRINGPURCHASESDUETableAdapter()
        Me.PURCHASESTableAdapter = New RalriTec.dsRecurringPurchasePaysAppliedTableAdapters.PURCHASESTableAdapter()
        Me.RECURRINGPURCHASESTableAdapter = New RalriTec.dsRecurringPurchasePaymentTableAdapters.RECURRINGPURCHASESTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.tabTemplates.SuspendLayout()
        CType(Me.grdRecurringPurchasePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGPURCHASESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringPurchasePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabApplied.SuspendLayout()
        CType(Me.grdRecurringPurchPaysBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PURCHASESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringPurchasePaysApplied, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPending.SuspendLayout()
        CType(Me.grdRecurringPurchPaysPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGPURCHASESDUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringPurchasePaysPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Controls.Add(Me.tabTemplates)
        Me.TabControl1.Controls.Add(Me.tabApplied)
        Me.TabControl1.Controls.Add(Me.tabPending)
        Me.TabControl1.Location = New System.Drawing.Point(22, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(872, 355)
        Me.TabControl1.TabIndex = 0
        '
        'tabTemplates
        '
        Me.tabTemplates.Controls.Add(Me.btnCancel)
        Me.tabTemplates.Controls.Add(Me.btnAdd)
        Me.tabTemplates.Controls.Add(Me.grdRecurringPurchasePayment)
        Me.tabTemplates.Location = New System.Drawing.Point(4, 27)
        Me.tabTemplates.Name = "tabTemplates"
        Me.tabTemplates.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemplates.Size = New System.Drawing.Size(864, 324)
        Me.tabTemplates.TabIndex = 0
        Me.tabTemplates.Text = "Templates"
        Me.tabTemplates.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(768, 290)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Tag = "_PURCHASEINVOICE:EDIT_"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(678, 290)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 40
        Me.btnAdd.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchasePayment
        '
        Me.grdRecurringPurchasePayment.AllowUserToAddRows = False
        Me.grdRecurringPurchasePayment.AllowUserToDeleteRows = False
        Me.grdRecurringPurchasePayment.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchasePayment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdRecurringPurchasePayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchasePayment.AutoGenerateColumns = False
        Me.grdRecurringPurchasePayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchasePayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.DateStartDataGridViewTextBoxColumn, Me.IntervalDataGridViewTextBoxColumn, Me.IterationsDataGridViewTextBoxColumn, Me.Status, Me.RefNoDataGridViewTextBoxColumn, Me.SuppCodeDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn, Me.VatCodeDataGridViewTextBoxColumn, Me.Detail1DataGridViewTextBoxColumn, Me.Detail2DataGridViewTextBoxColumn, Me.Detail3DataGridViewTextBoxColumn, Me.Detail4DataGridViewTextBoxColumn, Me.Detail5DataGridViewTextBoxColumn, Me.CompletedDataGridViewCheckBoxColumn})
        Me.grdRecurringPurchasePayment.DataSource = Me.RECURRINGPURCHASESBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchasePayment.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdRecurringPurchasePayment.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchasePayment.MultiSelect = False
        Me.grdRecurringPurchasePayment.Name = "grdRecurringPurchasePayment"
        Me.grdRecurringPurchasePayment.ReadOnly = True
        Me.grdRecurringPurchasePayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchasePayment.Size = New System.Drawing.Size(827, 258)
        Me.grdRecurringPurchasePayment.TabIndex = 30
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "ID"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "C2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateStartDataGridViewTextBoxColumn
        '
        Me.DateStartDataGridViewTextBoxColumn.DataPropertyName = "DateStart"
        Me.DateStartDataGridViewTextBoxColumn.HeaderText = "DateStart"
        Me.DateStartDataGridViewTextBoxColumn.Name = "DateStartDataGridViewTextBoxColumn"
        Me.DateStartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IntervalDataGridViewTextBoxColumn
        '
        Me.IntervalDataGridViewTextBoxColumn.DataPropertyName = "Interval"
        Me.IntervalDataGridViewTextBoxColumn.HeaderText = "Interval"
        Me.IntervalDataGridViewTextBoxColumn.Name = "IntervalDataGridViewTextBoxColumn"
        Me.IntervalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IterationsDataGridViewTextBoxColumn
        '
        Me.IterationsDataGridViewTextBoxColumn.DataPropertyName = "Iterations"
        Me.IterationsDataGridViewTextBoxColumn.HeaderText = "Iterations"
        Me.IterationsDataGridViewTextBoxColumn.Name = "IterationsDataGridViewTextBoxColumn"
        Me.IterationsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn
        '
        Me.RefNoDataGridViewTextBoxColumn.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.Name = "RefNoDataGridViewTextBoxColumn"
        Me.RefNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuppCodeDataGridViewTextBoxColumn
        '
        Me.SuppCodeDataGridViewTextBoxColumn.DataPropertyName = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn.HeaderText = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn.Name = "SuppCodeDataGridViewTextBoxColumn"
        Me.SuppCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn
        '
        Me.LogCodeDataGridViewTextBoxColumn.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.Name = "LogCodeDataGridViewTextBoxColumn"
        Me.LogCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VatCodeDataGridViewTextBoxColumn
        '
        Me.VatCodeDataGridViewTextBoxColumn.DataPropertyName = "VatCode"
        Me.VatCodeDataGridViewTextBoxColumn.HeaderText = "VatCode"
        Me.VatCodeDataGridViewTextBoxColumn.Name = "VatCodeDataGridViewTextBoxColumn"
        Me.VatCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail1DataGridViewTextBoxColumn
        '
        Me.Detail1DataGridViewTextBoxColumn.DataPropertyName = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn.HeaderText = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn.Name = "Detail1DataGridViewTextBoxColumn"
        Me.Detail1DataGridViewTextBoxColumn.ReadOnly = True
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
        'CompletedDataGridViewCheckBoxColumn
        '
        Me.CompletedDataGridViewCheckBoxColumn.DataPropertyName = "Completed"
        Me.CompletedDataGridViewCheckBoxColumn.HeaderText = "Completed"
        Me.CompletedDataGridViewCheckBoxColumn.Name = "CompletedDataGridViewCheckBoxColumn"
        Me.CompletedDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'RECURRINGPURCHASESBindingSource
        '
        Me.RECURRINGPURCHASESBindingSource.DataMember = "RECURRINGPURCHASES"
        Me.RECURRINGPURCHASESBindingSource.DataSource = Me.DsRecurringPurchasePayment
        '
        'DsRecurringPurchasePayment
        '
        Me.DsRecurringPurchasePayment.DataSetName = "dsRecurringPurchasePayment"
        Me.DsRecurringPurchasePayment.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabApplied
        '
        Me.tabApplied.Controls.Add(Me.grdRecurringPurchPaysBilled)
        Me.tabApplied.Location = New System.Drawing.Point(4, 27)
        Me.tabApplied.Name = "tabApplied"
        Me.tabApplied.Size = New System.Drawing.Size(864, 324)
        Me.tabApplied.TabIndex = 2
        Me.tabApplied.Text = "Payments Applied"
        Me.tabApplied.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchPaysBilled
        '
        Me.grdRecurringPurchPaysBilled.AllowUserToAddRows = False
        Me.grdRecurringPurchPaysBilled.AllowUserToDeleteRows = False
        Me.grdRecurringPurchPaysBilled.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchPaysBilled.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.grdRecurringPurchPaysBilled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchPaysBilled.AutoGenerateColumns = False
        Me.grdRecurringPurchPaysBilled.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchPaysBilled.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNumber, Me.DataGridViewTextBoxColumn18, Me.RefNoDataGridViewTextBoxColumn2, Me.DateDataGridViewTextBoxColumn1, Me.SuppCodeDataGridViewTextBoxColumn2, Me.NomCodeDataGridViewTextBoxColumn1, Me.LogCodeDataGridViewTextBoxColumn2, Me.AmountDataGridViewTextBoxColumn2, Me.VatDataGridViewTextBoxColumn1, Me.VatAmtDataGridViewTextBoxColumn1, Me.TotAmtDataGridViewTextBoxColumn1, Me.Detail1DataGridViewTextBoxColumn2, Me.Detail2DataGridViewTextBoxColumn2, Me.Detail3DataGridViewTextBoxColumn2, Me.Detail4DataGridViewTextBoxColumn2, Me.Detail5DataGridViewTextBoxColumn2, Me.TypeDataGridViewTextBoxColumn2, Me.PaidDataGridViewCheckBoxColumn1, Me.AllocateDataGridViewTextBoxColumn1, Me.ForeignCurrDataGridViewTextBoxColumn1, Me.ForeignAmtDataGridViewTextBoxColumn1, Me.ForeignVatDataGridViewTextBoxColumn1, Me.ForeignTotDataGridViewTextBoxColumn1, Me.TransIDDataGridViewTextBoxColumn1, Me.RecurringIDDataGridViewTextBoxColumn1})
        Me.grdRecurringPurchPaysBilled.DataSource = Me.PURCHASESBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchPaysBilled.DefaultCellStyle = DataGridViewCellStyle21
        Me.grdRecurringPurchPaysBilled.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchPaysBilled.MultiSelect = False
        Me.grdRecurringPurchPaysBilled.Name = "grdRecurringPurchPaysBilled"
        Me.grdRecurringPurchPaysBilled.ReadOnly = True
        Me.grdRecurringPurchPaysBilled.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchPaysBilled.Size = New System.Drawing.Size(827, 278)
        Me.grdRecurringPurchPaysBilled.TabIndex = 32
        '
        'ColNumber
        '
        Me.ColNumber.DataPropertyName = "Number"
        Me.ColNumber.HeaderText = "Number"
        Me.ColNumber.Name = "ColNumber"
        Me.ColNumber.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn2
        '
        Me.RefNoDataGridViewTextBoxColumn2.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn2.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn2.Name = "RefNoDataGridViewTextBoxColumn2"
        Me.RefNoDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        Me.DateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SuppCodeDataGridViewTextBoxColumn2
        '
        Me.SuppCodeDataGridViewTextBoxColumn2.DataPropertyName = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn2.HeaderText = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn2.Name = "SuppCodeDataGridViewTextBoxColumn2"
        Me.SuppCodeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn1
        '
        Me.NomCodeDataGridViewTextBoxColumn1.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn1.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn1.Name = "NomCodeDataGridViewTextBoxColumn1"
        Me.NomCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn2
        '
        Me.LogCodeDataGridViewTextBoxColumn2.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn2.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn2.Name = "LogCodeDataGridViewTextBoxColumn2"
        Me.LogCodeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn2
        '
        Me.AmountDataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.AmountDataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn2.Name = "AmountDataGridViewTextBoxColumn2"
        Me.AmountDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'VatDataGridViewTextBoxColumn1
        '
        Me.VatDataGridViewTextBoxColumn1.DataPropertyName = "Vat"
        Me.VatDataGridViewTextBoxColumn1.HeaderText = "Vat"
        Me.VatDataGridViewTextBoxColumn1.Name = "VatDataGridViewTextBoxColumn1"
        Me.VatDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VatAmtDataGridViewTextBoxColumn1
        '
        Me.VatAmtDataGridViewTextBoxColumn1.DataPropertyName = "VatAmt"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.VatAmtDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.VatAmtDataGridViewTextBoxColumn1.HeaderText = "VatAmt"
        Me.VatAmtDataGridViewTextBoxColumn1.Name = "VatAmtDataGridViewTextBoxColumn1"
        Me.VatAmtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TotAmtDataGridViewTextBoxColumn1
        '
        Me.TotAmtDataGridViewTextBoxColumn1.DataPropertyName = "TotAmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.TotAmtDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.TotAmtDataGridViewTextBoxColumn1.HeaderText = "TotAmt"
        Me.TotAmtDataGridViewTextBoxColumn1.Name = "TotAmtDataGridViewTextBoxColumn1"
        Me.TotAmtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Detail1DataGridViewTextBoxColumn2
        '
        Me.Detail1DataGridViewTextBoxColumn2.DataPropertyName = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn2.HeaderText = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn2.Name = "Detail1DataGridViewTextBoxColumn2"
        Me.Detail1DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Detail2DataGridViewTextBoxColumn2
        '
        Me.Detail2DataGridViewTextBoxColumn2.DataPropertyName = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn2.HeaderText = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn2.Name = "Detail2DataGridViewTextBoxColumn2"
        Me.Detail2DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Detail3DataGridViewTextBoxColumn2
        '
        Me.Detail3DataGridViewTextBoxColumn2.DataPropertyName = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn2.HeaderText = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn2.Name = "Detail3DataGridViewTextBoxColumn2"
        Me.Detail3DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Detail4DataGridViewTextBoxColumn2
        '
        Me.Detail4DataGridViewTextBoxColumn2.DataPropertyName = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn2.HeaderText = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn2.Name = "Detail4DataGridViewTextBoxColumn2"
        Me.Detail4DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Detail5DataGridViewTextBoxColumn2
        '
        Me.Detail5DataGridViewTextBoxColumn2.DataPropertyName = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn2.HeaderText = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn2.Name = "Detail5DataGridViewTextBoxColumn2"
        Me.Detail5DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn2
        '
        Me.TypeDataGridViewTextBoxColumn2.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn2.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn2.Name = "TypeDataGridViewTextBoxColumn2"
        Me.TypeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PaidDataGridViewCheckBoxColumn1
        '
        Me.PaidDataGridViewCheckBoxColumn1.DataPropertyName = "Paid"
        Me.PaidDataGridViewCheckBoxColumn1.HeaderText = "Paid"
        Me.PaidDataGridViewCheckBoxColumn1.Name = "PaidDataGridViewCheckBoxColumn1"
        Me.PaidDataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'AllocateDataGridViewTextBoxColumn1
        '
        Me.AllocateDataGridViewTextBoxColumn1.DataPropertyName = "Allocate"
        Me.AllocateDataGridViewTextBoxColumn1.HeaderText = "Allocate"
        Me.AllocateDataGridViewTextBoxColumn1.Name = "AllocateDataGridViewTextBoxColumn1"
        Me.AllocateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ForeignCurrDataGridViewTextBoxColumn1
        '
        Me.ForeignCurrDataGridViewTextBoxColumn1.DataPropertyName = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn1.HeaderText = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn1.Name = "ForeignCurrDataGridViewTextBoxColumn1"
        Me.ForeignCurrDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ForeignAmtDataGridViewTextBoxColumn1
        '
        Me.ForeignAmtDataGridViewTextBoxColumn1.DataPropertyName = "ForeignAmt"
        Me.ForeignAmtDataGridViewTextBoxColumn1.HeaderText = "ForeignAmt"
        Me.ForeignAmtDataGridViewTextBoxColumn1.Name = "ForeignAmtDataGridViewTextBoxColumn1"
        Me.ForeignAmtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ForeignVatDataGridViewTextBoxColumn1
        '
        Me.ForeignVatDataGridViewTextBoxColumn1.DataPropertyName = "ForeignVat"
        Me.ForeignVatDataGridViewTextBoxColumn1.HeaderText = "ForeignVat"
        Me.ForeignVatDataGridViewTextBoxColumn1.Name = "ForeignVatDataGridViewTextBoxColumn1"
        Me.ForeignVatDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ForeignTotDataGridViewTextBoxColumn1
        '
        Me.ForeignTotDataGridViewTextBoxColumn1.DataPropertyName = "ForeignTot"
        Me.ForeignTotDataGridViewTextBoxColumn1.HeaderText = "ForeignTot"
        Me.ForeignTotDataGridViewTextBoxColumn1.Name = "ForeignTotDataGridViewTextBoxColumn1"
        Me.ForeignTotDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TransIDDataGridViewTextBoxColumn1
        '
        Me.TransIDDataGridViewTextBoxColumn1.DataPropertyName = "TransID"
        Me.TransIDDataGridViewTextBoxColumn1.HeaderText = "TransID"
        Me.TransIDDataGridViewTextBoxColumn1.Name = "TransIDDataGridViewTextBoxColumn1"
        Me.TransIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'RecurringIDDataGridViewTextBoxColumn1
        '
        Me.RecurringIDDataGridViewTextBoxColumn1.DataPropertyName = "RecurringID"
        Me.RecurringIDDataGridViewTextBoxColumn1.HeaderText = "RecurringID"
        Me.RecurringIDDataGridViewTextBoxColumn1.Name = "RecurringIDDataGridViewTextBoxColumn1"
        Me.RecurringIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PURCHASESBindingSource
        '
        Me.PURCHASESBindingSource.DataMember = "PURCHASES"
        Me.PURCHASESBindingSource.DataSource = Me.DsRecurringPurchasePaysApplied
        '
        'DsRecurringPurchasePaysApplied
        '
        Me.DsRecurringPurchasePaysApplied.DataSetName = "dsRecurringPurchasePaysApplied"
        Me.DsRecurringPurchasePaysApplied.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabPending
        '
        Me.tabPending.Controls.Add(Me.btnApply)
        Me.tabPending.Controls.Add(Me.btnScan)
        Me.tabPending.Controls.Add(Me.grdRecurringPurchPaysPending)
        Me.tabPending.Location = New System.Drawing.Point(4, 27)
        Me.tabPending.Name = "tabPending"
        Me.tabPending.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPending.Size = New System.Drawing.Size(864, 324)
        Me.tabPending.TabIndex = 1
        Me.tabPending.Text = "Payments Pending"
        Me.tabPending.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(717, 284)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(128, 22)
        Me.btnApply.TabIndex = 43
        Me.btnApply.Text = "Apply payments"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnScan
        '
        Me.btnScan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScan.Location = New System.Drawing.Point(609, 284)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(75, 22)
        Me.btnScan.TabIndex = 42
        Me.btnScan.Text = "Scan"
        Me.btnScan.UseVisualStyleBackColor = True
        Me.btnScan.Visible = False
        '
        'grdRecurringPurchPaysPending
        '
        Me.grdRecurringPurchPaysPending.AllowUserToAddRows = False
        Me.grdRecurringPurchPaysPending.AllowUserToDeleteRows = False
        Me.grdRecurringPurchPaysPending.AllowUserToResizeRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchPaysPending.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        Me.grdRecurringPurchPaysPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchPaysPending.AutoGenerateColumns = False
        Me.grdRecurringPurchPaysPending.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchPaysPending.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn, Me.SuppCodeDataGridViewTextBoxColumn1, Me.BankCodeDataGridViewTextBoxColumn, Me.NomCodeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn1, Me.VatDataGridViewTextBoxColumn, Me.VatAmtDataGridViewTextBoxColumn, Me.TotAmtDataGridViewTextBoxColumn, Me.Detail1DataGridViewTextBoxColumn1, Me.Detail2DataGridViewTextBoxColumn1, Me.Detail3DataGridViewTextBoxColumn1, Me.Detail4DataGridViewTextBoxColumn1, Me.Detail5DataGridViewTextBoxColumn1, Me.TypeDataGridViewTextBoxColumn1, Me.PaidDataGridViewCheckBoxColumn, Me.AllocateDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn, Me.ForeignVatDataGridViewTextBoxColumn, Me.ForeignTotDataGridViewTextBoxColumn, Me.TransIDDataGridViewTextBoxColumn, Me.RecurringIDDataGridViewTextBoxColumn})
        Me.grdRecurringPurchPaysPending.DataSource = Me.RECURRINGPURCHASESDUEBindingSource
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchPaysPending.DefaultCellStyle = DataGridViewCellStyle22
        Me.grdRecurringPurchPaysPending.Location = New System.Drawing.Point(18, 20)
        Me.grdRecurringPurchPaysPending.MultiSelect = False
        Me.grdRecurringPurchPaysPending.Name = "grdRecurringPurchPaysPending"
        Me.grdRecurringPurchPaysPending.ReadOnly = True
        Me.grdRecurringPurchPaysPending.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchPaysPending.Size = New System.Drawing.Size(827, 250)
        Me.grdRecurringPurchPaysPending.TabIndex = 31
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn1
        '
        Me.RefNoDataGridViewTextBoxColumn1.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn1.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn1.Name = "RefNoDataGridViewTextBoxColumn1"
        Me.RefNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuppCodeDataGridViewTextBoxColumn1
        '
        Me.SuppCodeDataGridViewTextBoxColumn1.DataPropertyName = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn1.HeaderText = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn1.Name = "SuppCodeDataGridViewTextBoxColumn1"
        Me.SuppCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BankCodeDataGridViewTextBoxColumn
        '
        Me.BankCodeDataGridViewTextBoxColumn.DataPropertyName = "BankCode"
        Me.BankCodeDataGridViewTextBoxColumn.HeaderText = "BankCode"
        Me.BankCodeDataGridViewTextBoxColumn.Name = "BankCodeDataGridViewTextBoxColumn"
        Me.BankCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn
        '
        Me.NomCodeDataGridViewTextBoxColumn.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.Name = "NomCodeDataGridViewTextBoxColumn"
        Me.NomCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn1
        '
        Me.LogCodeDataGridViewTextBoxColumn1.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn1.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn1.Name = "LogCodeDataGridViewTextBoxColumn1"
        Me.LogCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "Amount"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "C2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.AmountDataGridViewTextBoxColumn1.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn1.Name = "AmountDataGridViewTextBoxColumn1"
        Me.AmountDataGridViewTextBoxColumn1.ReadOnly = True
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.VatAmtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.VatAmtDataGridViewTextBoxColumn.HeaderText = "VatAmt"
        Me.VatAmtDataGridViewTextBoxColumn.Name = "VatAmtDataGridViewTextBoxColumn"
        Me.VatAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotAmtDataGridViewTextBoxColumn
        '
        Me.TotAmtDataGridViewTextBoxColumn.DataPropertyName = "TotAmt"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.TotAmtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.TotAmtDataGridViewTextBoxColumn.HeaderText = "TotAmt"
        Me.TotAmtDataGridViewTextBoxColumn.Name = "TotAmtDataGridViewTextBoxColumn"
        Me.TotAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail1DataGridViewTextBoxColumn1
        '
        Me.Detail1DataGridViewTextBoxColumn1.DataPropertyName = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn1.HeaderText = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn1.Name = "Detail1DataGridViewTextBoxColumn1"
        Me.Detail1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Detail2DataGridViewTextBoxColumn1
        '
        Me.Detail2DataGridViewTextBoxColumn1.DataPropertyName = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn1.HeaderText = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn1.Name = "Detail2DataGridViewTextBoxColumn1"
        Me.Detail2DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Detail3DataGridViewTextBoxColumn1
        '
        Me.Detail3DataGridViewTextBoxColumn1.DataPropertyName = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn1.HeaderText = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn1.Name = "Detail3DataGridViewTextBoxColumn1"
        Me.Detail3DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Detail4DataGridViewTextBoxColumn1
        '
        Me.Detail4DataGridViewTextBoxColumn1.DataPropertyName = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn1.HeaderText = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn1.Name = "Detail4DataGridViewTextBoxColumn1"
        Me.Detail4DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Detail5DataGridViewTextBoxColumn1
        '
        Me.Detail5DataGridViewTextBoxColumn1.DataPropertyName = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn1.HeaderText = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn1.Name = "Detail5DataGridViewTextBoxColumn1"
        Me.Detail5DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn1
        '
        Me.TypeDataGridViewTextBoxColumn1.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn1.Name = "TypeDataGridViewTextBoxColumn1"
        Me.TypeDataGridViewTextBoxColumn1.ReadOnly = True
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
        'TransIDDataGridViewTextBoxColumn
        '
        Me.TransIDDataGridViewTextBoxColumn.DataPropertyName = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.HeaderText = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.Name = "TransIDDataGridViewTextBoxColumn"
        Me.TransIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RecurringIDDataGridViewTextBoxColumn
        '
        Me.RecurringIDDataGridViewTextBoxColumn.DataPropertyName = "RecurringID"
        Me.RecurringIDDataGridViewTextBoxColumn.HeaderText = "RecurringID"
        Me.RecurringIDDataGridViewTextBoxColumn.Name = "RecurringIDDataGridViewTextBoxColumn"
        Me.RecurringIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RECURRINGPURCHASESDUEBindingSource
        '
        Me.RECURRINGPURCHASESDUEBindingSource.DataMember = "RECURRINGPURCHASESDUE"
        Me.RECURRINGPURCHASESDUEBindingSource.DataSource = Me.DsRecurringPurchasePaysPending
        '
        'DsRecurringPurchasePaysPending
        '
        Me.DsRecurringPurchasePaysPending.DataSetName = "dsRecurringPurchasePaysPending"
        Me.DsRecurringPurchasePaysPending.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(815, 389)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 41
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'RECURRINGPURCHASESDUETableAdapter
        '
        Me.RECURRINGPURCHASESDUETableAdapter.ClearBeforeFill = True
        '
        'PURCHASESTableAdapter
        '
        Me.PURCHASESTableAdapter.ClearBeforeFill = True
        '
        'RECURRINGPURCHASESTableAdapter
        '
        Me.RECURRINGPURCHASESTableAdapter.ClearBeforeFill = True
        '
        'frmRecurringPurchasePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(913, 424)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmRecurringPurchasePayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recurring Purchase Payments"
        Me.TabControl1.ResumeLayout(False)
        Me.tabTemplates.ResumeLayout(False)
        CType(Me.grdRecurringPurchasePayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGPURCHASESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringPurchasePayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabApplied.ResumeLayout(False)
        CType(Me.grdRecurringPurchPaysBilled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PURCHASESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringPurchasePaysApplied, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPending.ResumeLayout(False)
        CType(Me.grdRecurringPurchPaysPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGPURCHASESDUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringPurchasePaysPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabTemplates As System.Windows.Forms.TabPage
    Friend WithEvents tabPending As System.Windows.Forms.TabPage
    Friend WithEvents tabApplied As System.Windows.Forms.TabPage
    Friend WithEvents grdRecurringPurchasePayment As System.Windows.Forms.DataGridView
    Friend WithEvents grdRecurringPurchPaysBilled As System.Windows.Forms.DataGridView
    Friend WithEvents grdRecurringPurchPaysPending As System.Windows.Forms.DataGridView
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnScan As System.Windows.Forms.Button
    Friend WithEvents DsRecurringPurchasePayment As RalriTec.dsRecurringPurchasePayment
    Friend WithEvents RECURRINGPURCHASESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGPURCHASESTableAdapter As RalriTec.dsRecurringPurchasePaymentTableAdapters.RECURRINGPURCHASESTableAdapter
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsRecurringPurchasePaysPending As RalriTec.dsRecurringPurchasePaysPending
    Friend WithEvents RECURRINGPURCHASESDUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGPURCHASESDUETableAdapter As RalriTec.dsRecurringPurchasePaysPendingTableAdapters.RECURRINGPURCHASESDUETableAdapter
    Friend WithEvents DsRecurringPurchasePaysApplied As RalriTec.dsRecurringPurchasePaysApplied
    Friend WithEvents PURCHASESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PURCHASESTableAdapter As RalriTec.dsRecurringPurchasePaysAppliedTableAdapters.PURCHASESTableAdapter
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntervalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IterationsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuppCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompletedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuppCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail3DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail4DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail5DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllocateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignVatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignTotDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecurringIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuppCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail1DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail3DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail4DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail5DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllocateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignVatDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignTotDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecurringIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
