<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientMatter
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.curUnAllocated = New RalriTec.ctlCurrencyBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.curTotalSplitAmount = New RalriTec.ctlCurrencyBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.curTotal = New RalriTec.ctlCurrencyBox()
        Me.lblTotalHeading = New System.Windows.Forms.Label()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.txtAmountSplit = New System.Windows.Forms.TextBox()
        Me.txtMatterSplit = New System.Windows.Forms.TextBox()
        Me.txtClientSplit = New System.Windows.Forms.TextBox()
        Me.grdSplitClientMatter = New System.Windows.Forms.DataGridView()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CtlCustomiseClient = New RalriTec.ctlCustomise()
        Me.CtlCustomiseMatter = New RalriTec.ctlCustomise()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.grdClient = New System.Windows.Forms.DataGridView()
        Me.AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Surname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForenameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneHomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneWorkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeeEarnerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArchivedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Field1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLIENTSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientDataSet1 = New RalriTec.ClientDataSet1()
        Me.cboClientArchiveStatus = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlClientControls = New System.Windows.Forms.Panel()
        Me.btnLedgerCardClient = New System.Windows.Forms.Button()
        Me.btnClientArchive = New System.Windows.Forms.Button()
        Me.btnClientDelete = New System.Windows.Forms.Button()
        Me.btnClientView = New System.Windows.Forms.Button()
        Me.btnClientEdit = New System.Windows.Forms.Button()
        Me.btnClientAdd = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.pnlMatterControls = New System.Windows.Forms.Panel()
        Me.btnCancel1 = New System.Windows.Forms.Button()
        Me.btnMatterDelete = New System.Windows.Forms.Button()
        Me.btnMatterView = New System.Windows.Forms.Button()
        Me.btnMatterEdit = New System.Windows.Forms.Button()
        Me.btnMatterAdd = New System.Windows.Forms.Button()
        Me.pnlMatterControls2 = New System.Windows.Forms.Panel()
        Me.btnAllocate = New System.Windows.Forms.Button()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.btnLedgerCardMatter = New System.Windows.Forms.Button()
        Me.btnMatterArchive = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboMatterArchiveStatus = New System.Windows.Forms.ComboBox()
        Me.txtSelectedMatter = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CtlFindMatter = New RalriTec.ctlFind()
        Me.grdMatter = New System.Windows.Forms.DataGridView()
        Me.AccountNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OurRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YourRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Current1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Current2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Deposit1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Deposit2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AgreedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArchivedDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ExtraDetail1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraDetail10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATTERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MatterDataSet2 = New RalriTec.MatterDataSet2()
        Me.txtSelectedClient = New System.Windows.Forms.TextBox()
        Me.CLIENTSTableAdapter = New RalriTec.ClientDataSet1TableAdapters.CLIENTSTableAdapter()
        Me.MATTERSTableAdapter = New RalriTec.MatterDataSet2TableAdapters.MATTERSTableAdapter()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdSplitClientMatter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grdClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClientControls.SuspendLayout()
        Me.pnlMatterControls.SuspendLayout()
        Me.pnlMatterControls2.SuspendLayout()
        CType(Me.grdMatter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATTERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatterDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.Location = New System.Drawing.Point(12, 12)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1097, 490)
        Me.SplitContainer2.SplitterDistance = 337
        Me.SplitContainer2.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.curUnAllocated)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.curTotalSplitAmount)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.curTotal)
        Me.Panel1.Controls.Add(Me.lblTotalHeading)
        Me.Panel1.Controls.Add(Me.btnAccept)
        Me.Panel1.Controls.Add(Me.txtAmountSplit)
        Me.Panel1.Controls.Add(Me.txtMatterSplit)
        Me.Panel1.Controls.Add(Me.txtClientSplit)
        Me.Panel1.Controls.Add(Me.grdSplitClientMatter)
        Me.Panel1.Location = New System.Drawing.Point(13, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 464)
        Me.Panel1.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 418)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 17)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "UnAllocated"
        '
        'curUnAllocated
        '
        Me.curUnAllocated.bNudgeFix = False
        Me.curUnAllocated.IsReadOnly = True
        Me.curUnAllocated.Location = New System.Drawing.Point(96, 417)
        Me.curUnAllocated.Name = "curUnAllocated"
        Me.curUnAllocated.ShowForeignCurr = False
        Me.curUnAllocated.Size = New System.Drawing.Size(100, 20)
        Me.curUnAllocated.TabIndex = 17
        Me.curUnAllocated.Value = 0R
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(242, 440)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(66, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'curTotalSplitAmount
        '
        Me.curTotalSplitAmount.bNudgeFix = False
        Me.curTotalSplitAmount.IsReadOnly = True
        Me.curTotalSplitAmount.Location = New System.Drawing.Point(96, 441)
        Me.curTotalSplitAmount.Name = "curTotalSplitAmount"
        Me.curTotalSplitAmount.ShowForeignCurr = False
        Me.curTotalSplitAmount.Size = New System.Drawing.Size(100, 20)
        Me.curTotalSplitAmount.TabIndex = 15
        Me.curTotalSplitAmount.Value = 0R
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(-1, 444)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 17)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Split Total:"
        '
        'curTotal
        '
        Me.curTotal.bNudgeFix = False
        Me.curTotal.IsReadOnly = True
        Me.curTotal.Location = New System.Drawing.Point(96, 394)
        Me.curTotal.Name = "curTotal"
        Me.curTotal.ShowForeignCurr = False
        Me.curTotal.Size = New System.Drawing.Size(100, 20)
        Me.curTotal.TabIndex = 13
        Me.curTotal.Value = 0R
        '
        'lblTotalHeading
        '
        Me.lblTotalHeading.AutoSize = True
        Me.lblTotalHeading.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeading.Location = New System.Drawing.Point(-1, 394)
        Me.lblTotalHeading.Name = "lblTotalHeading"
        Me.lblTotalHeading.Size = New System.Drawing.Size(71, 17)
        Me.lblTotalHeading.TabIndex = 11
        Me.lblTotalHeading.Text = "Allocated"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(242, 412)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(66, 25)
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
        'txtClientSplit
        '
        Me.txtClientSplit.Enabled = False
        Me.txtClientSplit.Location = New System.Drawing.Point(370, 3)
        Me.txtClientSplit.Name = "txtClientSplit"
        Me.txtClientSplit.Size = New System.Drawing.Size(363, 20)
        Me.txtClientSplit.TabIndex = 1
        '
        'grdSplitClientMatter
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdSplitClientMatter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdSplitClientMatter.AllowUserToAddRows = False
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSplitClientMatter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdSplitClientMatter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdSplitClientMatter.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdSplitClientMatter.Location = New System.Drawing.Point(3, 0)
        Me.grdSplitClientMatter.Name = "grdSplitClientMatter"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSplitClientMatter.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.grdSplitClientMatter.Size = New System.Drawing.Size(305, 388)
        Me.grdSplitClientMatter.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(17, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.CtlFind1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cboClientArchiveStatus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CtlCustomiseClient)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlClientControls)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdClient)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CtlFindMatter)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnSelect)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlMatterControls)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlMatterControls2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cboMatterArchiveStatus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CtlCustomiseMatter)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtSelectedMatter)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdMatter)
        Me.SplitContainer1.Size = New System.Drawing.Size(720, 487)
        Me.SplitContainer1.SplitterDistance = 249
        Me.SplitContainer1.TabIndex = 8
        '
        'CtlCustomiseClient
        '
        Me.CtlCustomiseClient.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CtlCustomiseClient.Grid = Me.grdClient
        Me.CtlCustomiseClient.Location = New System.Drawing.Point(630, 0)
        Me.CtlCustomiseClient.Name = "CtlCustomiseClient"
        Me.CtlCustomiseClient.Size = New System.Drawing.Size(81, 25)
        Me.CtlCustomiseClient.TabIndex = 20
        '
        'CtlFind1
        '
        Me.CtlFind1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CtlFind1.DefaultField = "Surname"
        Me.CtlFind1.Grid = Me.grdClient
        Me.CtlFind1.Location = New System.Drawing.Point(0, 0)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(432, 25)
        Me.CtlFind1.TabIndex = 97
        '
        'grdClient
        '
        Me.grdClient.AllowUserToAddRows = False
        Me.grdClient.AllowUserToDeleteRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdClient.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.grdClient.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdClient.AutoGenerateColumns = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClient.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.grdClient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdClient.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountNo, Me.Surname, Me.ForenameDataGridViewTextBoxColumn, Me.ContactDataGridViewTextBoxColumn, Me.Address1DataGridViewTextBoxColumn, Me.Address2DataGridViewTextBoxColumn, Me.Address3DataGridViewTextBoxColumn, Me.Address4DataGridViewTextBoxColumn, Me.PhoneHomeDataGridViewTextBoxColumn, Me.PhoneWorkDataGridViewTextBoxColumn, Me.MobileDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.FeeEarnerDataGridViewTextBoxColumn, Me.ClientTypeDataGridViewTextBoxColumn, Me.CreateDateDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.ArchivedDataGridViewCheckBoxColumn, Me.Field1, Me.Field2, Me.Field3, Me.Field4, Me.Field5, Me.Field6, Me.Field7, Me.Field8, Me.Field9, Me.Field10})
        Me.grdClient.DataSource = Me.CLIENTSBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdClient.DefaultCellStyle = DataGridViewCellStyle25
        Me.grdClient.Location = New System.Drawing.Point(6, 25)
        Me.grdClient.MultiSelect = False
        Me.grdClient.Name = "grdClient"
        Me.grdClient.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClient.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        Me.grdClient.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.grdClient.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdClient.Size = New System.Drawing.Size(698, 172)
        Me.grdClient.TabIndex = 4
        '
        'AccountNo
        '
        Me.AccountNo.DataPropertyName = "AccountNo"
        Me.AccountNo.Frozen = True
        Me.AccountNo.HeaderText = "AccountNo"
        Me.AccountNo.Name = "AccountNo"
        Me.AccountNo.ReadOnly = True
        '
        'Surname
        '
        Me.Surname.DataPropertyName = "Surname"
        Me.Surname.HeaderText = "Surname"
        Me.Surname.Name = "Surname"
        Me.Surname.ReadOnly = True
        '
        'ForenameDataGridViewTextBoxColumn
        '
        Me.ForenameDataGridViewTextBoxColumn.DataPropertyName = "Forename"
        Me.ForenameDataGridViewTextBoxColumn.HeaderText = "Forename"
        Me.ForenameDataGridViewTextBoxColumn.Name = "ForenameDataGridViewTextBoxColumn"
        Me.ForenameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactDataGridViewTextBoxColumn
        '
        Me.ContactDataGridViewTextBoxColumn.DataPropertyName = "Contact"
        Me.ContactDataGridViewTextBoxColumn.HeaderText = "Contact"
        Me.ContactDataGridViewTextBoxColumn.Name = "ContactDataGridViewTextBoxColumn"
        Me.ContactDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address1DataGridViewTextBoxColumn
        '
        Me.Address1DataGridViewTextBoxColumn.DataPropertyName = "Address1"
        Me.Address1DataGridViewTextBoxColumn.HeaderText = "Address1"
        Me.Address1DataGridViewTextBoxColumn.Name = "Address1DataGridViewTextBoxColumn"
        Me.Address1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address2DataGridViewTextBoxColumn
        '
        Me.Address2DataGridViewTextBoxColumn.DataPropertyName = "Address2"
        Me.Address2DataGridViewTextBoxColumn.HeaderText = "Address2"
        Me.Address2DataGridViewTextBoxColumn.Name = "Address2DataGridViewTextBoxColumn"
        Me.Address2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address3DataGridViewTextBoxColumn
        '
        Me.Address3DataGridViewTextBoxColumn.DataPropertyName = "Address3"
        Me.Address3DataGridViewTextBoxColumn.HeaderText = "Address3"
        Me.Address3DataGridViewTextBoxColumn.Name = "Address3DataGridViewTextBoxColumn"
        Me.Address3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address4DataGridViewTextBoxColumn
        '
        Me.Address4DataGridViewTextBoxColumn.DataPropertyName = "Address4"
        Me.Address4DataGridViewTextBoxColumn.HeaderText = "Address4"
        Me.Address4DataGridViewTextBoxColumn.Name = "Address4DataGridViewTextBoxColumn"
        Me.Address4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneHomeDataGridViewTextBoxColumn
        '
        Me.PhoneHomeDataGridViewTextBoxColumn.DataPropertyName = "PhoneHome"
        Me.PhoneHomeDataGridViewTextBoxColumn.HeaderText = "PhoneHome"
        Me.PhoneHomeDataGridViewTextBoxColumn.Name = "PhoneHomeDataGridViewTextBoxColumn"
        Me.PhoneHomeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneWorkDataGridViewTextBoxColumn
        '
        Me.PhoneWorkDataGridViewTextBoxColumn.DataPropertyName = "PhoneWork"
        Me.PhoneWorkDataGridViewTextBoxColumn.HeaderText = "PhoneWork"
        Me.PhoneWorkDataGridViewTextBoxColumn.Name = "PhoneWorkDataGridViewTextBoxColumn"
        Me.PhoneWorkDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MobileDataGridViewTextBoxColumn
        '
        Me.MobileDataGridViewTextBoxColumn.DataPropertyName = "Mobile"
        Me.MobileDataGridViewTextBoxColumn.HeaderText = "Mobile"
        Me.MobileDataGridViewTextBoxColumn.Name = "MobileDataGridViewTextBoxColumn"
        Me.MobileDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FeeEarnerDataGridViewTextBoxColumn
        '
        Me.FeeEarnerDataGridViewTextBoxColumn.DataPropertyName = "FeeEarner"
        Me.FeeEarnerDataGridViewTextBoxColumn.HeaderText = "FeeEarner"
        Me.FeeEarnerDataGridViewTextBoxColumn.Name = "FeeEarnerDataGridViewTextBoxColumn"
        Me.FeeEarnerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClientTypeDataGridViewTextBoxColumn
        '
        Me.ClientTypeDataGridViewTextBoxColumn.DataPropertyName = "ClientType"
        Me.ClientTypeDataGridViewTextBoxColumn.HeaderText = "ClientType"
        Me.ClientTypeDataGridViewTextBoxColumn.Name = "ClientTypeDataGridViewTextBoxColumn"
        Me.ClientTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreateDateDataGridViewTextBoxColumn
        '
        Me.CreateDateDataGridViewTextBoxColumn.DataPropertyName = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn.HeaderText = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn.Name = "CreateDateDataGridViewTextBoxColumn"
        Me.CreateDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArchivedDataGridViewCheckBoxColumn
        '
        Me.ArchivedDataGridViewCheckBoxColumn.DataPropertyName = "Archived"
        Me.ArchivedDataGridViewCheckBoxColumn.HeaderText = "Archived"
        Me.ArchivedDataGridViewCheckBoxColumn.Name = "ArchivedDataGridViewCheckBoxColumn"
        Me.ArchivedDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'Field1
        '
        Me.Field1.DataPropertyName = "Field1"
        Me.Field1.HeaderText = "ExtraDetail1"
        Me.Field1.Name = "Field1"
        Me.Field1.ReadOnly = True
        Me.Field1.Visible = False
        '
        'Field2
        '
        Me.Field2.DataPropertyName = "Field2"
        Me.Field2.HeaderText = "ExtraDetail2"
        Me.Field2.Name = "Field2"
        Me.Field2.ReadOnly = True
        Me.Field2.Visible = False
        '
        'Field3
        '
        Me.Field3.DataPropertyName = "Field3"
        Me.Field3.HeaderText = "ExtraDetail3"
        Me.Field3.Name = "Field3"
        Me.Field3.ReadOnly = True
        Me.Field3.Visible = False
        '
        'Field4
        '
        Me.Field4.DataPropertyName = "Field4"
        Me.Field4.HeaderText = "ExtraDetail4"
        Me.Field4.Name = "Field4"
        Me.Field4.ReadOnly = True
        Me.Field4.Visible = False
        '
        'Field5
        '
        Me.Field5.DataPropertyName = "Field5"
        Me.Field5.HeaderText = "ExtraDetail5"
        Me.Field5.Name = "Field5"
        Me.Field5.ReadOnly = True
        Me.Field5.Visible = False
        '
        'Field6
        '
        Me.Field6.DataPropertyName = "Field6"
        Me.Field6.HeaderText = "ExtraDetail6"
        Me.Field6.Name = "Field6"
        Me.Field6.ReadOnly = True
        Me.Field6.Visible = False
        '
        'Field7
        '
        Me.Field7.DataPropertyName = "Field7"
        Me.Field7.HeaderText = "ExtraDetail7"
        Me.Field7.Name = "Field7"
        Me.Field7.ReadOnly = True
        Me.Field7.Visible = False
        '
        'Field8
        '
        Me.Field8.DataPropertyName = "Field8"
        Me.Field8.HeaderText = "ExtraDetail8"
        Me.Field8.Name = "Field8"
        Me.Field8.ReadOnly = True
        Me.Field8.Visible = False
        '
        'Field9
        '
        Me.Field9.DataPropertyName = "Field9"
        Me.Field9.HeaderText = "ExtraDetail9"
        Me.Field9.Name = "Field9"
        Me.Field9.ReadOnly = True
        Me.Field9.Visible = False
        '
        'Field10
        '
        Me.Field10.DataPropertyName = "Field10"
        Me.Field10.HeaderText = "ExtraDetail10"
        Me.Field10.Name = "Field10"
        Me.Field10.ReadOnly = True
        Me.Field10.Visible = False
        '
        'CLIENTSBindingSource
        '
        Me.CLIENTSBindingSource.DataMember = "CLIENTS"
        Me.CLIENTSBindingSource.DataSource = Me.ClientDataSet1
        '
        'ClientDataSet1
        '
        Me.ClientDataSet1.DataSetName = "ClientDataSet1"
        Me.ClientDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboClientArchiveStatus
        '
        Me.cboClientArchiveStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboClientArchiveStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientArchiveStatus.FormattingEnabled = True
        Me.cboClientArchiveStatus.Location = New System.Drawing.Point(497, 0)
        Me.cboClientArchiveStatus.Name = "cboClientArchiveStatus"
        Me.cboClientArchiveStatus.Size = New System.Drawing.Size(127, 21)
        Me.cboClientArchiveStatus.TabIndex = 96
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(767, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Status"
        '
        'pnlClientControls
        '
        Me.pnlClientControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlClientControls.Controls.Add(Me.btnLedgerCardClient)
        Me.pnlClientControls.Controls.Add(Me.btnClientArchive)
        Me.pnlClientControls.Controls.Add(Me.btnClientDelete)
        Me.pnlClientControls.Controls.Add(Me.btnClientView)
        Me.pnlClientControls.Controls.Add(Me.btnClientEdit)
        Me.pnlClientControls.Controls.Add(Me.btnClientAdd)
        Me.pnlClientControls.Location = New System.Drawing.Point(122, 213)
        Me.pnlClientControls.Name = "pnlClientControls"
        Me.pnlClientControls.Size = New System.Drawing.Size(582, 23)
        Me.pnlClientControls.TabIndex = 6
        Me.pnlClientControls.Visible = False
        '
        'btnLedgerCardClient
        '
        Me.btnLedgerCardClient.Location = New System.Drawing.Point(141, 0)
        Me.btnLedgerCardClient.Name = "btnLedgerCardClient"
        Me.btnLedgerCardClient.Size = New System.Drawing.Size(96, 23)
        Me.btnLedgerCardClient.TabIndex = 5
        Me.btnLedgerCardClient.Tag = "_CLIENTS:CLIENTLEDGERCARD_"
        Me.btnLedgerCardClient.Text = "Ledger Card"
        Me.btnLedgerCardClient.UseVisualStyleBackColor = True
        '
        'btnClientArchive
        '
        Me.btnClientArchive.Location = New System.Drawing.Point(59, 0)
        Me.btnClientArchive.Name = "btnClientArchive"
        Me.btnClientArchive.Size = New System.Drawing.Size(66, 23)
        Me.btnClientArchive.TabIndex = 4
        Me.btnClientArchive.Tag = "_CLIENTS:CLIENTARCHIVE_"
        Me.btnClientArchive.Text = "Archive"
        Me.btnClientArchive.UseVisualStyleBackColor = True
        '
        'btnClientDelete
        '
        Me.btnClientDelete.Location = New System.Drawing.Point(513, 0)
        Me.btnClientDelete.Name = "btnClientDelete"
        Me.btnClientDelete.Size = New System.Drawing.Size(66, 23)
        Me.btnClientDelete.TabIndex = 3
        Me.btnClientDelete.Tag = "_CLIENTS:CLIENTDELETE_"
        Me.btnClientDelete.Text = "Delete"
        Me.btnClientDelete.UseVisualStyleBackColor = True
        '
        'btnClientView
        '
        Me.btnClientView.Location = New System.Drawing.Point(442, 0)
        Me.btnClientView.Name = "btnClientView"
        Me.btnClientView.Size = New System.Drawing.Size(66, 23)
        Me.btnClientView.TabIndex = 2
        Me.btnClientView.Tag = "_CLIENTS:CLIENTVIEW_"
        Me.btnClientView.Text = "View"
        Me.btnClientView.UseVisualStyleBackColor = True
        '
        'btnClientEdit
        '
        Me.btnClientEdit.Location = New System.Drawing.Point(370, 0)
        Me.btnClientEdit.Name = "btnClientEdit"
        Me.btnClientEdit.Size = New System.Drawing.Size(66, 23)
        Me.btnClientEdit.TabIndex = 1
        Me.btnClientEdit.Tag = "_CLIENTS:CLIENTEDIT_"
        Me.btnClientEdit.Text = "Edit"
        Me.btnClientEdit.UseVisualStyleBackColor = True
        '
        'btnClientAdd
        '
        Me.btnClientAdd.Location = New System.Drawing.Point(302, 0)
        Me.btnClientAdd.Name = "btnClientAdd"
        Me.btnClientAdd.Size = New System.Drawing.Size(66, 23)
        Me.btnClientAdd.TabIndex = 0
        Me.btnClientAdd.Tag = "_CLIENTS:CLIENTADD_"
        Me.btnClientAdd.Text = "Add"
        Me.btnClientAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Clients"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(9, 184)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(66, 25)
        Me.btnSelect.TabIndex = 104
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'pnlMatterControls
        '
        Me.pnlMatterControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMatterControls.Controls.Add(Me.btnCancel1)
        Me.pnlMatterControls.Controls.Add(Me.btnMatterDelete)
        Me.pnlMatterControls.Controls.Add(Me.btnMatterView)
        Me.pnlMatterControls.Controls.Add(Me.btnMatterEdit)
        Me.pnlMatterControls.Controls.Add(Me.btnMatterAdd)
        Me.pnlMatterControls.Location = New System.Drawing.Point(263, 187)
        Me.pnlMatterControls.Name = "pnlMatterControls"
        Me.pnlMatterControls.Size = New System.Drawing.Size(441, 23)
        Me.pnlMatterControls.TabIndex = 103
        Me.pnlMatterControls.Visible = False
        '
        'btnCancel1
        '
        Me.btnCancel1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel1.Location = New System.Drawing.Point(372, 0)
        Me.btnCancel1.Name = "btnCancel1"
        Me.btnCancel1.Size = New System.Drawing.Size(66, 23)
        Me.btnCancel1.TabIndex = 6
        Me.btnCancel1.Text = "Cancel"
        Me.btnCancel1.UseVisualStyleBackColor = True
        '
        'btnMatterDelete
        '
        Me.btnMatterDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMatterDelete.Location = New System.Drawing.Point(301, 0)
        Me.btnMatterDelete.Name = "btnMatterDelete"
        Me.btnMatterDelete.Size = New System.Drawing.Size(66, 23)
        Me.btnMatterDelete.TabIndex = 7
        Me.btnMatterDelete.Tag = "_CLIENTS:MATTERDELETE_"
        Me.btnMatterDelete.Text = "Delete"
        Me.btnMatterDelete.UseVisualStyleBackColor = True
        '
        'btnMatterView
        '
        Me.btnMatterView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMatterView.Location = New System.Drawing.Point(229, 0)
        Me.btnMatterView.Name = "btnMatterView"
        Me.btnMatterView.Size = New System.Drawing.Size(66, 23)
        Me.btnMatterView.TabIndex = 6
        Me.btnMatterView.Tag = "_CLIENTS:MATTERVIEW_"
        Me.btnMatterView.Text = "View"
        Me.btnMatterView.UseVisualStyleBackColor = True
        '
        'btnMatterEdit
        '
        Me.btnMatterEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMatterEdit.Location = New System.Drawing.Point(157, 0)
        Me.btnMatterEdit.Name = "btnMatterEdit"
        Me.btnMatterEdit.Size = New System.Drawing.Size(66, 23)
        Me.btnMatterEdit.TabIndex = 5
        Me.btnMatterEdit.Tag = "_CLIENTS:MATTEREDIT_"
        Me.btnMatterEdit.Text = "Edit"
        Me.btnMatterEdit.UseVisualStyleBackColor = True
        '
        'btnMatterAdd
        '
        Me.btnMatterAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMatterAdd.Location = New System.Drawing.Point(85, 0)
        Me.btnMatterAdd.Name = "btnMatterAdd"
        Me.btnMatterAdd.Size = New System.Drawing.Size(66, 23)
        Me.btnMatterAdd.TabIndex = 4
        Me.btnMatterAdd.Tag = "_CLIENTS:MATTERADD_"
        Me.btnMatterAdd.Text = "Add"
        Me.btnMatterAdd.UseVisualStyleBackColor = True
        '
        'pnlMatterControls2
        '
        Me.pnlMatterControls2.Controls.Add(Me.btnAllocate)
        Me.pnlMatterControls2.Controls.Add(Me.btnTransfer)
        Me.pnlMatterControls2.Controls.Add(Me.btnLedgerCardMatter)
        Me.pnlMatterControls2.Controls.Add(Me.btnMatterArchive)
        Me.pnlMatterControls2.Location = New System.Drawing.Point(6, 210)
        Me.pnlMatterControls2.Name = "pnlMatterControls2"
        Me.pnlMatterControls2.Size = New System.Drawing.Size(437, 23)
        Me.pnlMatterControls2.TabIndex = 100
        '
        'btnAllocate
        '
        Me.btnAllocate.Location = New System.Drawing.Point(3, 0)
        Me.btnAllocate.Name = "btnAllocate"
        Me.btnAllocate.Size = New System.Drawing.Size(66, 23)
        Me.btnAllocate.TabIndex = 104
        Me.btnAllocate.Tag = "_CLIENTS:MATTERALLOCATE_"
        Me.btnAllocate.Text = "Allocate"
        Me.btnAllocate.UseVisualStyleBackColor = True
        '
        'btnTransfer
        '
        Me.btnTransfer.Location = New System.Drawing.Point(90, 0)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(66, 23)
        Me.btnTransfer.TabIndex = 103
        Me.btnTransfer.Tag = "_CLIENTS:MATTERARCHIVE_"
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'btnLedgerCardMatter
        '
        Me.btnLedgerCardMatter.Location = New System.Drawing.Point(261, 0)
        Me.btnLedgerCardMatter.Name = "btnLedgerCardMatter"
        Me.btnLedgerCardMatter.Size = New System.Drawing.Size(96, 23)
        Me.btnLedgerCardMatter.TabIndex = 102
        Me.btnLedgerCardMatter.Tag = "_CLIENTS:MATTERLEDGERCARD_"
        Me.btnLedgerCardMatter.Text = "Ledger Card"
        Me.btnLedgerCardMatter.UseVisualStyleBackColor = True
        '
        'btnMatterArchive
        '
        Me.btnMatterArchive.Location = New System.Drawing.Point(175, 0)
        Me.btnMatterArchive.Name = "btnMatterArchive"
        Me.btnMatterArchive.Size = New System.Drawing.Size(66, 23)
        Me.btnMatterArchive.TabIndex = 101
        Me.btnMatterArchive.Tag = "_CLIENTS:MATTERARCHIVE_"
        Me.btnMatterArchive.Text = "Archive"
        Me.btnMatterArchive.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(767, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Status"
        '
        'cboMatterArchiveStatus
        '
        Me.cboMatterArchiveStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMatterArchiveStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMatterArchiveStatus.FormattingEnabled = True
        Me.cboMatterArchiveStatus.Location = New System.Drawing.Point(497, 0)
        Me.cboMatterArchiveStatus.Name = "cboMatterArchiveStatus"
        Me.cboMatterArchiveStatus.Size = New System.Drawing.Size(127, 21)
        Me.cboMatterArchiveStatus.TabIndex = 97
        '
        'txtSelectedMatter
        '
        Me.txtSelectedMatter.Enabled = False
        Me.txtSelectedMatter.Location = New System.Drawing.Point(6, 235)
        Me.txtSelectedMatter.Name = "txtSelectedMatter"
        Me.txtSelectedMatter.Size = New System.Drawing.Size(105, 20)
        Me.txtSelectedMatter.TabIndex = 8
        Me.txtSelectedMatter.TabStop = False
        Me.txtSelectedMatter.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Matter"
        '
        'CtlCustomiseMatter
        '
        Me.CtlCustomiseMatter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CtlCustomiseMatter.Grid = Me.grdMatter
        Me.CtlCustomiseMatter.Location = New System.Drawing.Point(630, 0)
        Me.CtlCustomiseMatter.Name = "CtlCustomiseMatter"
        Me.CtlCustomiseMatter.Size = New System.Drawing.Size(81, 25)
        Me.CtlCustomiseMatter.TabIndex = 20
        '
        'CtlFindMatter
        '
        Me.CtlFindMatter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CtlFindMatter.DefaultField = "Surname"
        Me.CtlFindMatter.Grid = Me.grdMatter
        Me.CtlFindMatter.Location = New System.Drawing.Point(0, 0)
        Me.CtlFindMatter.Name = "CtlFindMatter"
        Me.CtlFindMatter.Size = New System.Drawing.Size(432, 25)
        Me.CtlFindMatter.TabIndex = 97
        '
        'grdMatter
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdMatter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.grdMatter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMatter.AutoGenerateColumns = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMatter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdMatter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMatter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountNoDataGridViewTextBoxColumn1, Me.MatterNo, Me.DescriptionDataGridViewTextBoxColumn, Me.OurRefDataGridViewTextBoxColumn, Me.YourRefDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.SubTypeDataGridViewTextBoxColumn, Me.StaffDataGridViewTextBoxColumn, Me.Current1DataGridViewTextBoxColumn, Me.Current2DataGridViewTextBoxColumn, Me.Deposit1DataGridViewTextBoxColumn, Me.Deposit2DataGridViewTextBoxColumn, Me.CreateDateDataGridViewTextBoxColumn1, Me.CommentsDataGridViewTextBoxColumn1, Me.AgreedDataGridViewTextBoxColumn, Me.ArchivedDataGridViewCheckBoxColumn1, Me.ExtraDetail1, Me.ExtraDetail2, Me.ExtraDetail3, Me.ExtraDetail4, Me.ExtraDetail5, Me.ExtraDetail6, Me.ExtraDetail7, Me.ExtraDetail8, Me.ExtraDetail9, Me.ExtraDetail10})
        Me.grdMatter.DataSource = Me.MATTERSBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdMatter.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdMatter.Location = New System.Drawing.Point(6, 25)
        Me.grdMatter.MultiSelect = False
        Me.grdMatter.Name = "grdMatter"
        Me.grdMatter.ReadOnly = True
        Me.grdMatter.AllowUserToAddRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMatter.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.Silver
        Me.grdMatter.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.grdMatter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMatter.Size = New System.Drawing.Size(698, 156)
        Me.grdMatter.TabIndex = 5
        '
        'AccountNoDataGridViewTextBoxColumn1
        '
        Me.AccountNoDataGridViewTextBoxColumn1.DataPropertyName = "AccountNo"
        Me.AccountNoDataGridViewTextBoxColumn1.HeaderText = "AccountNo"
        Me.AccountNoDataGridViewTextBoxColumn1.Name = "AccountNoDataGridViewTextBoxColumn1"
        Me.AccountNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MatterNo
        '
        Me.MatterNo.DataPropertyName = "MatterNo"
        Me.MatterNo.HeaderText = "MatterNo"
        Me.MatterNo.Name = "MatterNo"
        Me.MatterNo.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OurRefDataGridViewTextBoxColumn
        '
        Me.OurRefDataGridViewTextBoxColumn.DataPropertyName = "OurRef"
        Me.OurRefDataGridViewTextBoxColumn.HeaderText = "OurRef"
        Me.OurRefDataGridViewTextBoxColumn.Name = "OurRefDataGridViewTextBoxColumn"
        Me.OurRefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YourRefDataGridViewTextBoxColumn
        '
        Me.YourRefDataGridViewTextBoxColumn.DataPropertyName = "YourRef"
        Me.YourRefDataGridViewTextBoxColumn.HeaderText = "YourRef"
        Me.YourRefDataGridViewTextBoxColumn.Name = "YourRefDataGridViewTextBoxColumn"
        Me.YourRefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubTypeDataGridViewTextBoxColumn
        '
        Me.SubTypeDataGridViewTextBoxColumn.DataPropertyName = "SubType"
        Me.SubTypeDataGridViewTextBoxColumn.HeaderText = "SubType"
        Me.SubTypeDataGridViewTextBoxColumn.Name = "SubTypeDataGridViewTextBoxColumn"
        Me.SubTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StaffDataGridViewTextBoxColumn
        '
        Me.StaffDataGridViewTextBoxColumn.DataPropertyName = "Staff"
        Me.StaffDataGridViewTextBoxColumn.HeaderText = "Staff"
        Me.StaffDataGridViewTextBoxColumn.Name = "StaffDataGridViewTextBoxColumn"
        Me.StaffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Current1DataGridViewTextBoxColumn
        '
        Me.Current1DataGridViewTextBoxColumn.DataPropertyName = "Current1"
        Me.Current1DataGridViewTextBoxColumn.HeaderText = "Current1"
        Me.Current1DataGridViewTextBoxColumn.Name = "Current1DataGridViewTextBoxColumn"
        Me.Current1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Current2DataGridViewTextBoxColumn
        '
        Me.Current2DataGridViewTextBoxColumn.DataPropertyName = "Current2"
        Me.Current2DataGridViewTextBoxColumn.HeaderText = "Current2"
        Me.Current2DataGridViewTextBoxColumn.Name = "Current2DataGridViewTextBoxColumn"
        Me.Current2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Deposit1DataGridViewTextBoxColumn
        '
        Me.Deposit1DataGridViewTextBoxColumn.DataPropertyName = "Deposit1"
        Me.Deposit1DataGridViewTextBoxColumn.HeaderText = "Deposit1"
        Me.Deposit1DataGridViewTextBoxColumn.Name = "Deposit1DataGridViewTextBoxColumn"
        Me.Deposit1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Deposit2DataGridViewTextBoxColumn
        '
        Me.Deposit2DataGridViewTextBoxColumn.DataPropertyName = "Deposit2"
        Me.Deposit2DataGridViewTextBoxColumn.HeaderText = "Deposit2"
        Me.Deposit2DataGridViewTextBoxColumn.Name = "Deposit2DataGridViewTextBoxColumn"
        Me.Deposit2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreateDateDataGridViewTextBoxColumn1
        '
        Me.CreateDateDataGridViewTextBoxColumn1.DataPropertyName = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn1.HeaderText = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn1.Name = "CreateDateDataGridViewTextBoxColumn1"
        Me.CreateDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CommentsDataGridViewTextBoxColumn1
        '
        Me.CommentsDataGridViewTextBoxColumn1.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn1.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn1.Name = "CommentsDataGridViewTextBoxColumn1"
        Me.CommentsDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AgreedDataGridViewTextBoxColumn
        '
        Me.AgreedDataGridViewTextBoxColumn.DataPropertyName = "Agreed"
        Me.AgreedDataGridViewTextBoxColumn.HeaderText = "Agreed"
        Me.AgreedDataGridViewTextBoxColumn.Name = "AgreedDataGridViewTextBoxColumn"
        Me.AgreedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArchivedDataGridViewCheckBoxColumn1
        '
        Me.ArchivedDataGridViewCheckBoxColumn1.DataPropertyName = "Archived"
        Me.ArchivedDataGridViewCheckBoxColumn1.HeaderText = "Archived"
        Me.ArchivedDataGridViewCheckBoxColumn1.Name = "ArchivedDataGridViewCheckBoxColumn1"
        Me.ArchivedDataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'ExtraDetail1
        '
        Me.ExtraDetail1.DataPropertyName = "Field1"
        Me.ExtraDetail1.HeaderText = "ExtraDetail1"
        Me.ExtraDetail1.Name = "ExtraDetail1"
        Me.ExtraDetail1.ReadOnly = True
        Me.ExtraDetail1.Visible = False
        '
        'ExtraDetail2
        '
        Me.ExtraDetail2.DataPropertyName = "Field2"
        Me.ExtraDetail2.HeaderText = "ExtraDetail2"
        Me.ExtraDetail2.Name = "ExtraDetail2"
        Me.ExtraDetail2.ReadOnly = True
        Me.ExtraDetail2.Visible = False
        '
        'ExtraDetail3
        '
        Me.ExtraDetail3.DataPropertyName = "Field3"
        Me.ExtraDetail3.HeaderText = "ExtraDetail3"
        Me.ExtraDetail3.Name = "ExtraDetail3"
        Me.ExtraDetail3.ReadOnly = True
        Me.ExtraDetail3.Visible = False
        '
        'ExtraDetail4
        '
        Me.ExtraDetail4.DataPropertyName = "Field4"
        Me.ExtraDetail4.HeaderText = "ExtraDetail4"
        Me.ExtraDetail4.Name = "ExtraDetail4"
        Me.ExtraDetail4.ReadOnly = True
        Me.ExtraDetail4.Visible = False
        '
        'ExtraDetail5
        '
        Me.ExtraDetail5.DataPropertyName = "Field5"
        Me.ExtraDetail5.HeaderText = "ExtraDetail5"
        Me.ExtraDetail5.Name = "ExtraDetail5"
        Me.ExtraDetail5.ReadOnly = True
        Me.ExtraDetail5.Visible = False
        '
        'ExtraDetail6
        '
        Me.ExtraDetail6.DataPropertyName = "Field6"
        Me.ExtraDetail6.HeaderText = "ExtraDetail6"
        Me.ExtraDetail6.Name = "ExtraDetail6"
        Me.ExtraDetail6.ReadOnly = True
        Me.ExtraDetail6.Visible = False
        '
        'ExtraDetail7
        '
        Me.ExtraDetail7.DataPropertyName = "Field7"
        Me.ExtraDetail7.HeaderText = "ExtraDetail7"
        Me.ExtraDetail7.Name = "ExtraDetail7"
        Me.ExtraDetail7.ReadOnly = True
        Me.ExtraDetail7.Visible = False
        '
        'ExtraDetail8
        '
        Me.ExtraDetail8.DataPropertyName = "Field8"
        Me.ExtraDetail8.HeaderText = "ExtraDetail8"
        Me.ExtraDetail8.Name = "ExtraDetail8"
        Me.ExtraDetail8.ReadOnly = True
        Me.ExtraDetail8.Visible = False
        '
        'ExtraDetail9
        '
        Me.ExtraDetail9.DataPropertyName = "Field9"
        Me.ExtraDetail9.HeaderText = "ExtraDetail9"
        Me.ExtraDetail9.Name = "ExtraDetail9"
        Me.ExtraDetail9.ReadOnly = True
        Me.ExtraDetail9.Visible = False
        '
        'ExtraDetail10
        '
        Me.ExtraDetail10.DataPropertyName = "Field10"
        Me.ExtraDetail10.HeaderText = "ExtraDetail10"
        Me.ExtraDetail10.Name = "ExtraDetail10"
        Me.ExtraDetail10.ReadOnly = True
        Me.ExtraDetail10.Visible = False
        '
        'MATTERSBindingSource
        '
        Me.MATTERSBindingSource.DataMember = "MATTERS"
        Me.MATTERSBindingSource.DataSource = Me.MatterDataSet2
        '
        'MatterDataSet2
        '
        Me.MatterDataSet2.DataSetName = "MatterDataSet2"
        Me.MatterDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtSelectedClient
        '
        Me.txtSelectedClient.Enabled = False
        Me.txtSelectedClient.Location = New System.Drawing.Point(215, -1)
        Me.txtSelectedClient.Name = "txtSelectedClient"
        Me.txtSelectedClient.Size = New System.Drawing.Size(105, 20)
        Me.txtSelectedClient.TabIndex = 7
        Me.txtSelectedClient.TabStop = False
        Me.txtSelectedClient.Visible = False
        '
        'CLIENTSTableAdapter
        '
        Me.CLIENTSTableAdapter.ClearBeforeFill = True
        '
        'MATTERSTableAdapter
        '
        Me.MATTERSTableAdapter.ClearBeforeFill = True
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(1116, 122)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 10
        '
        'frmClientMatter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel1
        Me.ClientSize = New System.Drawing.Size(1123, 569)
        Me.Controls.Add(Me.txtSelectedClient)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Name = "frmClientMatter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clients and Matters"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdSplitClientMatter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grdClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClientControls.ResumeLayout(False)
        Me.pnlMatterControls.ResumeLayout(False)
        Me.pnlMatterControls2.ResumeLayout(False)
        CType(Me.grdMatter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATTERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatterDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClientDataSet1 As ClientDataSet1
    Friend WithEvents CLIENTSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTSTableAdapter As RalriTec.ClientDataSet1TableAdapters.CLIENTSTableAdapter
    Friend WithEvents MatterDataSet2 As MatterDataSet2
    Friend WithEvents MATTERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATTERSTableAdapter As RalriTec.MatterDataSet2TableAdapters.MATTERSTableAdapter
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTotalHeading As System.Windows.Forms.Label
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents txtAmountSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtMatterSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtClientSplit As System.Windows.Forms.TextBox
    Friend WithEvents grdSplitClientMatter As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtSelectedClient As System.Windows.Forms.TextBox
    Friend WithEvents pnlClientControls As System.Windows.Forms.Panel
    Friend WithEvents btnClientDelete As System.Windows.Forms.Button
    Friend WithEvents btnClientView As System.Windows.Forms.Button
    Friend WithEvents btnClientEdit As System.Windows.Forms.Button
    Friend WithEvents btnClientAdd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdClient As System.Windows.Forms.DataGridView
    Friend WithEvents txtSelectedMatter As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grdMatter As System.Windows.Forms.DataGridView
    Friend WithEvents curTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents cboClientArchiveStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboMatterArchiveStatus As System.Windows.Forms.ComboBox
    Friend WithEvents btnClientArchive As System.Windows.Forms.Button
    Friend WithEvents btnLedgerCardClient As System.Windows.Forms.Button
    Friend WithEvents CtlPermissions1 As ctlPermissions
    Friend WithEvents CtlCustomiseClient As RalriTec.ctlCustomise
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents CtlFindMatter As RalriTec.ctlFind
    Friend WithEvents CtlCustomiseMatter As RalriTec.ctlCustomise
    Friend WithEvents AccountNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Surname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForenameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneHomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneWorkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeeEarnerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArchivedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Field1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents curTotalSplitAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents curUnAllocated As RalriTec.ctlCurrencyBox
    Friend WithEvents AccountNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OurRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YourRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Current1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Current2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Deposit1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Deposit2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgreedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArchivedDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ExtraDetail1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraDetail10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlMatterControls2 As System.Windows.Forms.Panel
    Friend WithEvents btnAllocate As System.Windows.Forms.Button
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents btnLedgerCardMatter As System.Windows.Forms.Button
    Friend WithEvents btnMatterArchive As System.Windows.Forms.Button
    Friend WithEvents pnlMatterControls As System.Windows.Forms.Panel
    Friend WithEvents btnCancel1 As System.Windows.Forms.Button
    Friend WithEvents btnMatterDelete As System.Windows.Forms.Button
    Friend WithEvents btnMatterView As System.Windows.Forms.Button
    Friend WithEvents btnMatterEdit As System.Windows.Forms.Button
    Friend WithEvents btnMatterAdd As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
End Class
