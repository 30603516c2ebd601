<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringPurchaseInvoice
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
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabTemplates = New System.Windows.Forms.TabPage
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grdRecurringPurchaseInvoice = New System.Windows.Forms.DataGridView
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IntervalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IterationsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuppCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LogCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VatCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECURRINGPURCHASESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringPurchaseInvoice = New RalriTec.dsRecurringPurchaseInvoice
        Me.btnAdd = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grdRecurringPurchInvsBilled = New System.Windows.Forms.DataGridView
        Me.NumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuppCodeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LogCodeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VatAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotAmtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail3DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail4DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail5DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PURCHASESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PribetiaCompareDataSet = New RalriTec.PribetiaCompareDataSet
        Me.tabDue = New System.Windows.Forms.TabPage
        Me.btnInvoice = New System.Windows.Forms.Button
        Me.btnScan = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.NumberDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuppCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LogCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VatAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaidDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AllocateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForeignAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForeignVatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ForeignTotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TransIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecurringIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECURRINGPURCHASESDUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringPurchaseInvsPending = New RalriTec.dsRecurringPurchaseInvsPending
        Me.btnClose = New System.Windows.Forms.Button
        Me.RECURRINGPURCHASESTableAdapter = New RalriTec.dsRecurringPurchaseInvoiceTableAdapters.RECURRINGPURCHASESTableAdapter
        Me.ColNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PURCHASESTableAdapter = New RalriTec.PribetiaCompareDataSetTableAdapters.PURCHASESTableAdapter
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECURRINGPURCHASESDUETableAdapter = New RalriTec.dsRecurringPurchaseInvsPendingTableAdapters.RECURRINGPURCHASESDUETableAdapter
        Me.TabControl1.SuspendLayout()
        Me.tabTemplates.SuspendLayout()
        CType(Me.grdRecurringPurchaseInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGPURCHASESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringPurchaseInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdRecurringPurchInvsBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PURCHASESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PribetiaCompareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDue.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGPURCHASESDUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringPurchaseInvsPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Controls.Add(Me.tabTemplates)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tabDue)
        Me.TabControl1.Location = New System.Drawing.Point(24, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(816, 344)
        Me.TabControl1.TabIndex = 0
        '
        'tabTemplates
        '
        Me.tabTemplates.BackColor = System.Drawing.Color.LightGray
        Me.tabTemplates.Controls.Add(Me.btnCancel)
        Me.tabTemplates.Controls.Add(Me.grdRecurringPurchaseInvoice)
        Me.tabTemplates.Controls.Add(Me.btnAdd)
        Me.tabTemplates.Location = New System.Drawing.Point(4, 27)
        Me.tabTemplates.Name = "tabTemplates"
        Me.tabTemplates.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemplates.Size = New System.Drawing.Size(808, 313)
        Me.tabTemplates.TabIndex = 0
        Me.tabTemplates.Text = "Templates"
        Me.tabTemplates.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(710, 284)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 39
        Me.btnCancel.Tag = "_PURCHASEINVOICE:EDIT_"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchaseInvoice
        '
        Me.grdRecurringPurchaseInvoice.AllowUserToAddRows = False
        Me.grdRecurringPurchaseInvoice.AllowUserToDeleteRows = False
        Me.grdRecurringPurchaseInvoice.AllowUserToResizeRows = False
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchaseInvoice.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle43
        Me.grdRecurringPurchaseInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchaseInvoice.AutoGenerateColumns = False
        Me.grdRecurringPurchaseInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchaseInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Description, Me.AmountDataGridViewTextBoxColumn, Me.DateStartDataGridViewTextBoxColumn, Me.IntervalDataGridViewTextBoxColumn, Me.IterationsDataGridViewTextBoxColumn, Me.Status, Me.RefNoDataGridViewTextBoxColumn, Me.SuppCodeDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn, Me.VatCodeDataGridViewTextBoxColumn, Me.Detail1DataGridViewTextBoxColumn, Me.Detail2DataGridViewTextBoxColumn, Me.Detail3DataGridViewTextBoxColumn, Me.Detail4DataGridViewTextBoxColumn, Me.Detail5DataGridViewTextBoxColumn})
        Me.grdRecurringPurchaseInvoice.DataSource = Me.RECURRINGPURCHASESBindingSource
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchaseInvoice.DefaultCellStyle = DataGridViewCellStyle44
        Me.grdRecurringPurchaseInvoice.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchaseInvoice.MultiSelect = False
        Me.grdRecurringPurchaseInvoice.Name = "grdRecurringPurchaseInvoice"
        Me.grdRecurringPurchaseInvoice.ReadOnly = True
        Me.grdRecurringPurchaseInvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchaseInvoice.Size = New System.Drawing.Size(772, 249)
        Me.grdRecurringPurchaseInvoice.TabIndex = 37
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 40.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 50
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.Width = 270
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "C2"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle46
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 80
        '
        'DateStartDataGridViewTextBoxColumn
        '
        Me.DateStartDataGridViewTextBoxColumn.DataPropertyName = "DateStart"
        DataGridViewCellStyle47.Format = "d"
        Me.DateStartDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle47
        Me.DateStartDataGridViewTextBoxColumn.HeaderText = "Start Date"
        Me.DateStartDataGridViewTextBoxColumn.Name = "DateStartDataGridViewTextBoxColumn"
        Me.DateStartDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateStartDataGridViewTextBoxColumn.Width = 90
        '
        'IntervalDataGridViewTextBoxColumn
        '
        Me.IntervalDataGridViewTextBoxColumn.DataPropertyName = "Interval"
        Me.IntervalDataGridViewTextBoxColumn.HeaderText = "Interval"
        Me.IntervalDataGridViewTextBoxColumn.Name = "IntervalDataGridViewTextBoxColumn"
        Me.IntervalDataGridViewTextBoxColumn.ReadOnly = True
        Me.IntervalDataGridViewTextBoxColumn.Width = 60
        '
        'IterationsDataGridViewTextBoxColumn
        '
        Me.IterationsDataGridViewTextBoxColumn.DataPropertyName = "Iterations"
        Me.IterationsDataGridViewTextBoxColumn.HeaderText = "Iterations"
        Me.IterationsDataGridViewTextBoxColumn.Name = "IterationsDataGridViewTextBoxColumn"
        Me.IterationsDataGridViewTextBoxColumn.ReadOnly = True
        Me.IterationsDataGridViewTextBoxColumn.Width = 70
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
        'RECURRINGPURCHASESBindingSource
        '
        Me.RECURRINGPURCHASESBindingSource.DataMember = "RECURRINGPURCHASES"
        Me.RECURRINGPURCHASESBindingSource.DataSource = Me.DsRecurringPurchaseInvoice
        '
        'DsRecurringPurchaseInvoice
        '
        Me.DsRecurringPurchaseInvoice.DataSetName = "dsRecurringPurchaseInvoice"
        Me.DsRecurringPurchaseInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(620, 284)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 38
        Me.btnAdd.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grdRecurringPurchInvsBilled)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(808, 313)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Invoices applied"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchInvsBilled
        '
        Me.grdRecurringPurchInvsBilled.AllowUserToAddRows = False
        Me.grdRecurringPurchInvsBilled.AllowUserToDeleteRows = False
        Me.grdRecurringPurchInvsBilled.AllowUserToResizeRows = False
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchInvsBilled.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle48
        Me.grdRecurringPurchInvsBilled.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchInvsBilled.AutoGenerateColumns = False
        Me.grdRecurringPurchInvsBilled.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchInvsBilled.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn2, Me.RefNoDataGridViewTextBoxColumn2, Me.SuppCodeDataGridViewTextBoxColumn2, Me.NomCodeDataGridViewTextBoxColumn1, Me.LogCodeDataGridViewTextBoxColumn2, Me.VatDataGridViewTextBoxColumn1, Me.VatAmtDataGridViewTextBoxColumn1, Me.TotAmtDataGridViewTextBoxColumn1, Me.Detail1DataGridViewTextBoxColumn2, Me.Detail2DataGridViewTextBoxColumn2, Me.Detail3DataGridViewTextBoxColumn2, Me.Detail4DataGridViewTextBoxColumn2, Me.Detail5DataGridViewTextBoxColumn2})
        Me.grdRecurringPurchInvsBilled.DataSource = Me.PURCHASESBindingSource
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchInvsBilled.DefaultCellStyle = DataGridViewCellStyle49
        Me.grdRecurringPurchInvsBilled.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchInvsBilled.MultiSelect = False
        Me.grdRecurringPurchInvsBilled.Name = "grdRecurringPurchInvsBilled"
        Me.grdRecurringPurchInvsBilled.ReadOnly = True
        Me.grdRecurringPurchInvsBilled.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchInvsBilled.Size = New System.Drawing.Size(772, 275)
        Me.grdRecurringPurchInvsBilled.TabIndex = 31
        '
        'NumberDataGridViewTextBoxColumn1
        '
        Me.NumberDataGridViewTextBoxColumn1.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn1.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn1.Name = "NumberDataGridViewTextBoxColumn1"
        Me.NumberDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn2
        '
        Me.AmountDataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "C2"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle50
        Me.AmountDataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn2.Name = "AmountDataGridViewTextBoxColumn2"
        Me.AmountDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn2
        '
        Me.RefNoDataGridViewTextBoxColumn2.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn2.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn2.Name = "RefNoDataGridViewTextBoxColumn2"
        Me.RefNoDataGridViewTextBoxColumn2.ReadOnly = True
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
        Me.VatAmtDataGridViewTextBoxColumn1.HeaderText = "VatAmt"
        Me.VatAmtDataGridViewTextBoxColumn1.Name = "VatAmtDataGridViewTextBoxColumn1"
        Me.VatAmtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TotAmtDataGridViewTextBoxColumn1
        '
        Me.TotAmtDataGridViewTextBoxColumn1.DataPropertyName = "TotAmt"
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
        'PURCHASESBindingSource
        '
        Me.PURCHASESBindingSource.DataMember = "PURCHASES"
        Me.PURCHASESBindingSource.DataSource = Me.PribetiaCompareDataSet
        '
        'PribetiaCompareDataSet
        '
        Me.PribetiaCompareDataSet.DataSetName = "PribetiaCompareDataSet"
        Me.PribetiaCompareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabDue
        '
        Me.tabDue.Controls.Add(Me.btnInvoice)
        Me.tabDue.Controls.Add(Me.btnScan)
        Me.tabDue.Controls.Add(Me.DataGridView1)
        Me.tabDue.Location = New System.Drawing.Point(4, 27)
        Me.tabDue.Name = "tabDue"
        Me.tabDue.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDue.Size = New System.Drawing.Size(808, 313)
        Me.tabDue.TabIndex = 1
        Me.tabDue.Text = "Invoices pending"
        Me.tabDue.UseVisualStyleBackColor = True
        '
        'btnInvoice
        '
        Me.btnInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvoice.Location = New System.Drawing.Point(681, 273)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(109, 23)
        Me.btnInvoice.TabIndex = 39
        Me.btnInvoice.Text = "Apply Invoices"
        Me.btnInvoice.UseVisualStyleBackColor = True
        '
        'btnScan
        '
        Me.btnScan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScan.Location = New System.Drawing.Point(590, 273)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(75, 23)
        Me.btnScan.TabIndex = 38
        Me.btnScan.Text = "Scan"
        Me.btnScan.UseVisualStyleBackColor = True
        Me.btnScan.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.Silver
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn2, Me.RefNoDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn1, Me.SuppCodeDataGridViewTextBoxColumn1, Me.NomCodeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn1, Me.VatDataGridViewTextBoxColumn, Me.VatAmtDataGridViewTextBoxColumn, Me.TotAmtDataGridViewTextBoxColumn, Me.Detail1DataGridViewTextBoxColumn1, Me.Detail2DataGridViewTextBoxColumn1, Me.Detail3DataGridViewTextBoxColumn1, Me.Detail4DataGridViewTextBoxColumn1, Me.Detail5DataGridViewTextBoxColumn1, Me.TypeDataGridViewTextBoxColumn1, Me.PaidDataGridViewCheckBoxColumn, Me.AllocateDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn, Me.ForeignVatDataGridViewTextBoxColumn, Me.ForeignTotDataGridViewTextBoxColumn, Me.TransIDDataGridViewTextBoxColumn, Me.RecurringIDDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.RECURRINGPURCHASESDUEBindingSource
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridView1.Location = New System.Drawing.Point(18, 19)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(772, 235)
        Me.DataGridView1.TabIndex = 30
        '
        'NumberDataGridViewTextBoxColumn2
        '
        Me.NumberDataGridViewTextBoxColumn2.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn2.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn2.Name = "NumberDataGridViewTextBoxColumn2"
        Me.NumberDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn1
        '
        Me.RefNoDataGridViewTextBoxColumn1.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn1.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn1.Name = "RefNoDataGridViewTextBoxColumn1"
        Me.RefNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        Me.DateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SuppCodeDataGridViewTextBoxColumn1
        '
        Me.SuppCodeDataGridViewTextBoxColumn1.DataPropertyName = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn1.HeaderText = "SuppCode"
        Me.SuppCodeDataGridViewTextBoxColumn1.Name = "SuppCodeDataGridViewTextBoxColumn1"
        Me.SuppCodeDataGridViewTextBoxColumn1.ReadOnly = True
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
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Format = "C2"
        DataGridViewCellStyle53.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle53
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
        Me.VatAmtDataGridViewTextBoxColumn.HeaderText = "VatAmt"
        Me.VatAmtDataGridViewTextBoxColumn.Name = "VatAmtDataGridViewTextBoxColumn"
        Me.VatAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotAmtDataGridViewTextBoxColumn
        '
        Me.TotAmtDataGridViewTextBoxColumn.DataPropertyName = "TotAmt"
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
        Me.RECURRINGPURCHASESDUEBindingSource.DataSource = Me.DsRecurringPurchaseInvsPending
        '
        'DsRecurringPurchaseInvsPending
        '
        Me.DsRecurringPurchaseInvsPending.DataSetName = "dsRecurringPurchaseInvsPending"
        Me.DsRecurringPurchaseInvsPending.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(760, 394)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 37
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'RECURRINGPURCHASESTableAdapter
        '
        Me.RECURRINGPURCHASESTableAdapter.ClearBeforeFill = True
        '
        'ColNumber
        '
        Me.ColNumber.DataPropertyName = "Number"
        Me.ColNumber.HeaderText = "Number"
        Me.ColNumber.Name = "ColNumber"
        Me.ColNumber.ReadOnly = True
        '
        'PURCHASESTableAdapter
        '
        Me.PURCHASESTableAdapter.ClearBeforeFill = True
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RECURRINGPURCHASESDUETableAdapter
        '
        Me.RECURRINGPURCHASESDUETableAdapter.ClearBeforeFill = True
        '
        'frmRecurringPurchaseInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(860, 429)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmRecurringPurchaseInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recurring Purchase Invoices"
        Me.TabControl1.ResumeLayout(False)
        Me.tabTemplates.ResumeLayout(False)
        CType(Me.grdRecurringPurchaseInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGPURCHASESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringPurchaseInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.grdRecurringPurchInvsBilled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PURCHASESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PribetiaCompareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDue.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGPURCHASESDUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringPurchaseInvsPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabTemplates As System.Windows.Forms.TabPage
    Friend WithEvents tabDue As System.Windows.Forms.TabPage
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsRecurringPurchaseInvoice As RalriTec.dsRecurringPurchaseInvoice
    Friend WithEvents RECURRINGPURCHASESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGPURCHASESTableAdapter As RalriTec.dsRecurringPurchaseInvoiceTableAdapters.RECURRINGPURCHASESTableAdapter
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents grdRecurringPurchInvsBilled As System.Windows.Forms.DataGridView
    Friend WithEvents DsRecurringPurchaseInvsPending As RalriTec.dsRecurringPurchaseInvsPending
    Friend WithEvents RECURRINGPURCHASESDUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGPURCHASESDUETableAdapter As RalriTec.dsRecurringPurchaseInvsPendingTableAdapters.RECURRINGPURCHASESDUETableAdapter
    Friend WithEvents btnInvoice As System.Windows.Forms.Button
    Friend WithEvents btnScan As System.Windows.Forms.Button
    Friend WithEvents PribetiaCompareDataSet As RalriTec.PribetiaCompareDataSet
    Friend WithEvents PURCHASESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PURCHASESTableAdapter As RalriTec.PribetiaCompareDataSetTableAdapters.PURCHASESTableAdapter
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grdRecurringPurchaseInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents ColNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuppCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail1DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail3DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail4DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail5DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuppCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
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
End Class
