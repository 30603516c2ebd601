<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisSplit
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.curChecksumTotal = New RalriTec.ctlCurrencyBox()
        Me.curTotal = New RalriTec.ctlCurrencyBox()
        Me.lblChecksum = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalHeading = New System.Windows.Forms.Label()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.txtAmountSplit = New System.Windows.Forms.TextBox()
        Me.txtMatterSplit = New System.Windows.Forms.TextBox()
        Me.txtNominalCodeSplit = New System.Windows.Forms.TextBox()
        Me.grdSplitAnalysis = New System.Windows.Forms.DataGridView()
        Me.NominalCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlClientControls = New System.Windows.Forms.Panel()
        Me.btnClientDelete = New System.Windows.Forms.Button()
        Me.btnClientView = New System.Windows.Forms.Button()
        Me.btnClientEdit = New System.Windows.Forms.Button()
        Me.btnClientAdd = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdNominalCodes = New System.Windows.Forms.DataGridView()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComparativeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeeEarnerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignDebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignComparativeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignMonth12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOMINALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PribetiaDataSet6 = New RalriTec.PribetiaDataSet6()
        Me.txtSelectedClient = New System.Windows.Forms.TextBox()
        Me.NOMINALTableAdapter = New RalriTec.PribetiaDataSet6TableAdapters.NOMINALTableAdapter()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdSplitAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClientControls.SuspendLayout()
        CType(Me.grdNominalCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOMINALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PribetiaDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Location = New System.Drawing.Point(12, 12)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.pnlClientControls)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.grdNominalCodes)
        Me.SplitContainer2.Size = New System.Drawing.Size(1086, 490)
        Me.SplitContainer2.SplitterDistance = 334
        Me.SplitContainer2.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.curChecksumTotal)
        Me.Panel1.Controls.Add(Me.curTotal)
        Me.Panel1.Controls.Add(Me.lblChecksum)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblTotalHeading)
        Me.Panel1.Controls.Add(Me.btnAccept)
        Me.Panel1.Controls.Add(Me.txtAmountSplit)
        Me.Panel1.Controls.Add(Me.txtMatterSplit)
        Me.Panel1.Controls.Add(Me.txtNominalCodeSplit)
        Me.Panel1.Controls.Add(Me.grdSplitAnalysis)
        Me.Panel1.Location = New System.Drawing.Point(13, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 454)
        Me.Panel1.TabIndex = 9
        '
        'curChecksumTotal
        '
        Me.curChecksumTotal.bNudgeFix = False
        Me.curChecksumTotal.Enabled = False
        Me.curChecksumTotal.IsReadOnly = False
        Me.curChecksumTotal.Location = New System.Drawing.Point(107, 423)
        Me.curChecksumTotal.Name = "curChecksumTotal"
        Me.curChecksumTotal.ShowForeignCurr = False
        Me.curChecksumTotal.Size = New System.Drawing.Size(96, 20)
        Me.curChecksumTotal.TabIndex = 89
        Me.curChecksumTotal.Value = 0.0R
        '
        'curTotal
        '
        Me.curTotal.bNudgeFix = False
        Me.curTotal.Enabled = False
        Me.curTotal.IsReadOnly = False
        Me.curTotal.Location = New System.Drawing.Point(107, 392)
        Me.curTotal.Name = "curTotal"
        Me.curTotal.ShowForeignCurr = False
        Me.curTotal.Size = New System.Drawing.Size(96, 20)
        Me.curTotal.TabIndex = 88
        Me.curTotal.Value = 0.0R
        '
        'lblChecksum
        '
        Me.lblChecksum.AutoSize = True
        Me.lblChecksum.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChecksum.Location = New System.Drawing.Point(117, 420)
        Me.lblChecksum.Name = "lblChecksum"
        Me.lblChecksum.Size = New System.Drawing.Size(16, 23)
        Me.lblChecksum.TabIndex = 14
        Me.lblChecksum.Text = " "
        Me.lblChecksum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 420)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 17)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Checksum: "
        '
        'lblTotalHeading
        '
        Me.lblTotalHeading.AutoSize = True
        Me.lblTotalHeading.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeading.Location = New System.Drawing.Point(3, 389)
        Me.lblTotalHeading.Name = "lblTotalHeading"
        Me.lblTotalHeading.Size = New System.Drawing.Size(48, 17)
        Me.lblTotalHeading.TabIndex = 11
        Me.lblTotalHeading.Text = "Total:"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(242, 420)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(66, 23)
        Me.btnAccept.TabIndex = 4
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'txtAmountSplit
        '
        Me.txtAmountSplit.Enabled = False
        Me.txtAmountSplit.Location = New System.Drawing.Point(370, 55)
        Me.txtAmountSplit.Name = "txtAmountSplit"
        Me.txtAmountSplit.Size = New System.Drawing.Size(363, 20)
        Me.txtAmountSplit.TabIndex = 3
        '
        'txtMatterSplit
        '
        Me.txtMatterSplit.Enabled = False
        Me.txtMatterSplit.Location = New System.Drawing.Point(370, 29)
        Me.txtMatterSplit.Name = "txtMatterSplit"
        Me.txtMatterSplit.Size = New System.Drawing.Size(363, 20)
        Me.txtMatterSplit.TabIndex = 2
        '
        'txtNominalCodeSplit
        '
        Me.txtNominalCodeSplit.Enabled = False
        Me.txtNominalCodeSplit.Location = New System.Drawing.Point(370, 3)
        Me.txtNominalCodeSplit.Name = "txtNominalCodeSplit"
        Me.txtNominalCodeSplit.Size = New System.Drawing.Size(363, 20)
        Me.txtNominalCodeSplit.TabIndex = 1
        '
        'grdSplitAnalysis
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdSplitAnalysis.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSplitAnalysis.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.grdSplitAnalysis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSplitAnalysis.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NominalCode, Me.Description, Me.Amount})
        Me.grdSplitAnalysis.Location = New System.Drawing.Point(3, 0)
        Me.grdSplitAnalysis.Name = "grdSplitAnalysis"
        Me.grdSplitAnalysis.Size = New System.Drawing.Size(305, 386)
        Me.grdSplitAnalysis.TabIndex = 0
        '
        'NominalCode
        '
        Me.NominalCode.DataPropertyName = "NominalCode"
        Me.NominalCode.HeaderText = "Code"
        Me.NominalCode.Name = "NominalCode"
        Me.NominalCode.ReadOnly = True
        Me.NominalCode.Width = 50
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle11
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'pnlClientControls
        '
        Me.pnlClientControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlClientControls.Controls.Add(Me.btnClientDelete)
        Me.pnlClientControls.Controls.Add(Me.btnClientView)
        Me.pnlClientControls.Controls.Add(Me.btnClientEdit)
        Me.pnlClientControls.Controls.Add(Me.btnClientAdd)
        Me.pnlClientControls.Location = New System.Drawing.Point(88, 443)
        Me.pnlClientControls.Name = "pnlClientControls"
        Me.pnlClientControls.Size = New System.Drawing.Size(368, 23)
        Me.pnlClientControls.TabIndex = 12
        Me.pnlClientControls.Visible = False
        '
        'btnClientDelete
        '
        Me.btnClientDelete.Location = New System.Drawing.Point(291, 0)
        Me.btnClientDelete.Name = "btnClientDelete"
        Me.btnClientDelete.Size = New System.Drawing.Size(66, 23)
        Me.btnClientDelete.TabIndex = 3
        Me.btnClientDelete.Text = "Delete"
        Me.btnClientDelete.UseVisualStyleBackColor = True
        '
        'btnClientView
        '
        Me.btnClientView.Location = New System.Drawing.Point(207, 0)
        Me.btnClientView.Name = "btnClientView"
        Me.btnClientView.Size = New System.Drawing.Size(66, 23)
        Me.btnClientView.TabIndex = 2
        Me.btnClientView.Text = "View"
        Me.btnClientView.UseVisualStyleBackColor = True
        '
        'btnClientEdit
        '
        Me.btnClientEdit.Location = New System.Drawing.Point(122, 0)
        Me.btnClientEdit.Name = "btnClientEdit"
        Me.btnClientEdit.Size = New System.Drawing.Size(66, 23)
        Me.btnClientEdit.TabIndex = 1
        Me.btnClientEdit.Text = "Edit"
        Me.btnClientEdit.UseVisualStyleBackColor = True
        '
        'btnClientAdd
        '
        Me.btnClientAdd.Location = New System.Drawing.Point(41, 0)
        Me.btnClientAdd.Name = "btnClientAdd"
        Me.btnClientAdd.Size = New System.Drawing.Size(66, 23)
        Me.btnClientAdd.TabIndex = 0
        Me.btnClientAdd.Text = "Add"
        Me.btnClientAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Nominal Codes"
        '
        'grdNominalCodes
        '
        Me.grdNominalCodes.AllowUserToAddRows = False
        Me.grdNominalCodes.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdNominalCodes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.grdNominalCodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdNominalCodes.AutoGenerateColumns = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdNominalCodes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdNominalCodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdNominalCodes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.ComparativeDataGridViewTextBoxColumn, Me.CurrentDataGridViewTextBoxColumn, Me.Month1DataGridViewTextBoxColumn, Me.Month2DataGridViewTextBoxColumn, Me.Month3DataGridViewTextBoxColumn, Me.Month4DataGridViewTextBoxColumn, Me.Month5DataGridViewTextBoxColumn, Me.Month6DataGridViewTextBoxColumn, Me.Month7DataGridViewTextBoxColumn, Me.Month8DataGridViewTextBoxColumn, Me.Month9DataGridViewTextBoxColumn, Me.Month10DataGridViewTextBoxColumn, Me.Month11DataGridViewTextBoxColumn, Me.Month12DataGridViewTextBoxColumn, Me.FeeEarnerDataGridViewTextBoxColumn, Me.CategoryDataGridViewTextBoxColumn, Me.ForeignDebitDataGridViewTextBoxColumn, Me.ForeignCreditDataGridViewTextBoxColumn, Me.ForeignComparativeDataGridViewTextBoxColumn, Me.ForeignCurrentDataGridViewTextBoxColumn, Me.ForeignMonth1DataGridViewTextBoxColumn, Me.ForeignMonth2DataGridViewTextBoxColumn, Me.ForeignMonth3DataGridViewTextBoxColumn, Me.ForeignMonth4DataGridViewTextBoxColumn, Me.ForeignMonth5DataGridViewTextBoxColumn, Me.ForeignMonth6DataGridViewTextBoxColumn, Me.ForeignMonth7DataGridViewTextBoxColumn, Me.ForeignMonth8DataGridViewTextBoxColumn, Me.ForeignMonth9DataGridViewTextBoxColumn, Me.ForeignMonth10DataGridViewTextBoxColumn, Me.ForeignMonth11DataGridViewTextBoxColumn, Me.ForeignMonth12DataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn})
        Me.grdNominalCodes.DataSource = Me.NOMINALBindingSource
        Me.grdNominalCodes.Location = New System.Drawing.Point(22, 23)
        Me.grdNominalCodes.Name = "grdNominalCodes"
        Me.grdNominalCodes.ReadOnly = True
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Silver
        Me.grdNominalCodes.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.grdNominalCodes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdNominalCodes.Size = New System.Drawing.Size(434, 386)
        Me.grdNominalCodes.TabIndex = 5
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "Debit"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        Me.DebitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "Credit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        Me.CreditDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ComparativeDataGridViewTextBoxColumn
        '
        Me.ComparativeDataGridViewTextBoxColumn.DataPropertyName = "Comparative"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.ComparativeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ComparativeDataGridViewTextBoxColumn.HeaderText = "Comparative"
        Me.ComparativeDataGridViewTextBoxColumn.Name = "ComparativeDataGridViewTextBoxColumn"
        Me.ComparativeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentDataGridViewTextBoxColumn
        '
        Me.CurrentDataGridViewTextBoxColumn.DataPropertyName = "Current"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.CurrentDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CurrentDataGridViewTextBoxColumn.HeaderText = "Current"
        Me.CurrentDataGridViewTextBoxColumn.Name = "CurrentDataGridViewTextBoxColumn"
        Me.CurrentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month1DataGridViewTextBoxColumn
        '
        Me.Month1DataGridViewTextBoxColumn.DataPropertyName = "Month1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.Month1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.Month1DataGridViewTextBoxColumn.HeaderText = "Month1"
        Me.Month1DataGridViewTextBoxColumn.Name = "Month1DataGridViewTextBoxColumn"
        Me.Month1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month2DataGridViewTextBoxColumn
        '
        Me.Month2DataGridViewTextBoxColumn.DataPropertyName = "Month2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        Me.Month2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.Month2DataGridViewTextBoxColumn.HeaderText = "Month2"
        Me.Month2DataGridViewTextBoxColumn.Name = "Month2DataGridViewTextBoxColumn"
        Me.Month2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month3DataGridViewTextBoxColumn
        '
        Me.Month3DataGridViewTextBoxColumn.DataPropertyName = "Month3"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        Me.Month3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.Month3DataGridViewTextBoxColumn.HeaderText = "Month3"
        Me.Month3DataGridViewTextBoxColumn.Name = "Month3DataGridViewTextBoxColumn"
        Me.Month3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month4DataGridViewTextBoxColumn
        '
        Me.Month4DataGridViewTextBoxColumn.DataPropertyName = "Month4"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        Me.Month4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.Month4DataGridViewTextBoxColumn.HeaderText = "Month4"
        Me.Month4DataGridViewTextBoxColumn.Name = "Month4DataGridViewTextBoxColumn"
        Me.Month4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month5DataGridViewTextBoxColumn
        '
        Me.Month5DataGridViewTextBoxColumn.DataPropertyName = "Month5"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        Me.Month5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.Month5DataGridViewTextBoxColumn.HeaderText = "Month5"
        Me.Month5DataGridViewTextBoxColumn.Name = "Month5DataGridViewTextBoxColumn"
        Me.Month5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month6DataGridViewTextBoxColumn
        '
        Me.Month6DataGridViewTextBoxColumn.DataPropertyName = "Month6"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        Me.Month6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.Month6DataGridViewTextBoxColumn.HeaderText = "Month6"
        Me.Month6DataGridViewTextBoxColumn.Name = "Month6DataGridViewTextBoxColumn"
        Me.Month6DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month7DataGridViewTextBoxColumn
        '
        Me.Month7DataGridViewTextBoxColumn.DataPropertyName = "Month7"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "C2"
        Me.Month7DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.Month7DataGridViewTextBoxColumn.HeaderText = "Month7"
        Me.Month7DataGridViewTextBoxColumn.Name = "Month7DataGridViewTextBoxColumn"
        Me.Month7DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month8DataGridViewTextBoxColumn
        '
        Me.Month8DataGridViewTextBoxColumn.DataPropertyName = "Month8"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "C2"
        Me.Month8DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.Month8DataGridViewTextBoxColumn.HeaderText = "Month8"
        Me.Month8DataGridViewTextBoxColumn.Name = "Month8DataGridViewTextBoxColumn"
        Me.Month8DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month9DataGridViewTextBoxColumn
        '
        Me.Month9DataGridViewTextBoxColumn.DataPropertyName = "Month9"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "C2"
        Me.Month9DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.Month9DataGridViewTextBoxColumn.HeaderText = "Month9"
        Me.Month9DataGridViewTextBoxColumn.Name = "Month9DataGridViewTextBoxColumn"
        Me.Month9DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month10DataGridViewTextBoxColumn
        '
        Me.Month10DataGridViewTextBoxColumn.DataPropertyName = "Month10"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "C2"
        Me.Month10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.Month10DataGridViewTextBoxColumn.HeaderText = "Month10"
        Me.Month10DataGridViewTextBoxColumn.Name = "Month10DataGridViewTextBoxColumn"
        Me.Month10DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month11DataGridViewTextBoxColumn
        '
        Me.Month11DataGridViewTextBoxColumn.DataPropertyName = "Month11"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "C2"
        Me.Month11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.Month11DataGridViewTextBoxColumn.HeaderText = "Month11"
        Me.Month11DataGridViewTextBoxColumn.Name = "Month11DataGridViewTextBoxColumn"
        Me.Month11DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month12DataGridViewTextBoxColumn
        '
        Me.Month12DataGridViewTextBoxColumn.DataPropertyName = "Month12"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "C2"
        Me.Month12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.Month12DataGridViewTextBoxColumn.HeaderText = "Month12"
        Me.Month12DataGridViewTextBoxColumn.Name = "Month12DataGridViewTextBoxColumn"
        Me.Month12DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FeeEarnerDataGridViewTextBoxColumn
        '
        Me.FeeEarnerDataGridViewTextBoxColumn.DataPropertyName = "FeeEarner"
        Me.FeeEarnerDataGridViewTextBoxColumn.HeaderText = "FeeEarner"
        Me.FeeEarnerDataGridViewTextBoxColumn.Name = "FeeEarnerDataGridViewTextBoxColumn"
        Me.FeeEarnerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        Me.CategoryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignDebitDataGridViewTextBoxColumn
        '
        Me.ForeignDebitDataGridViewTextBoxColumn.DataPropertyName = "ForeignDebit"
        Me.ForeignDebitDataGridViewTextBoxColumn.HeaderText = "ForeignDebit"
        Me.ForeignDebitDataGridViewTextBoxColumn.Name = "ForeignDebitDataGridViewTextBoxColumn"
        Me.ForeignDebitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCreditDataGridViewTextBoxColumn
        '
        Me.ForeignCreditDataGridViewTextBoxColumn.DataPropertyName = "ForeignCredit"
        Me.ForeignCreditDataGridViewTextBoxColumn.HeaderText = "ForeignCredit"
        Me.ForeignCreditDataGridViewTextBoxColumn.Name = "ForeignCreditDataGridViewTextBoxColumn"
        Me.ForeignCreditDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignComparativeDataGridViewTextBoxColumn
        '
        Me.ForeignComparativeDataGridViewTextBoxColumn.DataPropertyName = "ForeignComparative"
        Me.ForeignComparativeDataGridViewTextBoxColumn.HeaderText = "ForeignComparative"
        Me.ForeignComparativeDataGridViewTextBoxColumn.Name = "ForeignComparativeDataGridViewTextBoxColumn"
        Me.ForeignComparativeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCurrentDataGridViewTextBoxColumn
        '
        Me.ForeignCurrentDataGridViewTextBoxColumn.DataPropertyName = "ForeignCurrent"
        Me.ForeignCurrentDataGridViewTextBoxColumn.HeaderText = "ForeignCurrent"
        Me.ForeignCurrentDataGridViewTextBoxColumn.Name = "ForeignCurrentDataGridViewTextBoxColumn"
        Me.ForeignCurrentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth1DataGridViewTextBoxColumn
        '
        Me.ForeignMonth1DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth1"
        Me.ForeignMonth1DataGridViewTextBoxColumn.HeaderText = "ForeignMonth1"
        Me.ForeignMonth1DataGridViewTextBoxColumn.Name = "ForeignMonth1DataGridViewTextBoxColumn"
        Me.ForeignMonth1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth2DataGridViewTextBoxColumn
        '
        Me.ForeignMonth2DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth2"
        Me.ForeignMonth2DataGridViewTextBoxColumn.HeaderText = "ForeignMonth2"
        Me.ForeignMonth2DataGridViewTextBoxColumn.Name = "ForeignMonth2DataGridViewTextBoxColumn"
        Me.ForeignMonth2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth3DataGridViewTextBoxColumn
        '
        Me.ForeignMonth3DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth3"
        Me.ForeignMonth3DataGridViewTextBoxColumn.HeaderText = "ForeignMonth3"
        Me.ForeignMonth3DataGridViewTextBoxColumn.Name = "ForeignMonth3DataGridViewTextBoxColumn"
        Me.ForeignMonth3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth4DataGridViewTextBoxColumn
        '
        Me.ForeignMonth4DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth4"
        Me.ForeignMonth4DataGridViewTextBoxColumn.HeaderText = "ForeignMonth4"
        Me.ForeignMonth4DataGridViewTextBoxColumn.Name = "ForeignMonth4DataGridViewTextBoxColumn"
        Me.ForeignMonth4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth5DataGridViewTextBoxColumn
        '
        Me.ForeignMonth5DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth5"
        Me.ForeignMonth5DataGridViewTextBoxColumn.HeaderText = "ForeignMonth5"
        Me.ForeignMonth5DataGridViewTextBoxColumn.Name = "ForeignMonth5DataGridViewTextBoxColumn"
        Me.ForeignMonth5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth6DataGridViewTextBoxColumn
        '
        Me.ForeignMonth6DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth6"
        Me.ForeignMonth6DataGridViewTextBoxColumn.HeaderText = "ForeignMonth6"
        Me.ForeignMonth6DataGridViewTextBoxColumn.Name = "ForeignMonth6DataGridViewTextBoxColumn"
        Me.ForeignMonth6DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth7DataGridViewTextBoxColumn
        '
        Me.ForeignMonth7DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth7"
        Me.ForeignMonth7DataGridViewTextBoxColumn.HeaderText = "ForeignMonth7"
        Me.ForeignMonth7DataGridViewTextBoxColumn.Name = "ForeignMonth7DataGridViewTextBoxColumn"
        Me.ForeignMonth7DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth8DataGridViewTextBoxColumn
        '
        Me.ForeignMonth8DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth8"
        Me.ForeignMonth8DataGridViewTextBoxColumn.HeaderText = "ForeignMonth8"
        Me.ForeignMonth8DataGridViewTextBoxColumn.Name = "ForeignMonth8DataGridViewTextBoxColumn"
        Me.ForeignMonth8DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth9DataGridViewTextBoxColumn
        '
        Me.ForeignMonth9DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth9"
        Me.ForeignMonth9DataGridViewTextBoxColumn.HeaderText = "ForeignMonth9"
        Me.ForeignMonth9DataGridViewTextBoxColumn.Name = "ForeignMonth9DataGridViewTextBoxColumn"
        Me.ForeignMonth9DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth10DataGridViewTextBoxColumn
        '
        Me.ForeignMonth10DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth10"
        Me.ForeignMonth10DataGridViewTextBoxColumn.HeaderText = "ForeignMonth10"
        Me.ForeignMonth10DataGridViewTextBoxColumn.Name = "ForeignMonth10DataGridViewTextBoxColumn"
        Me.ForeignMonth10DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth11DataGridViewTextBoxColumn
        '
        Me.ForeignMonth11DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth11"
        Me.ForeignMonth11DataGridViewTextBoxColumn.HeaderText = "ForeignMonth11"
        Me.ForeignMonth11DataGridViewTextBoxColumn.Name = "ForeignMonth11DataGridViewTextBoxColumn"
        Me.ForeignMonth11DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignMonth12DataGridViewTextBoxColumn
        '
        Me.ForeignMonth12DataGridViewTextBoxColumn.DataPropertyName = "ForeignMonth12"
        Me.ForeignMonth12DataGridViewTextBoxColumn.HeaderText = "ForeignMonth12"
        Me.ForeignMonth12DataGridViewTextBoxColumn.Name = "ForeignMonth12DataGridViewTextBoxColumn"
        Me.ForeignMonth12DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCurrDataGridViewTextBoxColumn
        '
        Me.ForeignCurrDataGridViewTextBoxColumn.DataPropertyName = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.HeaderText = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.Name = "ForeignCurrDataGridViewTextBoxColumn"
        Me.ForeignCurrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NOMINALBindingSource
        '
        Me.NOMINALBindingSource.DataMember = "NOMINAL"
        Me.NOMINALBindingSource.DataSource = Me.PribetiaDataSet6
        '
        'PribetiaDataSet6
        '
        Me.PribetiaDataSet6.DataSetName = "PribetiaDataSet6"
        Me.PribetiaDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtSelectedClient
        '
        Me.txtSelectedClient.Enabled = False
        Me.txtSelectedClient.Location = New System.Drawing.Point(-32, 212)
        Me.txtSelectedClient.Name = "txtSelectedClient"
        Me.txtSelectedClient.Size = New System.Drawing.Size(105, 20)
        Me.txtSelectedClient.TabIndex = 12
        Me.txtSelectedClient.TabStop = False
        Me.txtSelectedClient.Visible = False
        '
        'NOMINALTableAdapter
        '
        Me.NOMINALTableAdapter.ClearBeforeFill = True
        '
        'frmAnalysisSplit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 526)
        Me.Controls.Add(Me.txtSelectedClient)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Name = "frmAnalysisSplit"
        Me.Text = "Analysis Split"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdSplitAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClientControls.ResumeLayout(False)
        CType(Me.grdNominalCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOMINALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PribetiaDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblTotalHeading As System.Windows.Forms.Label
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents txtAmountSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtMatterSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtNominalCodeSplit As System.Windows.Forms.TextBox
    Friend WithEvents grdSplitAnalysis As System.Windows.Forms.DataGridView
    Friend WithEvents txtSelectedClient As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grdNominalCodes As System.Windows.Forms.DataGridView
    Friend WithEvents pnlClientControls As System.Windows.Forms.Panel
    Friend WithEvents btnClientDelete As System.Windows.Forms.Button
    Friend WithEvents btnClientView As System.Windows.Forms.Button
    Friend WithEvents btnClientEdit As System.Windows.Forms.Button
    Friend WithEvents btnClientAdd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PribetiaDataSet6 As RalriTec.PribetiaDataSet6
    Friend WithEvents NOMINALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NOMINALTableAdapter As RalriTec.PribetiaDataSet6TableAdapters.NOMINALTableAdapter
    Friend WithEvents lblChecksum As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents curChecksumTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents curTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComparativeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeeEarnerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignDebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignComparativeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignMonth12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NominalCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
