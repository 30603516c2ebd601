<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringJournal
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tabPending = New System.Windows.Forms.TabPage()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnScan = New System.Windows.Forms.Button()
        Me.grdRecurringPurchPaysPending = New System.Windows.Forms.DataGridView()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RECURRINGJOURNALDUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringJournalDue = New RalriTec.dsRecurringJournalDue()
        Me.tabApplied = New System.Windows.Forms.TabPage()
        Me.grdRecurringPurchPaysBilled = New System.Windows.Forms.DataGridView()
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JOURNALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringJournalApplied = New RalriTec.dsRecurringJournalApplied()
        Me.tabTemplates = New System.Windows.Forms.TabPage()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.grdRecurringPurchasePayment = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Interval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iterations = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RECURRINGJOURNALHEADERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecurringJournal = New RalriTec.dsRecurringJournal()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.JOURNALTableAdapter = New RalriTec.dsRecurringJournalAppliedTableAdapters.JOURNALTableAdapter()
        Me.RECURRINGJOURNALHEADERTableAdapter = New RalriTec.dsRecurringJournalTableAdapters.RECURRINGJOURNALHEADERTableAdapter()
        Me.RECURRINGJOURNALDUETableAdapter = New RalriTec.dsRecurringJournalDueTableAdapters.RECURRINGJOURNALDUETableAdapter()
        Me.tabPending.SuspendLayout()
        CType(Me.grdRecurringPurchPaysPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGJOURNALDUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringJournalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabApplied.SuspendLayout()
        CType(Me.grdRecurringPurchPaysBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JOURNALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringJournalApplied, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTemplates.SuspendLayout()
        CType(Me.grdRecurringPurchasePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECURRINGJOURNALHEADERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecurringJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPending
        '
        Me.tabPending.Controls.Add(Me.btnApply)
        Me.tabPending.Controls.Add(Me.btnScan)
        Me.tabPending.Controls.Add(Me.grdRecurringPurchPaysPending)
        Me.tabPending.Location = New System.Drawing.Point(4, 27)
        Me.tabPending.Name = "tabPending"
        Me.tabPending.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPending.Size = New System.Drawing.Size(999, 365)
        Me.tabPending.TabIndex = 1
        Me.tabPending.Text = "Journals Pending"
        Me.tabPending.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(853, 326)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(128, 23)
        Me.btnApply.TabIndex = 44
        Me.btnApply.Text = "Apply journals"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnScan
        '
        Me.btnScan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScan.Location = New System.Drawing.Point(756, 326)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(75, 23)
        Me.btnScan.TabIndex = 42
        Me.btnScan.Text = "Scan"
        Me.btnScan.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchPaysPending
        '
        Me.grdRecurringPurchPaysPending.AllowUserToAddRows = False
        Me.grdRecurringPurchPaysPending.AllowUserToDeleteRows = False
        Me.grdRecurringPurchPaysPending.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchPaysPending.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.grdRecurringPurchPaysPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchPaysPending.AutoGenerateColumns = False
        Me.grdRecurringPurchPaysPending.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchPaysPending.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.grdRecurringPurchPaysPending.DataSource = Me.RECURRINGJOURNALDUEBindingSource
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchPaysPending.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdRecurringPurchPaysPending.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchPaysPending.MultiSelect = False
        Me.grdRecurringPurchPaysPending.Name = "grdRecurringPurchPaysPending"
        Me.grdRecurringPurchPaysPending.ReadOnly = True
        Me.grdRecurringPurchPaysPending.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchPaysPending.Size = New System.Drawing.Size(963, 289)
        Me.grdRecurringPurchPaysPending.TabIndex = 31
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 430
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'RECURRINGJOURNALDUEBindingSource
        '
        Me.RECURRINGJOURNALDUEBindingSource.DataMember = "RECURRINGJOURNALDUE"
        Me.RECURRINGJOURNALDUEBindingSource.DataSource = Me.DsRecurringJournalDue
        '
        'DsRecurringJournalDue
        '
        Me.DsRecurringJournalDue.DataSetName = "dsRecurringJournalDue"
        Me.DsRecurringJournalDue.EnforceConstraints = False
        Me.DsRecurringJournalDue.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabApplied
        '
        Me.tabApplied.Controls.Add(Me.grdRecurringPurchPaysBilled)
        Me.tabApplied.Location = New System.Drawing.Point(4, 27)
        Me.tabApplied.Name = "tabApplied"
        Me.tabApplied.Size = New System.Drawing.Size(999, 365)
        Me.tabApplied.TabIndex = 2
        Me.tabApplied.Text = "Journals Applied"
        Me.tabApplied.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchPaysBilled
        '
        Me.grdRecurringPurchPaysBilled.AllowUserToAddRows = False
        Me.grdRecurringPurchPaysBilled.AllowUserToDeleteRows = False
        Me.grdRecurringPurchPaysBilled.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchPaysBilled.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grdRecurringPurchPaysBilled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchPaysBilled.AutoGenerateColumns = False
        Me.grdRecurringPurchPaysBilled.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchPaysBilled.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn18, Me.Amount})
        Me.grdRecurringPurchPaysBilled.DataSource = Me.JOURNALBindingSource
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchPaysBilled.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdRecurringPurchPaysBilled.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchPaysBilled.MultiSelect = False
        Me.grdRecurringPurchPaysBilled.Name = "grdRecurringPurchPaysBilled"
        Me.grdRecurringPurchPaysBilled.ReadOnly = True
        Me.grdRecurringPurchPaysBilled.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchPaysBilled.Size = New System.Drawing.Size(963, 327)
        Me.grdRecurringPurchPaysBilled.TabIndex = 32
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        Me.DateDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 450
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle9
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 150
        '
        'JOURNALBindingSource
        '
        Me.JOURNALBindingSource.DataMember = "JOURNAL"
        Me.JOURNALBindingSource.DataSource = Me.DsRecurringJournalApplied
        '
        'DsRecurringJournalApplied
        '
        Me.DsRecurringJournalApplied.DataSetName = "dsRecurringJournalApplied"
        Me.DsRecurringJournalApplied.EnforceConstraints = False
        Me.DsRecurringJournalApplied.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabTemplates
        '
        Me.tabTemplates.Controls.Add(Me.btnCancel)
        Me.tabTemplates.Controls.Add(Me.btnAdd)
        Me.tabTemplates.Controls.Add(Me.grdRecurringPurchasePayment)
        Me.tabTemplates.Location = New System.Drawing.Point(4, 27)
        Me.tabTemplates.Name = "tabTemplates"
        Me.tabTemplates.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTemplates.Size = New System.Drawing.Size(999, 365)
        Me.tabTemplates.TabIndex = 0
        Me.tabTemplates.Text = "Templates"
        Me.tabTemplates.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(903, 326)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 46
        Me.btnCancel.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(812, 326)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 45
        Me.btnAdd.Tag = "_PURCHASEINVOICE:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'grdRecurringPurchasePayment
        '
        Me.grdRecurringPurchasePayment.AllowUserToAddRows = False
        Me.grdRecurringPurchasePayment.AllowUserToDeleteRows = False
        Me.grdRecurringPurchasePayment.AllowUserToResizeRows = False
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        Me.grdRecurringPurchasePayment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grdRecurringPurchasePayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecurringPurchasePayment.AutoGenerateColumns = False
        Me.grdRecurringPurchasePayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecurringPurchasePayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Description, Me.AmountDataGridViewTextBoxColumn, Me.DateStart, Me.Interval, Me.Iterations, Me.Status})
        Me.grdRecurringPurchasePayment.DataSource = Me.RECURRINGJOURNALHEADERBindingSource
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRecurringPurchasePayment.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdRecurringPurchasePayment.Location = New System.Drawing.Point(18, 19)
        Me.grdRecurringPurchasePayment.MultiSelect = False
        Me.grdRecurringPurchasePayment.Name = "grdRecurringPurchasePayment"
        Me.grdRecurringPurchasePayment.ReadOnly = True
        Me.grdRecurringPurchasePayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecurringPurchasePayment.Size = New System.Drawing.Size(963, 290)
        Me.grdRecurringPurchasePayment.TabIndex = 30
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.ToolTipText = "description of what the journal entry is for"
        Me.Description.Width = 330
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateStart
        '
        Me.DateStart.DataPropertyName = "DateStart"
        Me.DateStart.HeaderText = "Start Date"
        Me.DateStart.Name = "DateStart"
        Me.DateStart.ReadOnly = True
        Me.DateStart.ToolTipText = "date charging starts"
        '
        'Interval
        '
        Me.Interval.DataPropertyName = "Interval"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Interval.DefaultCellStyle = DataGridViewCellStyle12
        Me.Interval.HeaderText = "Interval"
        Me.Interval.Name = "Interval"
        Me.Interval.ReadOnly = True
        Me.Interval.ToolTipText = "no. of days between charges"
        Me.Interval.Width = 70
        '
        'Iterations
        '
        Me.Iterations.DataPropertyName = "Iterations"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Iterations.DefaultCellStyle = DataGridViewCellStyle6
        Me.Iterations.HeaderText = "Iterations"
        Me.Iterations.Name = "Iterations"
        Me.Iterations.ReadOnly = True
        Me.Iterations.ToolTipText = "how many charges to raise"
        Me.Iterations.Width = 70
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Current Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 150
        '
        'RECURRINGJOURNALHEADERBindingSource
        '
        Me.RECURRINGJOURNALHEADERBindingSource.DataMember = "RECURRINGJOURNALHEADER"
        Me.RECURRINGJOURNALHEADERBindingSource.DataSource = Me.DsRecurringJournal
        '
        'DsRecurringJournal
        '
        Me.DsRecurringJournal.DataSetName = "dsRecurringJournal"
        Me.DsRecurringJournal.EnforceConstraints = False
        Me.DsRecurringJournal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Controls.Add(Me.tabTemplates)
        Me.TabControl1.Controls.Add(Me.tabApplied)
        Me.TabControl1.Controls.Add(Me.tabPending)
        Me.TabControl1.Location = New System.Drawing.Point(21, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1007, 396)
        Me.TabControl1.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(953, 433)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 45
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'JOURNALTableAdapter
        '
        Me.JOURNALTableAdapter.ClearBeforeFill = True
        '
        'RECURRINGJOURNALHEADERTableAdapter
        '
        Me.RECURRINGJOURNALHEADERTableAdapter.ClearBeforeFill = True
        '
        'RECURRINGJOURNALDUETableAdapter
        '
        Me.RECURRINGJOURNALDUETableAdapter.ClearBeforeFill = True
        '
        'frmRecurringJournal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1053, 468)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmRecurringJournal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recurring Journals"
        Me.tabPending.ResumeLayout(False)
        CType(Me.grdRecurringPurchPaysPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGJOURNALDUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringJournalDue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabApplied.ResumeLayout(False)
        CType(Me.grdRecurringPurchPaysBilled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JOURNALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringJournalApplied, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTemplates.ResumeLayout(False)
        CType(Me.grdRecurringPurchasePayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECURRINGJOURNALHEADERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecurringJournal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsRecurringJournal As RalriTec.dsRecurringJournal
    Friend WithEvents RECURRINGJOURNALHEADERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGJOURNALHEADERTableAdapter As RalriTec.dsRecurringJournalTableAdapters.RECURRINGJOURNALHEADERTableAdapter
    Friend WithEvents DsRecurringJournalDue As RalriTec.dsRecurringJournalDue
    Friend WithEvents RECURRINGJOURNALDUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECURRINGJOURNALDUETableAdapter As RalriTec.dsRecurringJournalDueTableAdapters.RECURRINGJOURNALDUETableAdapter
    Friend WithEvents tabPending As System.Windows.Forms.TabPage
    Friend WithEvents btnScan As System.Windows.Forms.Button
    Friend WithEvents grdRecurringPurchPaysPending As System.Windows.Forms.DataGridView
    Friend WithEvents tabApplied As System.Windows.Forms.TabPage
    Friend WithEvents grdRecurringPurchPaysBilled As System.Windows.Forms.DataGridView
    Friend WithEvents tabTemplates As System.Windows.Forms.TabPage
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents grdRecurringPurchasePayment As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DsRecurringJournalApplied As RalriTec.dsRecurringJournalApplied
    Friend WithEvents JOURNALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JOURNALTableAdapter As RalriTec.dsRecurringJournalAppliedTableAdapters.JOURNALTableAdapter
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Interval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iterations As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
