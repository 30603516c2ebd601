<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringChequePayment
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
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabTemplates = New System.Windows.Forms.TabPage()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.grdRecurringChequePayment = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntervalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IterationsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LodgementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TprCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TprFlagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TickDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RECURRINGCASHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringChequePayment = New RalriTec.dsRecurringChequePayment()
        Me.tabApplied = New System.Windows.Forms.TabPage()
        Me.grdRecurringChequePaymentApplied = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CASHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRECURRINGCASHAPPLIED = New RalriTec.dsRECURRINGCASHAPPLIED()
        Me.tabPending = New System.Windows.Forms.TabPage()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.grdRecurringChequePaymentPending = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TickedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LodgementDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CancelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TprCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TprFlagDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TickDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecurringIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RECURRINGCASHDUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRECURRINGCASHDUE = New RalriTec.dsRECURRINGCASHDUE()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.RECURRINGCASHTableAdapter = New RalriTec.dsRecurringChequePaymentTableAdapters.RECURRINGCASHTableAdapter()
        Me.RECURRINGCASHDUETableAdapter = New RalriTec.dsRECURRINGCASHDUETableAdapters.RECURRINGCASHDUETableAdapter()
        Me.CASHTableAdapter = New RalriTec.dsRECURRINGCASHAPPLIEDTableAdapters.CASHTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.tabTemplates.SuspendLayout()
        CType(Me.grdRecurringChequePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGCASHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringChequePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabApplied.SuspendLayout()
        CType(Me.grdRecurringChequePaymentApplied, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CASHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRECURRINGCASHAPPLIED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPending.SuspendLayout()
        CType(Me.grdRecurringChequePaymentPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGCASHDUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRECURRINGCASHDUE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Controls.Add(Me.tabTemplates)
        Me.TabControl1.Controls.Add(Me.tabApplied)
        Me.TabControl1.Controls.Add(Me.tabPending)
        Me.TabControl1.Location = New System.Drawing.Point(18, 19)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(872, 338)
        Me.TabControl1.TabIndex = 0
        '
        'tabTemplates
        '
        Me.tabTemplates.Controls.Add(Me.btnCancel)
        Me.tabTemplates.Controls.Add(Me.btnAdd)
        Me.tabTemplates.Controls.Add(Me.grdRecurringChequePayment)
        Me.tabTemplates.Location = New System.Drawing.Point(4, 27)
        Me.tabTemplates.Name = "tabTemplates"
        Me.tabTemplates.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemplates.Size = New System.Drawing.Size(864, 307)
        Me.tabTemplates.TabIndex = 0
        Me.tabTemplates.Text = "Templates"
        Me.tabTemplates.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(766, 268)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 48
        Me.btnCancel.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(674, 268)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 42
        Me.btnAdd.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'grdRecurringChequePayment
        '
        Me.grdRecurringChequePayment.AllowUserToAddRows = False
        Me.grdRecurringChequePayment.AllowUserToDeleteRows = False
        Me.grdRecurringChequePayment.AllowUserToResizeRows = False
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringChequePayment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle41
        Me.grdRecurringChequePayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringChequePayment.AutoGenerateColumns = False
        Me.grdRecurringChequePayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringChequePayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DescriptionDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.DateStartDataGridViewTextBoxColumn, Me.IntervalDataGridViewTextBoxColumn, Me.IterationsDataGridViewTextBoxColumn, Me.Status, Me.RefNoDataGridViewTextBoxColumn, Me.PayeeDataGridViewTextBoxColumn, Me.DetailDataGridViewTextBoxColumn, Me.LodgementDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn, Me.NomCodeDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.MatterNoDataGridViewTextBoxColumn, Me.TprCodeDataGridViewTextBoxColumn, Me.TprFlagDataGridViewTextBoxColumn, Me.TickDateDataGridViewTextBoxColumn})
        Me.grdRecurringChequePayment.DataSource = Me.RECURRINGCASHBindingSource
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringChequePayment.DefaultCellStyle = DataGridViewCellStyle42
        Me.grdRecurringChequePayment.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringChequePayment.MultiSelect = False
        Me.grdRecurringChequePayment.Name = "grdRecurringChequePayment"
        Me.grdRecurringChequePayment.ReadOnly = True
        Me.grdRecurringChequePayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringChequePayment.Size = New System.Drawing.Size(826, 233)
        Me.grdRecurringChequePayment.TabIndex = 31
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 60
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 260
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "C2"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle43
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateStartDataGridViewTextBoxColumn
        '
        Me.DateStartDataGridViewTextBoxColumn.DataPropertyName = "DateStart"
        Me.DateStartDataGridViewTextBoxColumn.HeaderText = "Start Date"
        Me.DateStartDataGridViewTextBoxColumn.Name = "DateStartDataGridViewTextBoxColumn"
        Me.DateStartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IntervalDataGridViewTextBoxColumn
        '
        Me.IntervalDataGridViewTextBoxColumn.DataPropertyName = "Interval"
        Me.IntervalDataGridViewTextBoxColumn.HeaderText = "Interval"
        Me.IntervalDataGridViewTextBoxColumn.Name = "IntervalDataGridViewTextBoxColumn"
        Me.IntervalDataGridViewTextBoxColumn.ReadOnly = True
        Me.IntervalDataGridViewTextBoxColumn.Width = 80
        '
        'IterationsDataGridViewTextBoxColumn
        '
        Me.IterationsDataGridViewTextBoxColumn.DataPropertyName = "Iterations"
        Me.IterationsDataGridViewTextBoxColumn.HeaderText = "Iterations"
        Me.IterationsDataGridViewTextBoxColumn.Name = "IterationsDataGridViewTextBoxColumn"
        Me.IterationsDataGridViewTextBoxColumn.ReadOnly = True
        Me.IterationsDataGridViewTextBoxColumn.Width = 80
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
        'LodgementDataGridViewTextBoxColumn
        '
        Me.LodgementDataGridViewTextBoxColumn.DataPropertyName = "Lodgement"
        Me.LodgementDataGridViewTextBoxColumn.HeaderText = "Lodgement"
        Me.LodgementDataGridViewTextBoxColumn.Name = "LodgementDataGridViewTextBoxColumn"
        Me.LodgementDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn
        '
        Me.LogCodeDataGridViewTextBoxColumn.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.Name = "LogCodeDataGridViewTextBoxColumn"
        Me.LogCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn
        '
        Me.NomCodeDataGridViewTextBoxColumn.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.Name = "NomCodeDataGridViewTextBoxColumn"
        Me.NomCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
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
        'TickDateDataGridViewTextBoxColumn
        '
        Me.TickDateDataGridViewTextBoxColumn.DataPropertyName = "TickDate"
        Me.TickDateDataGridViewTextBoxColumn.HeaderText = "TickDate"
        Me.TickDateDataGridViewTextBoxColumn.Name = "TickDateDataGridViewTextBoxColumn"
        Me.TickDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RECURRINGCASHBindingSource
        '
        Me.RECURRINGCASHBindingSource.DataMember = "RECURRINGCASH"
        Me.RECURRINGCASHBindingSource.DataSource = Me.DsRecurringChequePayment
        '
        'DsRecurringChequePayment
        '
        Me.DsRecurringChequePayment.DataSetName = "dsRecurringChequePayment"
        Me.DsRecurringChequePayment.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabApplied
        '
        Me.tabApplied.Controls.Add(Me.grdRecurringChequePaymentApplied)
        Me.tabApplied.Location = New System.Drawing.Point(4, 27)
        Me.tabApplied.Name = "tabApplied"
        Me.tabApplied.Padding = New System.Windows.Forms.Padding(3)
        Me.tabApplied.Size = New System.Drawing.Size(864, 307)
        Me.tabApplied.TabIndex = 1
        Me.tabApplied.Text = "Payments Applied"
        Me.tabApplied.UseVisualStyleBackColor = True
        '
        'grdRecurringChequePaymentApplied
        '
        Me.grdRecurringChequePaymentApplied.AllowUserToAddRows = False
        Me.grdRecurringChequePaymentApplied.AllowUserToDeleteRows = False
        Me.grdRecurringChequePaymentApplied.AllowUserToResizeRows = False
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringChequePaymentApplied.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle44
        Me.grdRecurringChequePaymentApplied.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringChequePaymentApplied.AutoGenerateColumns = False
        Me.grdRecurringChequePaymentApplied.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringChequePaymentApplied.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.NumberDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn2, Me.RefNoDataGridViewTextBoxColumn2, Me.PayeeDataGridViewTextBoxColumn2, Me.DetailDataGridViewTextBoxColumn2, Me.LogCodeDataGridViewTextBoxColumn2, Me.NomCodeDataGridViewTextBoxColumn2})
        Me.grdRecurringChequePaymentApplied.DataSource = Me.CASHBindingSource
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringChequePaymentApplied.DefaultCellStyle = DataGridViewCellStyle45
        Me.grdRecurringChequePaymentApplied.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringChequePaymentApplied.MultiSelect = False
        Me.grdRecurringChequePaymentApplied.Name = "grdRecurringChequePaymentApplied"
        Me.grdRecurringChequePaymentApplied.ReadOnly = True
        Me.grdRecurringChequePaymentApplied.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringChequePaymentApplied.Size = New System.Drawing.Size(826, 269)
        Me.grdRecurringChequePaymentApplied.TabIndex = 32
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'NumberDataGridViewTextBoxColumn1
        '
        Me.NumberDataGridViewTextBoxColumn1.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn1.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn1.Name = "NumberDataGridViewTextBoxColumn1"
        Me.NumberDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        Me.DateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn2
        '
        Me.AmountDataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "C2"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle46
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
        'PayeeDataGridViewTextBoxColumn2
        '
        Me.PayeeDataGridViewTextBoxColumn2.DataPropertyName = "Payee"
        Me.PayeeDataGridViewTextBoxColumn2.HeaderText = "Payee"
        Me.PayeeDataGridViewTextBoxColumn2.Name = "PayeeDataGridViewTextBoxColumn2"
        Me.PayeeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DetailDataGridViewTextBoxColumn2
        '
        Me.DetailDataGridViewTextBoxColumn2.DataPropertyName = "Detail"
        Me.DetailDataGridViewTextBoxColumn2.HeaderText = "Detail"
        Me.DetailDataGridViewTextBoxColumn2.Name = "DetailDataGridViewTextBoxColumn2"
        Me.DetailDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn2
        '
        Me.LogCodeDataGridViewTextBoxColumn2.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn2.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn2.Name = "LogCodeDataGridViewTextBoxColumn2"
        Me.LogCodeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn2
        '
        Me.NomCodeDataGridViewTextBoxColumn2.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn2.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn2.Name = "NomCodeDataGridViewTextBoxColumn2"
        Me.NomCodeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CASHBindingSource
        '
        Me.CASHBindingSource.DataMember = "CASH"
        Me.CASHBindingSource.DataSource = Me.DsRECURRINGCASHAPPLIED
        '
        'DsRECURRINGCASHAPPLIED
        '
        Me.DsRECURRINGCASHAPPLIED.DataSetName = "dsRECURRINGCASHAPPLIED"
        Me.DsRECURRINGCASHAPPLIED.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabPending
        '
        Me.tabPending.Controls.Add(Me.btnApply)
        Me.tabPending.Controls.Add(Me.grdRecurringChequePaymentPending)
        Me.tabPending.Location = New System.Drawing.Point(4, 27)
        Me.tabPending.Name = "tabPending"
        Me.tabPending.Size = New System.Drawing.Size(864, 307)
        Me.tabPending.TabIndex = 2
        Me.tabPending.Text = "Payments Pending"
        Me.tabPending.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(714, 268)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(128, 23)
        Me.btnApply.TabIndex = 46
        Me.btnApply.Text = "Apply payments"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'grdRecurringChequePaymentPending
        '
        Me.grdRecurringChequePaymentPending.AllowUserToAddRows = False
        Me.grdRecurringChequePaymentPending.AllowUserToDeleteRows = False
        Me.grdRecurringChequePaymentPending.AllowUserToResizeRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringChequePaymentPending.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Me.grdRecurringChequePaymentPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringChequePaymentPending.AutoGenerateColumns = False
        Me.grdRecurringChequePaymentPending.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringChequePaymentPending.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.NumberDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn1, Me.RefNoDataGridViewTextBoxColumn1, Me.PayeeDataGridViewTextBoxColumn1, Me.DetailDataGridViewTextBoxColumn1, Me.TickedDataGridViewCheckBoxColumn, Me.LodgementDataGridViewTextBoxColumn1, Me.LogCodeDataGridViewTextBoxColumn1, Me.NomCodeDataGridViewTextBoxColumn1, Me.TypeDataGridViewTextBoxColumn1, Me.CancelDataGridViewTextBoxColumn, Me.MatterNoDataGridViewTextBoxColumn1, Me.TprCodeDataGridViewTextBoxColumn1, Me.TprFlagDataGridViewTextBoxColumn1, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn, Me.TransIDDataGridViewTextBoxColumn, Me.TickDateDataGridViewTextBoxColumn1, Me.RecurringIDDataGridViewTextBoxColumn})
        Me.grdRecurringChequePaymentPending.DataSource = Me.RECURRINGCASHDUEBindingSource
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringChequePaymentPending.DefaultCellStyle = DataGridViewCellStyle48
        Me.grdRecurringChequePaymentPending.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringChequePaymentPending.MultiSelect = False
        Me.grdRecurringChequePaymentPending.Name = "grdRecurringChequePaymentPending"
        Me.grdRecurringChequePaymentPending.ReadOnly = True
        Me.grdRecurringChequePaymentPending.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringChequePaymentPending.Size = New System.Drawing.Size(826, 233)
        Me.grdRecurringChequePaymentPending.TabIndex = 32
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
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
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "Amount"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "C2"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle49
        Me.AmountDataGridViewTextBoxColumn1.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn1.Name = "AmountDataGridViewTextBoxColumn1"
        Me.AmountDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn1
        '
        Me.RefNoDataGridViewTextBoxColumn1.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn1.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn1.Name = "RefNoDataGridViewTextBoxColumn1"
        Me.RefNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PayeeDataGridViewTextBoxColumn1
        '
        Me.PayeeDataGridViewTextBoxColumn1.DataPropertyName = "Payee"
        Me.PayeeDataGridViewTextBoxColumn1.HeaderText = "Payee"
        Me.PayeeDataGridViewTextBoxColumn1.Name = "PayeeDataGridViewTextBoxColumn1"
        Me.PayeeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DetailDataGridViewTextBoxColumn1
        '
        Me.DetailDataGridViewTextBoxColumn1.DataPropertyName = "Detail"
        Me.DetailDataGridViewTextBoxColumn1.HeaderText = "Detail"
        Me.DetailDataGridViewTextBoxColumn1.Name = "DetailDataGridViewTextBoxColumn1"
        Me.DetailDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TickedDataGridViewCheckBoxColumn
        '
        Me.TickedDataGridViewCheckBoxColumn.DataPropertyName = "Ticked"
        Me.TickedDataGridViewCheckBoxColumn.HeaderText = "Ticked"
        Me.TickedDataGridViewCheckBoxColumn.Name = "TickedDataGridViewCheckBoxColumn"
        Me.TickedDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'LodgementDataGridViewTextBoxColumn1
        '
        Me.LodgementDataGridViewTextBoxColumn1.DataPropertyName = "Lodgement"
        Me.LodgementDataGridViewTextBoxColumn1.HeaderText = "Lodgement"
        Me.LodgementDataGridViewTextBoxColumn1.Name = "LodgementDataGridViewTextBoxColumn1"
        Me.LodgementDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LogCodeDataGridViewTextBoxColumn1
        '
        Me.LogCodeDataGridViewTextBoxColumn1.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn1.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn1.Name = "LogCodeDataGridViewTextBoxColumn1"
        Me.LogCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NomCodeDataGridViewTextBoxColumn1
        '
        Me.NomCodeDataGridViewTextBoxColumn1.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn1.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn1.Name = "NomCodeDataGridViewTextBoxColumn1"
        Me.NomCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn1
        '
        Me.TypeDataGridViewTextBoxColumn1.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn1.Name = "TypeDataGridViewTextBoxColumn1"
        Me.TypeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CancelDataGridViewTextBoxColumn
        '
        Me.CancelDataGridViewTextBoxColumn.DataPropertyName = "Cancel"
        Me.CancelDataGridViewTextBoxColumn.HeaderText = "Cancel"
        Me.CancelDataGridViewTextBoxColumn.Name = "CancelDataGridViewTextBoxColumn"
        Me.CancelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatterNoDataGridViewTextBoxColumn1
        '
        Me.MatterNoDataGridViewTextBoxColumn1.DataPropertyName = "MatterNo"
        Me.MatterNoDataGridViewTextBoxColumn1.HeaderText = "MatterNo"
        Me.MatterNoDataGridViewTextBoxColumn1.Name = "MatterNoDataGridViewTextBoxColumn1"
        Me.MatterNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TprCodeDataGridViewTextBoxColumn1
        '
        Me.TprCodeDataGridViewTextBoxColumn1.DataPropertyName = "TprCode"
        Me.TprCodeDataGridViewTextBoxColumn1.HeaderText = "TprCode"
        Me.TprCodeDataGridViewTextBoxColumn1.Name = "TprCodeDataGridViewTextBoxColumn1"
        Me.TprCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TprFlagDataGridViewTextBoxColumn1
        '
        Me.TprFlagDataGridViewTextBoxColumn1.DataPropertyName = "TprFlag"
        Me.TprFlagDataGridViewTextBoxColumn1.HeaderText = "TprFlag"
        Me.TprFlagDataGridViewTextBoxColumn1.Name = "TprFlagDataGridViewTextBoxColumn1"
        Me.TprFlagDataGridViewTextBoxColumn1.ReadOnly = True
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
        'TickDateDataGridViewTextBoxColumn1
        '
        Me.TickDateDataGridViewTextBoxColumn1.DataPropertyName = "TickDate"
        Me.TickDateDataGridViewTextBoxColumn1.HeaderText = "TickDate"
        Me.TickDateDataGridViewTextBoxColumn1.Name = "TickDateDataGridViewTextBoxColumn1"
        Me.TickDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'RecurringIDDataGridViewTextBoxColumn
        '
        Me.RecurringIDDataGridViewTextBoxColumn.DataPropertyName = "RecurringID"
        Me.RecurringIDDataGridViewTextBoxColumn.HeaderText = "RecurringID"
        Me.RecurringIDDataGridViewTextBoxColumn.Name = "RecurringIDDataGridViewTextBoxColumn"
        Me.RecurringIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RECURRINGCASHDUEBindingSource
        '
        Me.RECURRINGCASHDUEBindingSource.DataMember = "RECURRINGCASHDUE"
        Me.RECURRINGCASHDUEBindingSource.DataSource = Me.DsRECURRINGCASHDUE
        '
        'DsRECURRINGCASHDUE
        '
        Me.DsRECURRINGCASHDUE.DataSetName = "dsRECURRINGCASHDUE"
        Me.DsRECURRINGCASHDUE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(811, 370)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 46
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'RECURRINGCASHTableAdapter
        '
        Me.RECURRINGCASHTableAdapter.ClearBeforeFill = True
        '
        'RECURRINGCASHDUETableAdapter
        '
        Me.RECURRINGCASHDUETableAdapter.ClearBeforeFill = True
        '
        'CASHTableAdapter
        '
        Me.CASHTableAdapter.ClearBeforeFill = True
        '
        'frmRecurringChequePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(907, 405)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmRecurringChequePayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recurring Cheque Payments"
        Me.TabControl1.ResumeLayout(False)
        Me.tabTemplates.ResumeLayout(False)
        CType(Me.grdRecurringChequePayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGCASHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringChequePayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabApplied.ResumeLayout(False)
        CType(Me.grdRecurringChequePaymentApplied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CASHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRECURRINGCASHAPPLIED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPending.ResumeLayout(False)
        CType(Me.grdRecurringChequePaymentPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGCASHDUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRECURRINGCASHDUE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabTemplates As System.Windows.Forms.TabPage
    Friend WithEvents tabApplied As System.Windows.Forms.TabPage
    Friend WithEvents tabPending As System.Windows.Forms.TabPage
    Friend WithEvents grdRecurringChequePayment As System.Windows.Forms.DataGridView
    Friend WithEvents grdRecurringChequePaymentApplied As System.Windows.Forms.DataGridView
    Friend WithEvents grdRecurringChequePaymentPending As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsRecurringChequePayment As RalriTec.dsRecurringChequePayment
    Friend WithEvents RECURRINGCASHBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGCASHTableAdapter As RalriTec.dsRecurringChequePaymentTableAdapters.RECURRINGCASHTableAdapter
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents DsRECURRINGCASHDUE As RalriTec.dsRECURRINGCASHDUE
    Friend WithEvents RECURRINGCASHDUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGCASHDUETableAdapter As RalriTec.dsRECURRINGCASHDUETableAdapters.RECURRINGCASHDUETableAdapter
    Friend WithEvents DsRECURRINGCASHAPPLIED As RalriTec.dsRECURRINGCASHAPPLIED
    Friend WithEvents CASHBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CASHTableAdapter As RalriTec.dsRECURRINGCASHAPPLIEDTableAdapters.CASHTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TickedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LodgementDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CancelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TprCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TprFlagDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TickDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecurringIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntervalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IterationsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LodgementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TprCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TprFlagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TickDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
