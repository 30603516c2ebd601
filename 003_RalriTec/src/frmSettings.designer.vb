<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.tvwCategories = New System.Windows.Forms.TreeView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lupDefaultProfit = New RalriTec.ctlLookup()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lupDefaultWriteoff = New RalriTec.ctlLookup()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lupDefaultFees = New RalriTec.ctlLookup()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lupDefaultBank = New RalriTec.ctlLookup()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dtePeriodEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dtePeriodStart = New System.Windows.Forms.DateTimePicker()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cur3rdPartyLimit = New RalriTec.ctlCurrencyBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtVatPurchases = New System.Windows.Forms.TextBox()
        Me.txtVatSales = New System.Windows.Forms.TextBox()
        Me.txtClientRepDefaultClientAc = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkAllowUnpaidDisbs = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lupDefaultFeeEarner = New RalriTec.ctlLookup()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.chkAllowOverdrawnClient = New System.Windows.Forms.CheckBox()
        Me.lupDefaultClientAc = New RalriTec.ctlLookup()
        Me.lupClientRepDefaultBankAc = New RalriTec.ctlLookup()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chkSendErrors = New System.Windows.Forms.CheckBox()
        Me.chkAllowControlAcReconciliation = New System.Windows.Forms.CheckBox()
        Me.chkShowDetailedClientBalReport = New System.Windows.Forms.CheckBox()
        Me.chkShowClientOfficeBals = New System.Windows.Forms.CheckBox()
        Me.chkMatterSelectByRef = New System.Windows.Forms.CheckBox()
        Me.chkPromptSuppRemit = New System.Windows.Forms.CheckBox()
        Me.txtArchivePeriod = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtLinkStatus = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chkTimeLink = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pnlExtraDetails = New System.Windows.Forms.Panel()
        Me.btnMatterDetailsRemove = New System.Windows.Forms.Button()
        Me.btnMatterDetailsAdd = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.grdMatterExtraDetails = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATTEREXTRADETAILFIELDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMatterExtraDetailFields = New RalriTec.dsMatterExtraDetailFields()
        Me.btnClientDetailsRemove = New System.Windows.Forms.Button()
        Me.grdClientExtraDetails = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLIENTEXTRADETAILFIELDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientExtraDetailFields = New RalriTec.dsClientExtraDetailFields()
        Me.btnClientDetailsAdd = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkExtraDetails = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.txtAlternativeReports = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtClientChequeFormat = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtOfficeChequeFormat = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtStatementFormat = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtInvoiceFormat = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtLedgercardFormat = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Stationery = New System.Windows.Forms.Label()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.MATTEREXTRADETAILFIELDSTableAdapter = New RalriTec.dsMatterExtraDetailFieldsTableAdapters.MATTEREXTRADETAILFIELDSTableAdapter()
        Me.CLIENTEXTRADETAILFIELDSTableAdapter = New RalriTec.dsClientExtraDetailFieldsTableAdapters.CLIENTEXTRADETAILFIELDSTableAdapter()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlExtraDetails.SuspendLayout()
        CType(Me.grdMatterExtraDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATTEREXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMatterExtraDetailFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdClientExtraDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTEXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientExtraDetailFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(770, 455)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 29
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(680, 455)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 28
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'tvwCategories
        '
        Me.tvwCategories.Location = New System.Drawing.Point(12, 12)
        Me.tvwCategories.Name = "tvwCategories"
        Me.tvwCategories.Size = New System.Drawing.Size(279, 463)
        Me.tvwCategories.TabIndex = 30
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel6)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnl1)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(307, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(556, 424)
        Me.FlowLayoutPanel1.TabIndex = 32
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lupDefaultProfit)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lupDefaultWriteoff)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lupDefaultFees)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lupDefaultBank)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(539, 184)
        Me.Panel1.TabIndex = 34
        Me.Panel1.Tag = "2"
        '
        'lupDefaultProfit
        '
        Me.lupDefaultProfit.AmountSplit = Nothing
        Me.lupDefaultProfit.ForceSplit = False
        Me.lupDefaultProfit.IsLocked = False
        Me.lupDefaultProfit.IsSplit = False
        Me.lupDefaultProfit.Location = New System.Drawing.Point(173, 128)
        Me.lupDefaultProfit.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupDefaultProfit.Name = "lupDefaultProfit"
        Me.lupDefaultProfit.NominalCodeSplit = Nothing
        Me.lupDefaultProfit.ShowSplit = False
        Me.lupDefaultProfit.Size = New System.Drawing.Size(247, 25)
        Me.lupDefaultProfit.SplitChecksumAmount = 0.0R
        Me.lupDefaultProfit.TabIndex = 107
        Me.lupDefaultProfit.TextField = "[PLEASE SELECT]"
        Me.lupDefaultProfit.Value = ""
        Me.lupDefaultProfit.VatCodeSplit = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(63, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 13)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "Default profit a/c"
        '
        'lupDefaultWriteoff
        '
        Me.lupDefaultWriteoff.AmountSplit = Nothing
        Me.lupDefaultWriteoff.ForceSplit = False
        Me.lupDefaultWriteoff.IsLocked = False
        Me.lupDefaultWriteoff.IsSplit = False
        Me.lupDefaultWriteoff.Location = New System.Drawing.Point(173, 97)
        Me.lupDefaultWriteoff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupDefaultWriteoff.Name = "lupDefaultWriteoff"
        Me.lupDefaultWriteoff.NominalCodeSplit = Nothing
        Me.lupDefaultWriteoff.ShowSplit = False
        Me.lupDefaultWriteoff.Size = New System.Drawing.Size(247, 25)
        Me.lupDefaultWriteoff.SplitChecksumAmount = 0.0R
        Me.lupDefaultWriteoff.TabIndex = 105
        Me.lupDefaultWriteoff.TextField = "[PLEASE SELECT]"
        Me.lupDefaultWriteoff.Value = ""
        Me.lupDefaultWriteoff.VatCodeSplit = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(63, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "Default writeoff a/c"
        '
        'lupDefaultFees
        '
        Me.lupDefaultFees.AmountSplit = Nothing
        Me.lupDefaultFees.ForceSplit = False
        Me.lupDefaultFees.IsLocked = False
        Me.lupDefaultFees.IsSplit = False
        Me.lupDefaultFees.Location = New System.Drawing.Point(173, 66)
        Me.lupDefaultFees.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupDefaultFees.Name = "lupDefaultFees"
        Me.lupDefaultFees.NominalCodeSplit = Nothing
        Me.lupDefaultFees.ShowSplit = False
        Me.lupDefaultFees.Size = New System.Drawing.Size(247, 25)
        Me.lupDefaultFees.SplitChecksumAmount = 0.0R
        Me.lupDefaultFees.TabIndex = 103
        Me.lupDefaultFees.TextField = "[PLEASE SELECT]"
        Me.lupDefaultFees.Value = ""
        Me.lupDefaultFees.VatCodeSplit = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(63, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Default Fees a/c"
        '
        'lupDefaultBank
        '
        Me.lupDefaultBank.AmountSplit = Nothing
        Me.lupDefaultBank.ForceSplit = False
        Me.lupDefaultBank.IsLocked = False
        Me.lupDefaultBank.IsSplit = False
        Me.lupDefaultBank.Location = New System.Drawing.Point(173, 35)
        Me.lupDefaultBank.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupDefaultBank.Name = "lupDefaultBank"
        Me.lupDefaultBank.NominalCodeSplit = Nothing
        Me.lupDefaultBank.ShowSplit = False
        Me.lupDefaultBank.Size = New System.Drawing.Size(247, 25)
        Me.lupDefaultBank.SplitChecksumAmount = 0.0R
        Me.lupDefaultBank.TabIndex = 101
        Me.lupDefaultBank.TextField = "[PLEASE SELECT]"
        Me.lupDefaultBank.Value = ""
        Me.lupDefaultBank.VatCodeSplit = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(63, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "Office bank a/c"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nominal Ledger"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.dtePeriodEnd)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.dtePeriodStart)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.cur3rdPartyLimit)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.txtVatPurchases)
        Me.Panel2.Controls.Add(Me.txtVatSales)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.chkAllowUnpaidDisbs)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.lupDefaultFeeEarner)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(3, 193)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(539, 280)
        Me.Panel2.TabIndex = 35
        Me.Panel2.Tag = "3"
        '
        'dtePeriodEnd
        '
        Me.dtePeriodEnd.Location = New System.Drawing.Point(173, 222)
        Me.dtePeriodEnd.Name = "dtePeriodEnd"
        Me.dtePeriodEnd.Size = New System.Drawing.Size(194, 20)
        Me.dtePeriodEnd.TabIndex = 120
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(69, 222)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 13)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "Period end date"
        '
        'dtePeriodStart
        '
        Me.dtePeriodStart.Location = New System.Drawing.Point(173, 194)
        Me.dtePeriodStart.Name = "dtePeriodStart"
        Me.dtePeriodStart.Size = New System.Drawing.Size(194, 20)
        Me.dtePeriodStart.TabIndex = 117
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(69, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 13)
        Me.Label20.TabIndex = 118
        Me.Label20.Text = "Period start date"
        '
        'cur3rdPartyLimit
        '
        Me.cur3rdPartyLimit.bNudgeFix = False
        Me.cur3rdPartyLimit.IsReadOnly = False
        Me.cur3rdPartyLimit.Location = New System.Drawing.Point(181, 154)
        Me.cur3rdPartyLimit.Name = "cur3rdPartyLimit"
        Me.cur3rdPartyLimit.ShowForeignCurr = False
        Me.cur3rdPartyLimit.Size = New System.Drawing.Size(97, 20)
        Me.cur3rdPartyLimit.TabIndex = 115
        Me.cur3rdPartyLimit.Value = 0.0R
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(69, 154)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 13)
        Me.Label19.TabIndex = 116
        Me.Label19.Text = "3rd party return limit"
        '
        'txtVatPurchases
        '
        Me.txtVatPurchases.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVatPurchases.Location = New System.Drawing.Point(253, 128)
        Me.txtVatPurchases.MaxLength = 1
        Me.txtVatPurchases.Name = "txtVatPurchases"
        Me.txtVatPurchases.Size = New System.Drawing.Size(25, 20)
        Me.txtVatPurchases.TabIndex = 114
        '
        'txtVatSales
        '
        Me.txtVatSales.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVatSales.Location = New System.Drawing.Point(253, 97)
        Me.txtVatSales.MaxLength = 1
        Me.txtVatSales.Name = "txtVatSales"
        Me.txtVatSales.Size = New System.Drawing.Size(25, 20)
        Me.txtVatSales.TabIndex = 113
        '
        'txtClientRepDefaultClientAc
        '
        Me.txtClientRepDefaultClientAc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClientRepDefaultClientAc.Location = New System.Drawing.Point(203, 141)
        Me.txtClientRepDefaultClientAc.MaxLength = 2
        Me.txtClientRepDefaultClientAc.Name = "txtClientRepDefaultClientAc"
        Me.txtClientRepDefaultClientAc.Size = New System.Drawing.Size(30, 25)
        Me.txtClientRepDefaultClientAc.TabIndex = 113
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(66, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 13)
        Me.Label18.TabIndex = 112
        Me.Label18.Text = "Vat Accounting method (purchases)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(66, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(151, 13)
        Me.Label16.TabIndex = 111
        Me.Label16.Text = "Vat Accounting method (sales)"
        '
        'chkAllowUnpaidDisbs
        '
        Me.chkAllowUnpaidDisbs.AutoSize = True
        Me.chkAllowUnpaidDisbs.Location = New System.Drawing.Point(66, 65)
        Me.chkAllowUnpaidDisbs.Name = "chkAllowUnpaidDisbs"
        Me.chkAllowUnpaidDisbs.Size = New System.Drawing.Size(156, 17)
        Me.chkAllowUnpaidDisbs.TabIndex = 110
        Me.chkAllowUnpaidDisbs.Text = "Allow unpaid disbursements"
        Me.chkAllowUnpaidDisbs.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "Default Fee earner"
        '
        'lupDefaultFeeEarner
        '
        Me.lupDefaultFeeEarner.AmountSplit = Nothing
        Me.lupDefaultFeeEarner.ForceSplit = False
        Me.lupDefaultFeeEarner.IsLocked = False
        Me.lupDefaultFeeEarner.IsSplit = False
        Me.lupDefaultFeeEarner.Location = New System.Drawing.Point(173, 31)
        Me.lupDefaultFeeEarner.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupDefaultFeeEarner.Name = "lupDefaultFeeEarner"
        Me.lupDefaultFeeEarner.NominalCodeSplit = Nothing
        Me.lupDefaultFeeEarner.ShowSplit = False
        Me.lupDefaultFeeEarner.Size = New System.Drawing.Size(254, 25)
        Me.lupDefaultFeeEarner.SplitChecksumAmount = 0.0R
        Me.lupDefaultFeeEarner.TabIndex = 16
        Me.lupDefaultFeeEarner.TextField = "[PLEASE SELECT]"
        Me.lupDefaultFeeEarner.Value = ""
        Me.lupDefaultFeeEarner.VatCodeSplit = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Office Account"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.chkAllowOverdrawnClient)
        Me.Panel3.Controls.Add(Me.lupDefaultClientAc)
        Me.Panel3.Controls.Add(Me.lupClientRepDefaultBankAc)
        Me.Panel3.Controls.Add(Me.txtClientRepDefaultClientAc)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Location = New System.Drawing.Point(3, 479)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(539, 178)
        Me.Panel3.TabIndex = 36
        Me.Panel3.Tag = "4"
        '
        'chkAllowOverdrawnClient
        '
        Me.chkAllowOverdrawnClient.AutoSize = True
        Me.chkAllowOverdrawnClient.Location = New System.Drawing.Point(66, 67)
        Me.chkAllowOverdrawnClient.Name = "chkAllowOverdrawnClient"
        Me.chkAllowOverdrawnClient.Size = New System.Drawing.Size(151, 17)
        Me.chkAllowOverdrawnClient.TabIndex = 111
        Me.chkAllowOverdrawnClient.Text = "Allow overdrawn bank a/c"
        Me.chkAllowOverdrawnClient.UseVisualStyleBackColor = True
        '
        'lupDefaultClientAc
        '
        Me.lupDefaultClientAc.AmountSplit = Nothing
        Me.lupDefaultClientAc.ForceSplit = False
        Me.lupDefaultClientAc.IsLocked = False
        Me.lupDefaultClientAc.IsSplit = False
        Me.lupDefaultClientAc.Location = New System.Drawing.Point(203, 30)
        Me.lupDefaultClientAc.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupDefaultClientAc.Name = "lupDefaultClientAc"
        Me.lupDefaultClientAc.NominalCodeSplit = Nothing
        Me.lupDefaultClientAc.ShowSplit = False
        Me.lupDefaultClientAc.Size = New System.Drawing.Size(230, 26)
        Me.lupDefaultClientAc.SplitChecksumAmount = 0.0R
        Me.lupDefaultClientAc.TabIndex = 87
        Me.lupDefaultClientAc.TextField = "[PLEASE SELECT]"
        Me.lupDefaultClientAc.Value = ""
        Me.lupDefaultClientAc.VatCodeSplit = Nothing
        '
        'lupClientRepDefaultBankAc
        '
        Me.lupClientRepDefaultBankAc.AmountSplit = Nothing
        Me.lupClientRepDefaultBankAc.ForceSplit = False
        Me.lupClientRepDefaultBankAc.IsLocked = False
        Me.lupClientRepDefaultBankAc.IsSplit = False
        Me.lupClientRepDefaultBankAc.Location = New System.Drawing.Point(203, 104)
        Me.lupClientRepDefaultBankAc.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupClientRepDefaultBankAc.Name = "lupClientRepDefaultBankAc"
        Me.lupClientRepDefaultBankAc.NominalCodeSplit = Nothing
        Me.lupClientRepDefaultBankAc.ShowSplit = False
        Me.lupClientRepDefaultBankAc.Size = New System.Drawing.Size(230, 26)
        Me.lupClientRepDefaultBankAc.SplitChecksumAmount = 0.0R
        Me.lupClientRepDefaultBankAc.TabIndex = 89
        Me.lupClientRepDefaultBankAc.TextField = "[PLEASE SELECT]"
        Me.lupClientRepDefaultBankAc.Value = ""
        Me.lupClientRepDefaultBankAc.VatCodeSplit = Nothing
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(63, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 13)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "Current 1 a/c"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Client Account"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(63, 107)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 13)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "Reports Default Bank a/c"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(63, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 13)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "Reports Default Client a/c"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(240, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 13)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "C1, C2, D1 or D2"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.chkSendErrors)
        Me.Panel4.Controls.Add(Me.chkAllowControlAcReconciliation)
        Me.Panel4.Controls.Add(Me.chkShowDetailedClientBalReport)
        Me.Panel4.Controls.Add(Me.chkShowClientOfficeBals)
        Me.Panel4.Controls.Add(Me.chkMatterSelectByRef)
        Me.Panel4.Controls.Add(Me.chkPromptSuppRemit)
        Me.Panel4.Controls.Add(Me.txtArchivePeriod)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.txtLinkStatus)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(3, 626)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(539, 259)
        Me.Panel4.TabIndex = 37
        Me.Panel4.Tag = "5"
        '
        'chkSendErrors
        '
        Me.chkSendErrors.AutoSize = True
        Me.chkSendErrors.Location = New System.Drawing.Point(66, 215)
        Me.chkSendErrors.Name = "chkSendErrors"
        Me.chkSendErrors.Size = New System.Drawing.Size(273, 17)
        Me.chkSendErrors.TabIndex = 118
        Me.chkSendErrors.Text = "Automatically send details of errors to Pribetia Software"
        Me.chkSendErrors.UseVisualStyleBackColor = True
        '
        'chkAllowControlAcReconciliation
        '
        Me.chkAllowControlAcReconciliation.AutoSize = True
        Me.chkAllowControlAcReconciliation.Location = New System.Drawing.Point(66, 192)
        Me.chkAllowControlAcReconciliation.Name = "chkAllowControlAcReconciliation"
        Me.chkAllowControlAcReconciliation.Size = New System.Drawing.Size(171, 17)
        Me.chkAllowControlAcReconciliation.TabIndex = 117
        Me.chkAllowControlAcReconciliation.Text = "Allow control a/c reconciliation"
        Me.chkAllowControlAcReconciliation.UseVisualStyleBackColor = True
        '
        'chkShowDetailedClientBalReport
        '
        Me.chkShowDetailedClientBalReport.AutoSize = True
        Me.chkShowDetailedClientBalReport.Location = New System.Drawing.Point(66, 169)
        Me.chkShowDetailedClientBalReport.Name = "chkShowDetailedClientBalReport"
        Me.chkShowDetailedClientBalReport.Size = New System.Drawing.Size(168, 17)
        Me.chkShowDetailedClientBalReport.TabIndex = 116
        Me.chkShowDetailedClientBalReport.Text = "Show detailed client bal report"
        Me.chkShowDetailedClientBalReport.UseVisualStyleBackColor = True
        '
        'chkShowClientOfficeBals
        '
        Me.chkShowClientOfficeBals.AutoSize = True
        Me.chkShowClientOfficeBals.Location = New System.Drawing.Point(66, 146)
        Me.chkShowClientOfficeBals.Name = "chkShowClientOfficeBals"
        Me.chkShowClientOfficeBals.Size = New System.Drawing.Size(177, 17)
        Me.chkShowClientOfficeBals.TabIndex = 111
        Me.chkShowClientOfficeBals.Text = "Show client and office balances"
        Me.chkShowClientOfficeBals.UseVisualStyleBackColor = True
        '
        'chkMatterSelectByRef
        '
        Me.chkMatterSelectByRef.AutoSize = True
        Me.chkMatterSelectByRef.Location = New System.Drawing.Point(66, 123)
        Me.chkMatterSelectByRef.Name = "chkMatterSelectByRef"
        Me.chkMatterSelectByRef.Size = New System.Drawing.Size(135, 17)
        Me.chkMatterSelectByRef.TabIndex = 110
        Me.chkMatterSelectByRef.Text = "Matter selection by Ref"
        Me.chkMatterSelectByRef.UseVisualStyleBackColor = True
        '
        'chkPromptSuppRemit
        '
        Me.chkPromptSuppRemit.AutoSize = True
        Me.chkPromptSuppRemit.Location = New System.Drawing.Point(66, 99)
        Me.chkPromptSuppRemit.Name = "chkPromptSuppRemit"
        Me.chkPromptSuppRemit.Size = New System.Drawing.Size(165, 17)
        Me.chkPromptSuppRemit.TabIndex = 109
        Me.chkPromptSuppRemit.Text = "Prompt for supplier remittance"
        Me.chkPromptSuppRemit.UseVisualStyleBackColor = True
        '
        'txtArchivePeriod
        '
        Me.txtArchivePeriod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArchivePeriod.Location = New System.Drawing.Point(173, 59)
        Me.txtArchivePeriod.MaxLength = 10
        Me.txtArchivePeriod.Name = "txtArchivePeriod"
        Me.txtArchivePeriod.Size = New System.Drawing.Size(41, 20)
        Me.txtArchivePeriod.TabIndex = 108
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(63, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 13)
        Me.Label24.TabIndex = 107
        Me.Label24.Text = "Client archiving period"
        '
        'txtLinkStatus
        '
        Me.txtLinkStatus.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLinkStatus.Location = New System.Drawing.Point(173, 23)
        Me.txtLinkStatus.MaxLength = 10
        Me.txtLinkStatus.Name = "txtLinkStatus"
        Me.txtLinkStatus.Size = New System.Drawing.Size(25, 20)
        Me.txtLinkStatus.TabIndex = 106
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(63, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 13)
        Me.Label23.TabIndex = 105
        Me.Label23.Text = "Link status"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Miscellaneous"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.chkTimeLink)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Location = New System.Drawing.Point(3, 891)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(539, 86)
        Me.Panel5.TabIndex = 38
        Me.Panel5.Tag = "6"
        '
        'chkTimeLink
        '
        Me.chkTimeLink.AutoSize = True
        Me.chkTimeLink.Location = New System.Drawing.Point(20, 31)
        Me.chkTimeLink.Name = "chkTimeLink"
        Me.chkTimeLink.Size = New System.Drawing.Size(78, 17)
        Me.chkTimeLink.TabIndex = 15
        Me.chkTimeLink.Text = "Enable link"
        Me.chkTimeLink.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Time recording"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.pnlExtraDetails)
        Me.Panel6.Controls.Add(Me.chkExtraDetails)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Location = New System.Drawing.Point(3, 983)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(539, 441)
        Me.Panel6.TabIndex = 42
        Me.Panel6.Tag = "7"
        '
        'pnlExtraDetails
        '
        Me.pnlExtraDetails.Controls.Add(Me.btnMatterDetailsRemove)
        Me.pnlExtraDetails.Controls.Add(Me.btnMatterDetailsAdd)
        Me.pnlExtraDetails.Controls.Add(Me.Label27)
        Me.pnlExtraDetails.Controls.Add(Me.grdMatterExtraDetails)
        Me.pnlExtraDetails.Controls.Add(Me.btnClientDetailsRemove)
        Me.pnlExtraDetails.Controls.Add(Me.grdClientExtraDetails)
        Me.pnlExtraDetails.Controls.Add(Me.btnClientDetailsAdd)
        Me.pnlExtraDetails.Controls.Add(Me.Label26)
        Me.pnlExtraDetails.Enabled = False
        Me.pnlExtraDetails.Location = New System.Drawing.Point(20, 64)
        Me.pnlExtraDetails.Name = "pnlExtraDetails"
        Me.pnlExtraDetails.Size = New System.Drawing.Size(498, 364)
        Me.pnlExtraDetails.TabIndex = 37
        '
        'btnMatterDetailsRemove
        '
        Me.btnMatterDetailsRemove.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMatterDetailsRemove.Location = New System.Drawing.Point(348, 331)
        Me.btnMatterDetailsRemove.Name = "btnMatterDetailsRemove"
        Me.btnMatterDetailsRemove.Size = New System.Drawing.Size(58, 23)
        Me.btnMatterDetailsRemove.TabIndex = 52
        Me.btnMatterDetailsRemove.Text = "Remove"
        Me.btnMatterDetailsRemove.UseVisualStyleBackColor = True
        '
        'btnMatterDetailsAdd
        '
        Me.btnMatterDetailsAdd.Location = New System.Drawing.Point(284, 331)
        Me.btnMatterDetailsAdd.Name = "btnMatterDetailsAdd"
        Me.btnMatterDetailsAdd.Size = New System.Drawing.Size(58, 23)
        Me.btnMatterDetailsAdd.TabIndex = 51
        Me.btnMatterDetailsAdd.Text = "Add"
        Me.btnMatterDetailsAdd.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(14, 181)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(131, 15)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "Matter Extra Details"
        '
        'grdMatterExtraDetails
        '
        Me.grdMatterExtraDetails.AllowUserToAddRows = False
        Me.grdMatterExtraDetails.AllowUserToDeleteRows = False
        Me.grdMatterExtraDetails.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdMatterExtraDetails.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdMatterExtraDetails.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMatterExtraDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdMatterExtraDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMatterExtraDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.CaptionDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn1})
        Me.grdMatterExtraDetails.DataSource = Me.MATTEREXTRADETAILFIELDSBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdMatterExtraDetails.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdMatterExtraDetails.Location = New System.Drawing.Point(16, 202)
        Me.grdMatterExtraDetails.MultiSelect = False
        Me.grdMatterExtraDetails.Name = "grdMatterExtraDetails"
        Me.grdMatterExtraDetails.ReadOnly = True
        Me.grdMatterExtraDetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMatterExtraDetails.Size = New System.Drawing.Size(390, 123)
        Me.grdMatterExtraDetails.TabIndex = 49
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CaptionDataGridViewTextBoxColumn1
        '
        Me.CaptionDataGridViewTextBoxColumn1.DataPropertyName = "Caption"
        Me.CaptionDataGridViewTextBoxColumn1.HeaderText = "Caption"
        Me.CaptionDataGridViewTextBoxColumn1.Name = "CaptionDataGridViewTextBoxColumn1"
        Me.CaptionDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "FieldType"
        Me.DataGridViewTextBoxColumn1.HeaderText = "FieldType"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MATTEREXTRADETAILFIELDSBindingSource
        '
        Me.MATTEREXTRADETAILFIELDSBindingSource.DataMember = "MATTEREXTRADETAILFIELDS"
        Me.MATTEREXTRADETAILFIELDSBindingSource.DataSource = Me.DsMatterExtraDetailFields
        '
        'DsMatterExtraDetailFields
        '
        Me.DsMatterExtraDetailFields.DataSetName = "dsMatterExtraDetailFields"
        Me.DsMatterExtraDetailFields.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClientDetailsRemove
        '
        Me.btnClientDetailsRemove.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClientDetailsRemove.Location = New System.Drawing.Point(348, 145)
        Me.btnClientDetailsRemove.Name = "btnClientDetailsRemove"
        Me.btnClientDetailsRemove.Size = New System.Drawing.Size(58, 23)
        Me.btnClientDetailsRemove.TabIndex = 48
        Me.btnClientDetailsRemove.Text = "Remove"
        Me.btnClientDetailsRemove.UseVisualStyleBackColor = True
        '
        'grdClientExtraDetails
        '
        Me.grdClientExtraDetails.AllowUserToAddRows = False
        Me.grdClientExtraDetails.AllowUserToDeleteRows = False
        Me.grdClientExtraDetails.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        Me.grdClientExtraDetails.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdClientExtraDetails.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClientExtraDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdClientExtraDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdClientExtraDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.CaptionDataGridViewTextBoxColumn, Me.FieldType})
        Me.grdClientExtraDetails.DataSource = Me.CLIENTEXTRADETAILFIELDSBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdClientExtraDetails.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdClientExtraDetails.Location = New System.Drawing.Point(17, 21)
        Me.grdClientExtraDetails.MultiSelect = False
        Me.grdClientExtraDetails.Name = "grdClientExtraDetails"
        Me.grdClientExtraDetails.ReadOnly = True
        Me.grdClientExtraDetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdClientExtraDetails.Size = New System.Drawing.Size(390, 117)
        Me.grdClientExtraDetails.TabIndex = 45
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CaptionDataGridViewTextBoxColumn
        '
        Me.CaptionDataGridViewTextBoxColumn.DataPropertyName = "Caption"
        Me.CaptionDataGridViewTextBoxColumn.HeaderText = "Caption"
        Me.CaptionDataGridViewTextBoxColumn.Name = "CaptionDataGridViewTextBoxColumn"
        Me.CaptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FieldType
        '
        Me.FieldType.DataPropertyName = "FieldType"
        Me.FieldType.HeaderText = "FieldType"
        Me.FieldType.Name = "FieldType"
        Me.FieldType.ReadOnly = True
        '
        'CLIENTEXTRADETAILFIELDSBindingSource
        '
        Me.CLIENTEXTRADETAILFIELDSBindingSource.DataMember = "CLIENTEXTRADETAILFIELDS"
        Me.CLIENTEXTRADETAILFIELDSBindingSource.DataSource = Me.DsClientExtraDetailFields
        '
        'DsClientExtraDetailFields
        '
        Me.DsClientExtraDetailFields.DataSetName = "dsClientExtraDetailFields"
        Me.DsClientExtraDetailFields.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClientDetailsAdd
        '
        Me.btnClientDetailsAdd.Location = New System.Drawing.Point(284, 145)
        Me.btnClientDetailsAdd.Name = "btnClientDetailsAdd"
        Me.btnClientDetailsAdd.Size = New System.Drawing.Size(58, 23)
        Me.btnClientDetailsAdd.TabIndex = 47
        Me.btnClientDetailsAdd.Text = "Add"
        Me.btnClientDetailsAdd.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 15)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "Client Extra Details"
        '
        'chkExtraDetails
        '
        Me.chkExtraDetails.AutoSize = True
        Me.chkExtraDetails.Location = New System.Drawing.Point(20, 32)
        Me.chkExtraDetails.Name = "chkExtraDetails"
        Me.chkExtraDetails.Size = New System.Drawing.Size(59, 17)
        Me.chkExtraDetails.TabIndex = 15
        Me.chkExtraDetails.Text = "Enable"
        Me.chkExtraDetails.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(199, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Client and Matter Extra Details"
        '
        'pnl1
        '
        Me.pnl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl1.Controls.Add(Me.txtAlternativeReports)
        Me.pnl1.Controls.Add(Me.Label22)
        Me.pnl1.Controls.Add(Me.txtClientChequeFormat)
        Me.pnl1.Controls.Add(Me.Label14)
        Me.pnl1.Controls.Add(Me.txtOfficeChequeFormat)
        Me.pnl1.Controls.Add(Me.Label13)
        Me.pnl1.Controls.Add(Me.txtStatementFormat)
        Me.pnl1.Controls.Add(Me.Label12)
        Me.pnl1.Controls.Add(Me.txtInvoiceFormat)
        Me.pnl1.Controls.Add(Me.Label11)
        Me.pnl1.Controls.Add(Me.txtLedgercardFormat)
        Me.pnl1.Controls.Add(Me.Label10)
        Me.pnl1.Controls.Add(Me.Stationery)
        Me.pnl1.Location = New System.Drawing.Point(3, 1430)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(539, 252)
        Me.pnl1.TabIndex = 32
        Me.pnl1.Tag = "1"
        Me.pnl1.Visible = False
        '
        'txtAlternativeReports
        '
        Me.txtAlternativeReports.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAlternativeReports.Location = New System.Drawing.Point(173, 189)
        Me.txtAlternativeReports.MaxLength = 1
        Me.txtAlternativeReports.Name = "txtAlternativeReports"
        Me.txtAlternativeReports.Size = New System.Drawing.Size(25, 20)
        Me.txtAlternativeReports.TabIndex = 114
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(63, 192)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 13)
        Me.Label22.TabIndex = 113
        Me.Label22.Text = "Alternative reports"
        '
        'txtClientChequeFormat
        '
        Me.txtClientChequeFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClientChequeFormat.Location = New System.Drawing.Point(173, 149)
        Me.txtClientChequeFormat.MaxLength = 1
        Me.txtClientChequeFormat.Name = "txtClientChequeFormat"
        Me.txtClientChequeFormat.Size = New System.Drawing.Size(25, 20)
        Me.txtClientChequeFormat.TabIndex = 112
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(63, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 13)
        Me.Label14.TabIndex = 111
        Me.Label14.Text = "Client cheque format"
        '
        'txtOfficeChequeFormat
        '
        Me.txtOfficeChequeFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOfficeChequeFormat.Location = New System.Drawing.Point(173, 123)
        Me.txtOfficeChequeFormat.MaxLength = 1
        Me.txtOfficeChequeFormat.Name = "txtOfficeChequeFormat"
        Me.txtOfficeChequeFormat.Size = New System.Drawing.Size(25, 20)
        Me.txtOfficeChequeFormat.TabIndex = 110
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(63, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 13)
        Me.Label13.TabIndex = 109
        Me.Label13.Text = "Office cheque format"
        '
        'txtStatementFormat
        '
        Me.txtStatementFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtStatementFormat.Location = New System.Drawing.Point(173, 83)
        Me.txtStatementFormat.MaxLength = 1
        Me.txtStatementFormat.Name = "txtStatementFormat"
        Me.txtStatementFormat.Size = New System.Drawing.Size(25, 20)
        Me.txtStatementFormat.TabIndex = 108
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(63, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 107
        Me.Label12.Text = "Statement Format"
        '
        'txtInvoiceFormat
        '
        Me.txtInvoiceFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtInvoiceFormat.Location = New System.Drawing.Point(173, 57)
        Me.txtInvoiceFormat.MaxLength = 1
        Me.txtInvoiceFormat.Name = "txtInvoiceFormat"
        Me.txtInvoiceFormat.Size = New System.Drawing.Size(25, 20)
        Me.txtInvoiceFormat.TabIndex = 106
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(63, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 105
        Me.Label11.Text = "Invoice Format"
        '
        'txtLedgercardFormat
        '
        Me.txtLedgercardFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLedgercardFormat.Location = New System.Drawing.Point(173, 31)
        Me.txtLedgercardFormat.MaxLength = 1
        Me.txtLedgercardFormat.Name = "txtLedgercardFormat"
        Me.txtLedgercardFormat.Size = New System.Drawing.Size(25, 20)
        Me.txtLedgercardFormat.TabIndex = 104
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(63, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "Ledger Card Format"
        '
        'Stationery
        '
        Me.Stationery.AutoSize = True
        Me.Stationery.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stationery.Location = New System.Drawing.Point(3, 0)
        Me.Stationery.Name = "Stationery"
        Me.Stationery.Size = New System.Drawing.Size(71, 15)
        Me.Stationery.TabIndex = 0
        Me.Stationery.Text = "Stationery"
        '
        'btnTest
        '
        Me.btnTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest.Location = New System.Drawing.Point(298, 455)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(75, 23)
        Me.btnTest.TabIndex = 33
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'MATTEREXTRADETAILFIELDSTableAdapter
        '
        Me.MATTEREXTRADETAILFIELDSTableAdapter.ClearBeforeFill = True
        '
        'CLIENTEXTRADETAILFIELDSTableAdapter
        '
        Me.CLIENTEXTRADETAILFIELDSTableAdapter.ClearBeforeFill = True
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 490)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.tvwCategories)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pribetia.NET Settings"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.pnlExtraDetails.ResumeLayout(False)
        Me.pnlExtraDetails.PerformLayout()
        CType(Me.grdMatterExtraDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATTEREXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMatterExtraDetailFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdClientExtraDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTEXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientExtraDetailFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl1.ResumeLayout(False)
        Me.pnl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents tvwCategories As System.Windows.Forms.TreeView
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents Stationery As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lupDefaultProfit As RalriTec.ctlLookup
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lupDefaultWriteoff As RalriTec.ctlLookup
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lupDefaultFees As RalriTec.ctlLookup
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lupDefaultBank As RalriTec.ctlLookup
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lupDefaultFeeEarner As RalriTec.ctlLookup
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lupDefaultClientAc As RalriTec.ctlLookup
    Friend WithEvents lupClientRepDefaultBankAc As RalriTec.ctlLookup
    Friend WithEvents txtClientRepDefaultClientAc As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtClientChequeFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtOfficeChequeFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtStatementFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLedgercardFormat As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkAllowUnpaidDisbs As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimeLink As System.Windows.Forms.CheckBox
    Friend WithEvents txtVatPurchases As System.Windows.Forms.TextBox
    Friend WithEvents txtVatSales As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cur3rdPartyLimit As RalriTec.ctlCurrencyBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAlternativeReports As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents dtePeriodEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents dtePeriodStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents chkAllowOverdrawnClient As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowClientOfficeBals As System.Windows.Forms.CheckBox
    Friend WithEvents chkMatterSelectByRef As System.Windows.Forms.CheckBox
    Friend WithEvents chkPromptSuppRemit As System.Windows.Forms.CheckBox
    Friend WithEvents txtArchivePeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtLinkStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DsClientExtraDetailFields As RalriTec.dsClientExtraDetailFields
    Friend WithEvents CLIENTEXTRADETAILFIELDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTEXTRADETAILFIELDSTableAdapter As RalriTec.dsClientExtraDetailFieldsTableAdapters.CLIENTEXTRADETAILFIELDSTableAdapter
    Friend WithEvents DsMatterExtraDetailFields As RalriTec.dsMatterExtraDetailFields
    Friend WithEvents MATTEREXTRADETAILFIELDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATTEREXTRADETAILFIELDSTableAdapter As RalriTec.dsMatterExtraDetailFieldsTableAdapters.MATTEREXTRADETAILFIELDSTableAdapter
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents chkShowDetailedClientBalReport As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowControlAcReconciliation As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents pnlExtraDetails As System.Windows.Forms.Panel
    Friend WithEvents btnMatterDetailsRemove As System.Windows.Forms.Button
    Friend WithEvents btnMatterDetailsAdd As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents grdMatterExtraDetails As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaptionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClientDetailsRemove As System.Windows.Forms.Button
    Friend WithEvents grdClientExtraDetails As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClientDetailsAdd As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents chkExtraDetails As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents chkSendErrors As System.Windows.Forms.CheckBox
End Class
