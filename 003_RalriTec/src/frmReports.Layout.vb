Partial Public Class frmReports

#Region "Form Designer Code"
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tvwReports = New System.Windows.Forms.TreeView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlClientExtraDetails = New System.Windows.Forms.Panel()
        Me.lstClientExtraDetailFields = New System.Windows.Forms.ListBox()
        Me.CLIENTEXTRADETAILFIELDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClentExtraDetailFields = New RalriTec.dsClentExtraDetailFields()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlMatterExtraDetails = New System.Windows.Forms.Panel()
        Me.lstMatterExtraDetailFields = New System.Windows.Forms.ListBox()
        Me.MATTEREXTRADETAILFIELDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMatterExtraDetails2 = New RalriTec.dsMatterExtraDetails2()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlClientRange = New System.Windows.Forms.Panel()
        Me.ctlToClient = New RalriTec.ctlLookupClient()
        Me.ctlFromClient = New RalriTec.ctlLookupClient()
        Me.txtToClient = New System.Windows.Forms.TextBox()
        Me.lblToClientCaption = New System.Windows.Forms.Label()
        Me.txtFromClient = New System.Windows.Forms.TextBox()
        Me.lblFromClientCaption = New System.Windows.Forms.Label()
        Me.pnlMatterRange = New System.Windows.Forms.Panel()
        Me.txtToMatter = New System.Windows.Forms.TextBox()
        Me.lblToMatterCaption = New System.Windows.Forms.Label()
        Me.txtFromMatter = New System.Windows.Forms.TextBox()
        Me.lblFromMatterCaption = New System.Windows.Forms.Label()
        Me.pnlDateRange = New System.Windows.Forms.Panel()
        Me.dteNToDate = New RalriTec.datebox()
        Me.dteNFromDate = New RalriTec.datebox()
        Me.dteToDate = New System.Windows.Forms.DateTimePicker()
        Me.dteFromDate = New System.Windows.Forms.DateTimePicker()
        Me.lblToDateCaption = New System.Windows.Forms.Label()
        Me.lblFromDateCaption = New System.Windows.Forms.Label()
        Me.pnlFeeEarnerRange = New System.Windows.Forms.Panel()
        Me.lupToFeeEarner = New RalriTec.ctlLookup()
        Me.lupFromFeeEarner = New RalriTec.ctlLookup()
        Me.lblToFeeEarnerCaption = New System.Windows.Forms.Label()
        Me.lblFromFeeEarnerCaption = New System.Windows.Forms.Label()
        Me.pnlSupplierRange = New System.Windows.Forms.Panel()
        Me.lupToSupplier = New RalriTec.ctlLookup()
        Me.lupFromSupplier = New RalriTec.ctlLookup()
        Me.lblToSupplierCaption = New System.Windows.Forms.Label()
        Me.lblFromSupplierCaption = New System.Windows.Forms.Label()
        Me.pnlRefRange = New System.Windows.Forms.Panel()
        Me.txtToRef = New System.Windows.Forms.TextBox()
        Me.txtFromRef = New System.Windows.Forms.TextBox()
        Me.lblToRefCaption = New System.Windows.Forms.Label()
        Me.lblFromRefCaption = New System.Windows.Forms.Label()
        Me.pnlAmountRange = New System.Windows.Forms.Panel()
        Me.curToAmount = New RalriTec.ctlCurrencyBox()
        Me.curFromAmount = New RalriTec.ctlCurrencyBox()
        Me.lblToAmountCaption = New System.Windows.Forms.Label()
        Me.lblFromAmountCaption = New System.Windows.Forms.Label()
        Me.pnlTransNoRange = New System.Windows.Forms.Panel()
        Me.txtToTransNo = New System.Windows.Forms.TextBox()
        Me.lblToTransNoCaption = New System.Windows.Forms.Label()
        Me.txtFromTransNo = New System.Windows.Forms.TextBox()
        Me.lblFromTransNoCaption = New System.Windows.Forms.Label()
        Me.pnlStaffRange = New System.Windows.Forms.Panel()
        Me.lupToStaff = New RalriTec.ctlLookup()
        Me.lupFromStaff = New RalriTec.ctlLookup()
        Me.lblToStaffCaption = New System.Windows.Forms.Label()
        Me.lblFromStaffCaption = New System.Windows.Forms.Label()
        Me.pnlClientType = New System.Windows.Forms.Panel()
        Me.lupClientType = New RalriTec.ctlLookup()
        Me.lblClientTypeCaption = New System.Windows.Forms.Label()
        Me.pnlMatterType = New System.Windows.Forms.Panel()
        Me.lupMatterType = New RalriTec.ctlLookup()
        Me.lblMatterTypeCaption = New System.Windows.Forms.Label()
        Me.pnlMatterSubtype = New System.Windows.Forms.Panel()
        Me.lupMatterSubtype = New RalriTec.ctlLookup()
        Me.lblMatterSubtypeCaption = New System.Windows.Forms.Label()
        Me.pnlOutlayAnalysis = New System.Windows.Forms.Panel()
        Me.lupOutlayAnalysis = New RalriTec.ctlLookup()
        Me.lblOutlayAnalysisCaption = New System.Windows.Forms.Label()
        Me.pnlBankAccount = New System.Windows.Forms.Panel()
        Me.lupBankAccount = New RalriTec.ctlLookup()
        Me.lblBankAccountCaption = New System.Windows.Forms.Label()
        Me.pnlNominalCat = New System.Windows.Forms.Panel()
        Me.lupNominalCat = New RalriTec.ctlLookup()
        Me.lblNominalCatCaption = New System.Windows.Forms.Label()
        Me.pnlFeeEarner = New System.Windows.Forms.Panel()
        Me.lupFeeEarner = New RalriTec.ctlLookup()
        Me.lblFeeEarner = New System.Windows.Forms.Label()
        Me.pnlStaff = New System.Windows.Forms.Panel()
        Me.lupStaff = New RalriTec.ctlLookup()
        Me.lblStaffCaption = New System.Windows.Forms.Label()
        Me.pnlNominal = New System.Windows.Forms.Panel()
        Me.lupNominal = New RalriTec.ctlLookup()
        Me.lblNominalCaption = New System.Windows.Forms.Label()
        Me.pnlSupplier = New System.Windows.Forms.Panel()
        Me.lupSupplier = New RalriTec.ctlLookup()
        Me.lblSupplier = New System.Windows.Forms.Label()
        Me.pnlSortby = New System.Windows.Forms.Panel()
        Me.radSortby3 = New System.Windows.Forms.RadioButton()
        Me.radSortby2 = New System.Windows.Forms.RadioButton()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.radSortby1 = New System.Windows.Forms.RadioButton()
        Me.pnlGroupby = New System.Windows.Forms.Panel()
        Me.radGroupby2 = New System.Windows.Forms.RadioButton()
        Me.lblGroupby = New System.Windows.Forms.Label()
        Me.radGroupby1 = New System.Windows.Forms.RadioButton()
        Me.pnlCutoffLimit = New System.Windows.Forms.Panel()
        Me.txtCutoffLimit = New System.Windows.Forms.TextBox()
        Me.lblCutoffLimitCaption = New System.Windows.Forms.Label()
        Me.pnlBudgetMthNo = New System.Windows.Forms.Panel()
        Me.txtBudgetMthNo = New System.Windows.Forms.TextBox()
        Me.lblBudgetMthNoCaption = New System.Windows.Forms.Label()
        Me.pnlYEPractice = New System.Windows.Forms.Panel()
        Me.dteYEPractice = New System.Windows.Forms.DateTimePicker()
        Me.lblYEPracticeCaption = New System.Windows.Forms.Label()
        Me.pnlCheck1 = New System.Windows.Forms.Panel()
        Me.chkCheck1 = New System.Windows.Forms.CheckBox()
        Me.pnlCheck2 = New System.Windows.Forms.Panel()
        Me.chkCheck2 = New System.Windows.Forms.CheckBox()
        Me.pnlCheck3 = New System.Windows.Forms.Panel()
        Me.chkCheck3 = New System.Windows.Forms.CheckBox()
        Me.pnlRad1 = New System.Windows.Forms.Panel()
        Me.Rad1Caption3 = New System.Windows.Forms.RadioButton()
        Me.Rad1Caption2 = New System.Windows.Forms.RadioButton()
        Me.lblRad1Heading = New System.Windows.Forms.Label()
        Me.Rad1Caption1 = New System.Windows.Forms.RadioButton()
        Me.pnlRad2 = New System.Windows.Forms.Panel()
        Me.Rad2Caption3 = New System.Windows.Forms.RadioButton()
        Me.Rad2Caption2 = New System.Windows.Forms.RadioButton()
        Me.lblRad2Heading = New System.Windows.Forms.Label()
        Me.Rad2Caption1 = New System.Windows.Forms.RadioButton()
        Me.pnlRad3 = New System.Windows.Forms.Panel()
        Me.Rad3Caption3 = New System.Windows.Forms.RadioButton()
        Me.Rad3Caption2 = New System.Windows.Forms.RadioButton()
        Me.lblRad3Heading = New System.Windows.Forms.Label()
        Me.Rad3Caption1 = New System.Windows.Forms.RadioButton()
        Me.pnlNominalRange = New System.Windows.Forms.Panel()
        Me.lupToNominal = New RalriTec.ctlLookup()
        Me.lblToNominalCaption = New System.Windows.Forms.Label()
        Me.lupFromNominal = New RalriTec.ctlLookup()
        Me.lblFromNominalCaption = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.CLIENTEXTRADETAILFIELDSTableAdapter = New RalriTec.dsClentExtraDetailFieldsTableAdapters.CLIENTEXTRADETAILFIELDSTableAdapter()
        Me.MATTEREXTRADETAILFIELDSTableAdapter = New RalriTec.dsMatterExtraDetails2TableAdapters.MATTEREXTRADETAILFIELDSTableAdapter()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.pnlClientExtraDetails.SuspendLayout()
        CType(Me.CLIENTEXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClentExtraDetailFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMatterExtraDetails.SuspendLayout()
        CType(Me.MATTEREXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMatterExtraDetails2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClientRange.SuspendLayout()
        Me.pnlMatterRange.SuspendLayout()
        Me.pnlDateRange.SuspendLayout()
        Me.pnlFeeEarnerRange.SuspendLayout()
        Me.pnlSupplierRange.SuspendLayout()
        Me.pnlRefRange.SuspendLayout()
        Me.pnlAmountRange.SuspendLayout()
        Me.pnlTransNoRange.SuspendLayout()
        Me.pnlStaffRange.SuspendLayout()
        Me.pnlClientType.SuspendLayout()
        Me.pnlMatterType.SuspendLayout()
        Me.pnlMatterSubtype.SuspendLayout()
        Me.pnlOutlayAnalysis.SuspendLayout()
        Me.pnlBankAccount.SuspendLayout()
        Me.pnlNominalCat.SuspendLayout()
        Me.pnlFeeEarner.SuspendLayout()
        Me.pnlStaff.SuspendLayout()
        Me.pnlNominal.SuspendLayout()
        Me.pnlSupplier.SuspendLayout()
        Me.pnlSortby.SuspendLayout()
        Me.pnlGroupby.SuspendLayout()
        Me.pnlCutoffLimit.SuspendLayout()
        Me.pnlBudgetMthNo.SuspendLayout()
        Me.pnlYEPractice.SuspendLayout()
        Me.pnlCheck1.SuspendLayout()
        Me.pnlCheck2.SuspendLayout()
        Me.pnlCheck3.SuspendLayout()
        Me.pnlRad1.SuspendLayout()
        Me.pnlRad2.SuspendLayout()
        Me.pnlRad3.SuspendLayout()
        Me.pnlNominalRange.SuspendLayout()
        Me.SuspendLayout()
        '
        'tvwReports
        '
        Me.tvwReports.HideSelection = False
        Me.tvwReports.Location = New System.Drawing.Point(12, 12)
        Me.tvwReports.Name = "tvwReports"
        Me.tvwReports.Size = New System.Drawing.Size(240, 523)
        Me.tvwReports.TabIndex = 31
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlClientExtraDetails)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlMatterExtraDetails)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlClientRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlMatterRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlDateRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlFeeEarnerRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlSupplierRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRefRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlAmountRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlTransNoRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlStaffRange)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlClientType)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlMatterType)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlMatterSubtype)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlOutlayAnalysis)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlBankAccount)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlNominalCat)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlFeeEarner)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlStaff)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlNominal)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlSupplier)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlSortby)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlGroupby)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlCutoffLimit)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlBudgetMthNo)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlYEPractice)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlCheck1)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlCheck2)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlCheck3)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRad1)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRad2)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRad3)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlNominalRange)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(258, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(425, 494)
        Me.FlowLayoutPanel1.TabIndex = 32
        '
        'pnlClientExtraDetails
        '
        Me.pnlClientExtraDetails.Controls.Add(Me.lstClientExtraDetailFields)
        Me.pnlClientExtraDetails.Controls.Add(Me.Label1)
        Me.pnlClientExtraDetails.Location = New System.Drawing.Point(3, 3)
        Me.pnlClientExtraDetails.Name = "pnlClientExtraDetails"
        Me.pnlClientExtraDetails.Size = New System.Drawing.Size(388, 130)
        Me.pnlClientExtraDetails.TabIndex = 38
        Me.pnlClientExtraDetails.Visible = False
        '
        'lstClientExtraDetailFields
        '
        Me.lstClientExtraDetailFields.DataSource = Me.CLIENTEXTRADETAILFIELDSBindingSource
        Me.lstClientExtraDetailFields.DisplayMember = "Caption"
        Me.lstClientExtraDetailFields.FormattingEnabled = True
        Me.lstClientExtraDetailFields.Location = New System.Drawing.Point(11, 19)
        Me.lstClientExtraDetailFields.Name = "lstClientExtraDetailFields"
        Me.lstClientExtraDetailFields.Size = New System.Drawing.Size(120, 95)
        Me.lstClientExtraDetailFields.TabIndex = 85
        Me.lstClientExtraDetailFields.ValueMember = "ID"
        '
        'CLIENTEXTRADETAILFIELDSBindingSource
        '
        Me.CLIENTEXTRADETAILFIELDSBindingSource.DataMember = "CLIENTEXTRADETAILFIELDS"
        Me.CLIENTEXTRADETAILFIELDSBindingSource.DataSource = Me.DsClentExtraDetailFields
        '
        'DsClentExtraDetailFields
        '
        Me.DsClentExtraDetailFields.DataSetName = "dsClentExtraDetailFields"
        Me.DsClentExtraDetailFields.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Client Extra Detail Fields"
        '
        'pnlMatterExtraDetails
        '
        Me.pnlMatterExtraDetails.Controls.Add(Me.lstMatterExtraDetailFields)
        Me.pnlMatterExtraDetails.Controls.Add(Me.Label2)
        Me.pnlMatterExtraDetails.Location = New System.Drawing.Point(3, 139)
        Me.pnlMatterExtraDetails.Name = "pnlMatterExtraDetails"
        Me.pnlMatterExtraDetails.Size = New System.Drawing.Size(388, 130)
        Me.pnlMatterExtraDetails.TabIndex = 39
        Me.pnlMatterExtraDetails.Visible = False
        '
        'lstMatterExtraDetailFields
        '
        Me.lstMatterExtraDetailFields.DataSource = Me.MATTEREXTRADETAILFIELDSBindingSource
        Me.lstMatterExtraDetailFields.DisplayMember = "Caption"
        Me.lstMatterExtraDetailFields.FormattingEnabled = True
        Me.lstMatterExtraDetailFields.Location = New System.Drawing.Point(11, 19)
        Me.lstMatterExtraDetailFields.Name = "lstMatterExtraDetailFields"
        Me.lstMatterExtraDetailFields.Size = New System.Drawing.Size(120, 95)
        Me.lstMatterExtraDetailFields.TabIndex = 85
        Me.lstMatterExtraDetailFields.ValueMember = "ID"
        '
        'MATTEREXTRADETAILFIELDSBindingSource
        '
        Me.MATTEREXTRADETAILFIELDSBindingSource.DataMember = "MATTEREXTRADETAILFIELDS"
        Me.MATTEREXTRADETAILFIELDSBindingSource.DataSource = Me.DsMatterExtraDetails2
        '
        'DsMatterExtraDetails2
        '
        Me.DsMatterExtraDetails2.DataSetName = "dsMatterExtraDetails2"
        Me.DsMatterExtraDetails2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Matter Extra Detail Fields"
        '
        'pnlClientRange
        '
        Me.pnlClientRange.Controls.Add(Me.ctlToClient)
        Me.pnlClientRange.Controls.Add(Me.ctlFromClient)
        Me.pnlClientRange.Controls.Add(Me.txtToClient)
        Me.pnlClientRange.Controls.Add(Me.lblToClientCaption)
        Me.pnlClientRange.Controls.Add(Me.txtFromClient)
        Me.pnlClientRange.Controls.Add(Me.lblFromClientCaption)
        Me.pnlClientRange.Location = New System.Drawing.Point(3, 275)
        Me.pnlClientRange.Name = "pnlClientRange"
        Me.pnlClientRange.Size = New System.Drawing.Size(388, 60)
        Me.pnlClientRange.TabIndex = 0
        Me.pnlClientRange.Visible = False
        '
        'ctlToClient
        '
        Me.ctlToClient.Client = Nothing
        Me.ctlToClient.Location = New System.Drawing.Point(102, 25)
        Me.ctlToClient.Name = "ctlToClient"
        Me.ctlToClient.Size = New System.Drawing.Size(252, 32)
        Me.ctlToClient.TabIndex = 83
        '
        'ctlFromClient
        '
        Me.ctlFromClient.Client = Nothing
        Me.ctlFromClient.Location = New System.Drawing.Point(102, 3)
        Me.ctlFromClient.Name = "ctlFromClient"
        Me.ctlFromClient.Size = New System.Drawing.Size(252, 32)
        Me.ctlFromClient.TabIndex = 82
        '
        'txtToClient
        '
        Me.txtToClient.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtToClient.Location = New System.Drawing.Point(70, 25)
        Me.txtToClient.MaxLength = 10
        Me.txtToClient.Name = "txtToClient"
        Me.txtToClient.Size = New System.Drawing.Size(57, 20)
        Me.txtToClient.TabIndex = 81
        Me.txtToClient.Visible = False
        '
        'lblToClientCaption
        '
        Me.lblToClientCaption.AutoSize = True
        Me.lblToClientCaption.Location = New System.Drawing.Point(6, 28)
        Me.lblToClientCaption.Name = "lblToClientCaption"
        Me.lblToClientCaption.Size = New System.Drawing.Size(59, 13)
        Me.lblToClientCaption.TabIndex = 80
        Me.lblToClientCaption.Text = "From Client"
        '
        'txtFromClient
        '
        Me.txtFromClient.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFromClient.Location = New System.Drawing.Point(70, 3)
        Me.txtFromClient.MaxLength = 10
        Me.txtFromClient.Name = "txtFromClient"
        Me.txtFromClient.Size = New System.Drawing.Size(57, 20)
        Me.txtFromClient.TabIndex = 78
        Me.txtFromClient.Visible = False
        '
        'lblFromClientCaption
        '
        Me.lblFromClientCaption.AutoSize = True
        Me.lblFromClientCaption.Location = New System.Drawing.Point(6, 6)
        Me.lblFromClientCaption.Name = "lblFromClientCaption"
        Me.lblFromClientCaption.Size = New System.Drawing.Size(59, 13)
        Me.lblFromClientCaption.TabIndex = 79
        Me.lblFromClientCaption.Text = "From Client"
        '
        'pnlMatterRange
        '
        Me.pnlMatterRange.Controls.Add(Me.txtToMatter)
        Me.pnlMatterRange.Controls.Add(Me.lblToMatterCaption)
        Me.pnlMatterRange.Controls.Add(Me.txtFromMatter)
        Me.pnlMatterRange.Controls.Add(Me.lblFromMatterCaption)
        Me.pnlMatterRange.Location = New System.Drawing.Point(3, 341)
        Me.pnlMatterRange.Name = "pnlMatterRange"
        Me.pnlMatterRange.Size = New System.Drawing.Size(388, 66)
        Me.pnlMatterRange.TabIndex = 1
        Me.pnlMatterRange.Visible = False
        '
        'txtToMatter
        '
        Me.txtToMatter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtToMatter.Location = New System.Drawing.Point(102, 28)
        Me.txtToMatter.MaxLength = 10
        Me.txtToMatter.Name = "txtToMatter"
        Me.txtToMatter.Size = New System.Drawing.Size(150, 20)
        Me.txtToMatter.TabIndex = 85
        '
        'lblToMatterCaption
        '
        Me.lblToMatterCaption.AutoSize = True
        Me.lblToMatterCaption.Location = New System.Drawing.Point(6, 31)
        Me.lblToMatterCaption.Name = "lblToMatterCaption"
        Me.lblToMatterCaption.Size = New System.Drawing.Size(53, 13)
        Me.lblToMatterCaption.TabIndex = 84
        Me.lblToMatterCaption.Text = "To Matter"
        '
        'txtFromMatter
        '
        Me.txtFromMatter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFromMatter.Location = New System.Drawing.Point(102, 6)
        Me.txtFromMatter.MaxLength = 10
        Me.txtFromMatter.Name = "txtFromMatter"
        Me.txtFromMatter.Size = New System.Drawing.Size(150, 20)
        Me.txtFromMatter.TabIndex = 82
        '
        'lblFromMatterCaption
        '
        Me.lblFromMatterCaption.AutoSize = True
        Me.lblFromMatterCaption.Location = New System.Drawing.Point(7, 9)
        Me.lblFromMatterCaption.Name = "lblFromMatterCaption"
        Me.lblFromMatterCaption.Size = New System.Drawing.Size(63, 13)
        Me.lblFromMatterCaption.TabIndex = 83
        Me.lblFromMatterCaption.Text = "From Matter"
        '
        'pnlDateRange
        '
        Me.pnlDateRange.Controls.Add(Me.dteNToDate)
        Me.pnlDateRange.Controls.Add(Me.dteNFromDate)
        Me.pnlDateRange.Controls.Add(Me.dteToDate)
        Me.pnlDateRange.Controls.Add(Me.dteFromDate)
        Me.pnlDateRange.Controls.Add(Me.lblToDateCaption)
        Me.pnlDateRange.Controls.Add(Me.lblFromDateCaption)
        Me.pnlDateRange.Location = New System.Drawing.Point(3, 413)
        Me.pnlDateRange.Name = "pnlDateRange"
        Me.pnlDateRange.Size = New System.Drawing.Size(388, 66)
        Me.pnlDateRange.TabIndex = 12
        Me.pnlDateRange.Visible = False
        '
        'dteNToDate
        '
        Me.dteNToDate.bValidateRange = False
        Me.dteNToDate.DateValue = New Date(2050, 1, 1, 0, 0, 0, 0)
        Me.dteNToDate.HighNull = True
        Me.dteNToDate.InitToNull = True
        Me.dteNToDate.IsNullValue = True
        Me.dteNToDate.Location = New System.Drawing.Point(136, 28)
        Me.dteNToDate.Name = "dteNToDate"
        Me.dteNToDate.Size = New System.Drawing.Size(210, 28)
        Me.dteNToDate.TabIndex = 89
        '
        'dteNFromDate
        '
        Me.dteNFromDate.bValidateRange = False
        Me.dteNFromDate.DateValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dteNFromDate.HighNull = False
        Me.dteNFromDate.InitToNull = True
        Me.dteNFromDate.IsNullValue = True
        Me.dteNFromDate.Location = New System.Drawing.Point(136, 3)
        Me.dteNFromDate.Name = "dteNFromDate"
        Me.dteNFromDate.Size = New System.Drawing.Size(210, 28)
        Me.dteNFromDate.TabIndex = 88
        '
        'dteToDate
        '
        Me.dteToDate.Location = New System.Drawing.Point(134, 28)
        Me.dteToDate.Name = "dteToDate"
        Me.dteToDate.Size = New System.Drawing.Size(33, 20)
        Me.dteToDate.TabIndex = 87
        Me.dteToDate.Visible = False
        '
        'dteFromDate
        '
        Me.dteFromDate.Location = New System.Drawing.Point(134, 3)
        Me.dteFromDate.Name = "dteFromDate"
        Me.dteFromDate.Size = New System.Drawing.Size(33, 20)
        Me.dteFromDate.TabIndex = 86
        Me.dteFromDate.Visible = False
        '
        'lblToDateCaption
        '
        Me.lblToDateCaption.AutoSize = True
        Me.lblToDateCaption.Location = New System.Drawing.Point(7, 32)
        Me.lblToDateCaption.Name = "lblToDateCaption"
        Me.lblToDateCaption.Size = New System.Drawing.Size(44, 13)
        Me.lblToDateCaption.TabIndex = 84
        Me.lblToDateCaption.Text = "To date"
        '
        'lblFromDateCaption
        '
        Me.lblFromDateCaption.AutoSize = True
        Me.lblFromDateCaption.Location = New System.Drawing.Point(7, 7)
        Me.lblFromDateCaption.Name = "lblFromDateCaption"
        Me.lblFromDateCaption.Size = New System.Drawing.Size(54, 13)
        Me.lblFromDateCaption.TabIndex = 83
        Me.lblFromDateCaption.Text = "From date"
        '
        'pnlFeeEarnerRange
        '
        Me.pnlFeeEarnerRange.Controls.Add(Me.lupToFeeEarner)
        Me.pnlFeeEarnerRange.Controls.Add(Me.lupFromFeeEarner)
        Me.pnlFeeEarnerRange.Controls.Add(Me.lblToFeeEarnerCaption)
        Me.pnlFeeEarnerRange.Controls.Add(Me.lblFromFeeEarnerCaption)
        Me.pnlFeeEarnerRange.Location = New System.Drawing.Point(3, 485)
        Me.pnlFeeEarnerRange.Name = "pnlFeeEarnerRange"
        Me.pnlFeeEarnerRange.Size = New System.Drawing.Size(388, 69)
        Me.pnlFeeEarnerRange.TabIndex = 3
        Me.pnlFeeEarnerRange.Visible = False
        '
        'lupToFeeEarner
        '
        Me.lupToFeeEarner.AmountSplit = Nothing
        Me.lupToFeeEarner.ForceSplit = False
        Me.lupToFeeEarner.IsLocked = False
        Me.lupToFeeEarner.IsSplit = False
        Me.lupToFeeEarner.Location = New System.Drawing.Point(134, 28)
        Me.lupToFeeEarner.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupToFeeEarner.Name = "lupToFeeEarner"
        Me.lupToFeeEarner.NominalCodeSplit = Nothing
        Me.lupToFeeEarner.ShowSplit = False
        Me.lupToFeeEarner.Size = New System.Drawing.Size(180, 25)
        Me.lupToFeeEarner.SplitChecksumAmount = 0.0R
        Me.lupToFeeEarner.TabIndex = 87
        Me.lupToFeeEarner.TextField = "[PLEASE SELECT]"
        Me.lupToFeeEarner.Value = ""
        Me.lupToFeeEarner.VatCodeSplit = Nothing
        '
        'lupFromFeeEarner
        '
        Me.lupFromFeeEarner.AmountSplit = Nothing
        Me.lupFromFeeEarner.ForceSplit = False
        Me.lupFromFeeEarner.IsLocked = False
        Me.lupFromFeeEarner.IsSplit = False
        Me.lupFromFeeEarner.Location = New System.Drawing.Point(134, 0)
        Me.lupFromFeeEarner.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupFromFeeEarner.Name = "lupFromFeeEarner"
        Me.lupFromFeeEarner.NominalCodeSplit = Nothing
        Me.lupFromFeeEarner.ShowSplit = False
        Me.lupFromFeeEarner.Size = New System.Drawing.Size(180, 25)
        Me.lupFromFeeEarner.SplitChecksumAmount = 0.0R
        Me.lupFromFeeEarner.TabIndex = 86
        Me.lupFromFeeEarner.TextField = "[PLEASE SELECT]"
        Me.lupFromFeeEarner.Value = ""
        Me.lupFromFeeEarner.VatCodeSplit = Nothing
        '
        'lblToFeeEarnerCaption
        '
        Me.lblToFeeEarnerCaption.AutoSize = True
        Me.lblToFeeEarnerCaption.Location = New System.Drawing.Point(6, 28)
        Me.lblToFeeEarnerCaption.Name = "lblToFeeEarnerCaption"
        Me.lblToFeeEarnerCaption.Size = New System.Drawing.Size(75, 13)
        Me.lblToFeeEarnerCaption.TabIndex = 84
        Me.lblToFeeEarnerCaption.Text = "To Fee Earner"
        '
        'lblFromFeeEarnerCaption
        '
        Me.lblFromFeeEarnerCaption.AutoSize = True
        Me.lblFromFeeEarnerCaption.Location = New System.Drawing.Point(6, 3)
        Me.lblFromFeeEarnerCaption.Name = "lblFromFeeEarnerCaption"
        Me.lblFromFeeEarnerCaption.Size = New System.Drawing.Size(85, 13)
        Me.lblFromFeeEarnerCaption.TabIndex = 83
        Me.lblFromFeeEarnerCaption.Text = "From Fee Earner"
        '
        'pnlSupplierRange
        '
        Me.pnlSupplierRange.Controls.Add(Me.lupToSupplier)
        Me.pnlSupplierRange.Controls.Add(Me.lupFromSupplier)
        Me.pnlSupplierRange.Controls.Add(Me.lblToSupplierCaption)
        Me.pnlSupplierRange.Controls.Add(Me.lblFromSupplierCaption)
        Me.pnlSupplierRange.Location = New System.Drawing.Point(3, 560)
        Me.pnlSupplierRange.Name = "pnlSupplierRange"
        Me.pnlSupplierRange.Size = New System.Drawing.Size(388, 64)
        Me.pnlSupplierRange.TabIndex = 4
        Me.pnlSupplierRange.Visible = False
        '
        'lupToSupplier
        '
        Me.lupToSupplier.AmountSplit = Nothing
        Me.lupToSupplier.ForceSplit = False
        Me.lupToSupplier.IsLocked = False
        Me.lupToSupplier.IsSplit = False
        Me.lupToSupplier.Location = New System.Drawing.Point(120, 28)
        Me.lupToSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupToSupplier.Name = "lupToSupplier"
        Me.lupToSupplier.NominalCodeSplit = Nothing
        Me.lupToSupplier.ShowSplit = False
        Me.lupToSupplier.Size = New System.Drawing.Size(227, 25)
        Me.lupToSupplier.SplitChecksumAmount = 0.0R
        Me.lupToSupplier.TabIndex = 87
        Me.lupToSupplier.TextField = "[PLEASE SELECT]"
        Me.lupToSupplier.Value = ""
        Me.lupToSupplier.VatCodeSplit = Nothing
        '
        'lupFromSupplier
        '
        Me.lupFromSupplier.AmountSplit = Nothing
        Me.lupFromSupplier.ForceSplit = False
        Me.lupFromSupplier.IsLocked = False
        Me.lupFromSupplier.IsSplit = False
        Me.lupFromSupplier.Location = New System.Drawing.Point(121, 0)
        Me.lupFromSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupFromSupplier.Name = "lupFromSupplier"
        Me.lupFromSupplier.NominalCodeSplit = Nothing
        Me.lupFromSupplier.ShowSplit = False
        Me.lupFromSupplier.Size = New System.Drawing.Size(226, 25)
        Me.lupFromSupplier.SplitChecksumAmount = 0.0R
        Me.lupFromSupplier.TabIndex = 86
        Me.lupFromSupplier.TextField = "[PLEASE SELECT]"
        Me.lupFromSupplier.Value = ""
        Me.lupFromSupplier.VatCodeSplit = Nothing
        '
        'lblToSupplierCaption
        '
        Me.lblToSupplierCaption.AutoSize = True
        Me.lblToSupplierCaption.Location = New System.Drawing.Point(6, 28)
        Me.lblToSupplierCaption.Name = "lblToSupplierCaption"
        Me.lblToSupplierCaption.Size = New System.Drawing.Size(61, 13)
        Me.lblToSupplierCaption.TabIndex = 84
        Me.lblToSupplierCaption.Text = "To Supplier"
        '
        'lblFromSupplierCaption
        '
        Me.lblFromSupplierCaption.AutoSize = True
        Me.lblFromSupplierCaption.Location = New System.Drawing.Point(6, 3)
        Me.lblFromSupplierCaption.Name = "lblFromSupplierCaption"
        Me.lblFromSupplierCaption.Size = New System.Drawing.Size(71, 13)
        Me.lblFromSupplierCaption.TabIndex = 83
        Me.lblFromSupplierCaption.Text = "From Supplier"
        '
        'pnlRefRange
        '
        Me.pnlRefRange.Controls.Add(Me.txtToRef)
        Me.pnlRefRange.Controls.Add(Me.txtFromRef)
        Me.pnlRefRange.Controls.Add(Me.lblToRefCaption)
        Me.pnlRefRange.Controls.Add(Me.lblFromRefCaption)
        Me.pnlRefRange.Location = New System.Drawing.Point(3, 630)
        Me.pnlRefRange.Name = "pnlRefRange"
        Me.pnlRefRange.Size = New System.Drawing.Size(388, 67)
        Me.pnlRefRange.TabIndex = 5
        Me.pnlRefRange.Visible = False
        '
        'txtToRef
        '
        Me.txtToRef.Location = New System.Drawing.Point(102, 28)
        Me.txtToRef.MaxLength = 10
        Me.txtToRef.Name = "txtToRef"
        Me.txtToRef.Size = New System.Drawing.Size(150, 20)
        Me.txtToRef.TabIndex = 89
        '
        'txtFromRef
        '
        Me.txtFromRef.Location = New System.Drawing.Point(102, 3)
        Me.txtFromRef.MaxLength = 10
        Me.txtFromRef.Name = "txtFromRef"
        Me.txtFromRef.Size = New System.Drawing.Size(150, 20)
        Me.txtFromRef.TabIndex = 88
        '
        'lblToRefCaption
        '
        Me.lblToRefCaption.AutoSize = True
        Me.lblToRefCaption.Location = New System.Drawing.Point(6, 31)
        Me.lblToRefCaption.Name = "lblToRefCaption"
        Me.lblToRefCaption.Size = New System.Drawing.Size(40, 13)
        Me.lblToRefCaption.TabIndex = 84
        Me.lblToRefCaption.Text = "To Ref"
        '
        'lblFromRefCaption
        '
        Me.lblFromRefCaption.AutoSize = True
        Me.lblFromRefCaption.Location = New System.Drawing.Point(6, 6)
        Me.lblFromRefCaption.Name = "lblFromRefCaption"
        Me.lblFromRefCaption.Size = New System.Drawing.Size(50, 13)
        Me.lblFromRefCaption.TabIndex = 83
        Me.lblFromRefCaption.Text = "From Ref"
        '
        'pnlAmountRange
        '
        Me.pnlAmountRange.Controls.Add(Me.curToAmount)
        Me.pnlAmountRange.Controls.Add(Me.curFromAmount)
        Me.pnlAmountRange.Controls.Add(Me.lblToAmountCaption)
        Me.pnlAmountRange.Controls.Add(Me.lblFromAmountCaption)
        Me.pnlAmountRange.Location = New System.Drawing.Point(3, 703)
        Me.pnlAmountRange.Name = "pnlAmountRange"
        Me.pnlAmountRange.Size = New System.Drawing.Size(388, 61)
        Me.pnlAmountRange.TabIndex = 25
        Me.pnlAmountRange.Visible = False
        '
        'curToAmount
        '
        Me.curToAmount.bNudgeFix = False
        Me.curToAmount.IsReadOnly = False
        Me.curToAmount.Location = New System.Drawing.Point(102, 31)
        Me.curToAmount.Name = "curToAmount"
        Me.curToAmount.ShowForeignCurr = False
        Me.curToAmount.Size = New System.Drawing.Size(231, 20)
        Me.curToAmount.TabIndex = 83
        Me.curToAmount.Value = 0.0R
        '
        'curFromAmount
        '
        Me.curFromAmount.bNudgeFix = False
        Me.curFromAmount.IsReadOnly = False
        Me.curFromAmount.Location = New System.Drawing.Point(102, 5)
        Me.curFromAmount.Name = "curFromAmount"
        Me.curFromAmount.ShowForeignCurr = False
        Me.curFromAmount.Size = New System.Drawing.Size(231, 20)
        Me.curFromAmount.TabIndex = 82
        Me.curFromAmount.Value = 0.0R
        '
        'lblToAmountCaption
        '
        Me.lblToAmountCaption.AutoSize = True
        Me.lblToAmountCaption.Location = New System.Drawing.Point(6, 34)
        Me.lblToAmountCaption.Name = "lblToAmountCaption"
        Me.lblToAmountCaption.Size = New System.Drawing.Size(59, 13)
        Me.lblToAmountCaption.TabIndex = 80
        Me.lblToAmountCaption.Text = "To Amount"
        '
        'lblFromAmountCaption
        '
        Me.lblFromAmountCaption.AutoSize = True
        Me.lblFromAmountCaption.Location = New System.Drawing.Point(6, 6)
        Me.lblFromAmountCaption.Name = "lblFromAmountCaption"
        Me.lblFromAmountCaption.Size = New System.Drawing.Size(69, 13)
        Me.lblFromAmountCaption.TabIndex = 79
        Me.lblFromAmountCaption.Text = "From Amount"
        '
        'pnlTransNoRange
        '
        Me.pnlTransNoRange.Controls.Add(Me.txtToTransNo)
        Me.pnlTransNoRange.Controls.Add(Me.lblToTransNoCaption)
        Me.pnlTransNoRange.Controls.Add(Me.txtFromTransNo)
        Me.pnlTransNoRange.Controls.Add(Me.lblFromTransNoCaption)
        Me.pnlTransNoRange.Location = New System.Drawing.Point(3, 770)
        Me.pnlTransNoRange.Name = "pnlTransNoRange"
        Me.pnlTransNoRange.Size = New System.Drawing.Size(388, 57)
        Me.pnlTransNoRange.TabIndex = 19
        Me.pnlTransNoRange.Visible = False
        '
        'txtToTransNo
        '
        Me.txtToTransNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtToTransNo.Location = New System.Drawing.Point(89, 25)
        Me.txtToTransNo.MaxLength = 10
        Me.txtToTransNo.Name = "txtToTransNo"
        Me.txtToTransNo.Size = New System.Drawing.Size(150, 20)
        Me.txtToTransNo.TabIndex = 81
        '
        'lblToTransNoCaption
        '
        Me.lblToTransNoCaption.AutoSize = True
        Me.lblToTransNoCaption.Location = New System.Drawing.Point(6, 28)
        Me.lblToTransNoCaption.Name = "lblToTransNoCaption"
        Me.lblToTransNoCaption.Size = New System.Drawing.Size(67, 13)
        Me.lblToTransNoCaption.TabIndex = 80
        Me.lblToTransNoCaption.Text = "To Trans No"
        '
        'txtFromTransNo
        '
        Me.txtFromTransNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFromTransNo.Location = New System.Drawing.Point(89, 3)
        Me.txtFromTransNo.MaxLength = 10
        Me.txtFromTransNo.Name = "txtFromTransNo"
        Me.txtFromTransNo.Size = New System.Drawing.Size(150, 20)
        Me.txtFromTransNo.TabIndex = 78
        '
        'lblFromTransNoCaption
        '
        Me.lblFromTransNoCaption.AutoSize = True
        Me.lblFromTransNoCaption.Location = New System.Drawing.Point(6, 6)
        Me.lblFromTransNoCaption.Name = "lblFromTransNoCaption"
        Me.lblFromTransNoCaption.Size = New System.Drawing.Size(77, 13)
        Me.lblFromTransNoCaption.TabIndex = 79
        Me.lblFromTransNoCaption.Text = "From Trans No"
        '
        'pnlStaffRange
        '
        Me.pnlStaffRange.Controls.Add(Me.lupToStaff)
        Me.pnlStaffRange.Controls.Add(Me.lupFromStaff)
        Me.pnlStaffRange.Controls.Add(Me.lblToStaffCaption)
        Me.pnlStaffRange.Controls.Add(Me.lblFromStaffCaption)
        Me.pnlStaffRange.Location = New System.Drawing.Point(3, 833)
        Me.pnlStaffRange.Name = "pnlStaffRange"
        Me.pnlStaffRange.Size = New System.Drawing.Size(388, 60)
        Me.pnlStaffRange.TabIndex = 23
        Me.pnlStaffRange.Visible = False
        '
        'lupToStaff
        '
        Me.lupToStaff.AmountSplit = Nothing
        Me.lupToStaff.ForceSplit = False
        Me.lupToStaff.IsLocked = False
        Me.lupToStaff.IsSplit = False
        Me.lupToStaff.Location = New System.Drawing.Point(136, 28)
        Me.lupToStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupToStaff.Name = "lupToStaff"
        Me.lupToStaff.NominalCodeSplit = Nothing
        Me.lupToStaff.ShowSplit = False
        Me.lupToStaff.Size = New System.Drawing.Size(180, 25)
        Me.lupToStaff.SplitChecksumAmount = 0.0R
        Me.lupToStaff.TabIndex = 87
        Me.lupToStaff.TextField = "[PLEASE SELECT]"
        Me.lupToStaff.Value = ""
        Me.lupToStaff.VatCodeSplit = Nothing
        '
        'lupFromStaff
        '
        Me.lupFromStaff.AmountSplit = Nothing
        Me.lupFromStaff.ForceSplit = False
        Me.lupFromStaff.IsLocked = False
        Me.lupFromStaff.IsSplit = False
        Me.lupFromStaff.Location = New System.Drawing.Point(136, 0)
        Me.lupFromStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupFromStaff.Name = "lupFromStaff"
        Me.lupFromStaff.NominalCodeSplit = Nothing
        Me.lupFromStaff.ShowSplit = False
        Me.lupFromStaff.Size = New System.Drawing.Size(180, 25)
        Me.lupFromStaff.SplitChecksumAmount = 0.0R
        Me.lupFromStaff.TabIndex = 86
        Me.lupFromStaff.TextField = "[PLEASE SELECT]"
        Me.lupFromStaff.Value = ""
        Me.lupFromStaff.VatCodeSplit = Nothing
        '
        'lblToStaffCaption
        '
        Me.lblToStaffCaption.AutoSize = True
        Me.lblToStaffCaption.Location = New System.Drawing.Point(6, 28)
        Me.lblToStaffCaption.Name = "lblToStaffCaption"
        Me.lblToStaffCaption.Size = New System.Drawing.Size(73, 13)
        Me.lblToStaffCaption.TabIndex = 84
        Me.lblToStaffCaption.Text = "To Staff Code"
        '
        'lblFromStaffCaption
        '
        Me.lblFromStaffCaption.AutoSize = True
        Me.lblFromStaffCaption.Location = New System.Drawing.Point(6, 3)
        Me.lblFromStaffCaption.Name = "lblFromStaffCaption"
        Me.lblFromStaffCaption.Size = New System.Drawing.Size(83, 13)
        Me.lblFromStaffCaption.TabIndex = 83
        Me.lblFromStaffCaption.Text = "From Staff Code"
        '
        'pnlClientType
        '
        Me.pnlClientType.Controls.Add(Me.lupClientType)
        Me.pnlClientType.Controls.Add(Me.lblClientTypeCaption)
        Me.pnlClientType.Location = New System.Drawing.Point(3, 899)
        Me.pnlClientType.Name = "pnlClientType"
        Me.pnlClientType.Size = New System.Drawing.Size(388, 25)
        Me.pnlClientType.TabIndex = 6
        Me.pnlClientType.Visible = False
        '
        'lupClientType
        '
        Me.lupClientType.AmountSplit = Nothing
        Me.lupClientType.ForceSplit = False
        Me.lupClientType.IsLocked = False
        Me.lupClientType.IsSplit = False
        Me.lupClientType.Location = New System.Drawing.Point(89, 3)
        Me.lupClientType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
        Me.lupClientType.Name = "lupClientType"
        Me.lupClientType.NominalCodeSplit = Nothing
        Me.lupClientType.ShowSplit = False
        Me.lupClientType.Size = New System.Drawing.Size(227, 25)
        Me.lupClientType.SplitChecksumAmount = 0.0R
        Me.lupClientType.TabIndex = 84
        Me.lupClientType.TextField = "[PLEASE SELECT]"
        Me.lupClientType.Value = ""
        Me.lupClientType.VatCodeSplit = Nothing
        '
        'lblClientTypeCaption
        '
        Me.lblClientTypeCaption.AutoSize = True
        Me.lblClientTypeCaption.Location = New System.Drawing.Point(7, 3)
        Me.lblClientTypeCaption.Name = "lblClientTypeCaption"
        Me.lblClientTypeCaption.Size = New System.Drawing.Size(60, 13)
        Me.lblClientTypeCaption.TabIndex = 83
        Me.lblClientTypeCaption.Text = "Client Type"
        '
        'pnlMatterType
        '
        Me.pnlMatterType.Controls.Add(Me.lupMatterType)
        Me.pnlMatterType.Controls.Add(Me.lblMatterTypeCaption)
        Me.pnlMatterType.Location = New System.Drawing.Point(3, 930)
        Me.pnlMatterType.Name = "pnlMatterType"
        Me.pnlMatterType.Size = New System.Drawing.Size(388, 29)
        Me.pnlMatterType.TabIndex = 7
        Me.pnlMatterType.Visible = False
        '
        'lupMatterType
        '
        Me.lupMatterType.AmountSplit = Nothing
        Me.lupMatterType.ForceSplit = False
        Me.lupMatterType.IsLocked = False
        Me.lupMatterType.IsSplit = False
        Me.lupMatterType.Location = New System.Drawing.Point(121, 3)
        Me.lupMatterType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
        Me.lupMatterType.Name = "lupMatterType"
        Me.lupMatterType.NominalCodeSplit = Nothing
        Me.lupMatterType.ShowSplit = False
        Me.lupMatterType.Size = New System.Drawing.Size(195, 25)
        Me.lupMatterType.SplitChecksumAmount = 0.0R
        Me.lupMatterType.TabIndex = 84
        Me.lupMatterType.TextField = "[PLEASE SELECT]"
        Me.lupMatterType.Value = ""
        Me.lupMatterType.VatCodeSplit = Nothing
        '
        'lblMatterTypeCaption
        '
        Me.lblMatterTypeCaption.AutoSize = True
        Me.lblMatterTypeCaption.Location = New System.Drawing.Point(7, 3)
        Me.lblMatterTypeCaption.Name = "lblMatterTypeCaption"
        Me.lblMatterTypeCaption.Size = New System.Drawing.Size(64, 13)
        Me.lblMatterTypeCaption.TabIndex = 83
        Me.lblMatterTypeCaption.Text = "Matter Type"
        '
        'pnlMatterSubtype
        '
        Me.pnlMatterSubtype.Controls.Add(Me.lupMatterSubtype)
        Me.pnlMatterSubtype.Controls.Add(Me.lblMatterSubtypeCaption)
        Me.pnlMatterSubtype.Location = New System.Drawing.Point(3, 965)
        Me.pnlMatterSubtype.Name = "pnlMatterSubtype"
        Me.pnlMatterSubtype.Size = New System.Drawing.Size(388, 29)
        Me.pnlMatterSubtype.TabIndex = 8
        Me.pnlMatterSubtype.Visible = False
        '
        'lupMatterSubtype
        '
        Me.lupMatterSubtype.AmountSplit = Nothing
        Me.lupMatterSubtype.ForceSplit = False
        Me.lupMatterSubtype.IsLocked = False
        Me.lupMatterSubtype.IsSplit = False
        Me.lupMatterSubtype.Location = New System.Drawing.Point(122, 3)
        Me.lupMatterSubtype.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
        Me.lupMatterSubtype.Name = "lupMatterSubtype"
        Me.lupMatterSubtype.NominalCodeSplit = Nothing
        Me.lupMatterSubtype.ShowSplit = False
        Me.lupMatterSubtype.Size = New System.Drawing.Size(195, 25)
        Me.lupMatterSubtype.SplitChecksumAmount = 0.0R
        Me.lupMatterSubtype.TabIndex = 84
        Me.lupMatterSubtype.TextField = "[PLEASE SELECT]"
        Me.lupMatterSubtype.Value = ""
        Me.lupMatterSubtype.VatCodeSplit = Nothing
        '
        'lblMatterSubtypeCaption
        '
        Me.lblMatterSubtypeCaption.AutoSize = True
        Me.lblMatterSubtypeCaption.Location = New System.Drawing.Point(7, 3)
        Me.lblMatterSubtypeCaption.Name = "lblMatterSubtypeCaption"
        Me.lblMatterSubtypeCaption.Size = New System.Drawing.Size(79, 13)
        Me.lblMatterSubtypeCaption.TabIndex = 83
        Me.lblMatterSubtypeCaption.Text = "Matter Subtype"
        '
        'pnlOutlayAnalysis
        '
        Me.pnlOutlayAnalysis.Controls.Add(Me.lupOutlayAnalysis)
        Me.pnlOutlayAnalysis.Controls.Add(Me.lblOutlayAnalysisCaption)
        Me.pnlOutlayAnalysis.Location = New System.Drawing.Point(3, 1000)
        Me.pnlOutlayAnalysis.Name = "pnlOutlayAnalysis"
        Me.pnlOutlayAnalysis.Size = New System.Drawing.Size(388, 29)
        Me.pnlOutlayAnalysis.TabIndex = 9
        Me.pnlOutlayAnalysis.Visible = False
        '
        'lupOutlayAnalysis
        '
        Me.lupOutlayAnalysis.AmountSplit = Nothing
        Me.lupOutlayAnalysis.ForceSplit = False
        Me.lupOutlayAnalysis.IsLocked = False
        Me.lupOutlayAnalysis.IsSplit = False
        Me.lupOutlayAnalysis.Location = New System.Drawing.Point(122, 0)
        Me.lupOutlayAnalysis.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
        Me.lupOutlayAnalysis.Name = "lupOutlayAnalysis"
        Me.lupOutlayAnalysis.NominalCodeSplit = Nothing
        Me.lupOutlayAnalysis.ShowSplit = False
        Me.lupOutlayAnalysis.Size = New System.Drawing.Size(194, 25)
        Me.lupOutlayAnalysis.SplitChecksumAmount = 0.0R
        Me.lupOutlayAnalysis.TabIndex = 84
        Me.lupOutlayAnalysis.TextField = "[PLEASE SELECT]"
        Me.lupOutlayAnalysis.Value = ""
        Me.lupOutlayAnalysis.VatCodeSplit = Nothing
        '
        'lblOutlayAnalysisCaption
        '
        Me.lblOutlayAnalysisCaption.AutoSize = True
        Me.lblOutlayAnalysisCaption.Location = New System.Drawing.Point(8, 0)
        Me.lblOutlayAnalysisCaption.Name = "lblOutlayAnalysisCaption"
        Me.lblOutlayAnalysisCaption.Size = New System.Drawing.Size(78, 13)
        Me.lblOutlayAnalysisCaption.TabIndex = 83
        Me.lblOutlayAnalysisCaption.Text = "Outlay Analysis"
        '
        'pnlBankAccount
        '
        Me.pnlBankAccount.Controls.Add(Me.lupBankAccount)
        Me.pnlBankAccount.Controls.Add(Me.lblBankAccountCaption)
        Me.pnlBankAccount.Location = New System.Drawing.Point(3, 1035)
        Me.pnlBankAccount.Name = "pnlBankAccount"
        Me.pnlBankAccount.Size = New System.Drawing.Size(388, 32)
        Me.pnlBankAccount.TabIndex = 10
        Me.pnlBankAccount.Visible = False
        '
        'lupBankAccount
        '
        Me.lupBankAccount.AmountSplit = Nothing
        Me.lupBankAccount.ForceSplit = False
        Me.lupBankAccount.IsLocked = False
        Me.lupBankAccount.IsSplit = False
        Me.lupBankAccount.Location = New System.Drawing.Point(122, 0)
        Me.lupBankAccount.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupBankAccount.Name = "lupBankAccount"
        Me.lupBankAccount.NominalCodeSplit = Nothing
        Me.lupBankAccount.ShowSplit = False
        Me.lupBankAccount.Size = New System.Drawing.Size(195, 25)
        Me.lupBankAccount.SplitChecksumAmount = 0.0R
        Me.lupBankAccount.TabIndex = 84
        Me.lupBankAccount.TextField = "[PLEASE SELECT]"
        Me.lupBankAccount.Value = ""
        Me.lupBankAccount.VatCodeSplit = Nothing
        '
        'lblBankAccountCaption
        '
        Me.lblBankAccountCaption.AutoSize = True
        Me.lblBankAccountCaption.Location = New System.Drawing.Point(7, 0)
        Me.lblBankAccountCaption.Name = "lblBankAccountCaption"
        Me.lblBankAccountCaption.Size = New System.Drawing.Size(78, 13)
        Me.lblBankAccountCaption.TabIndex = 83
        Me.lblBankAccountCaption.Text = " Bank Account"
        '
        'pnlNominalCat
        '
        Me.pnlNominalCat.Controls.Add(Me.lupNominalCat)
        Me.pnlNominalCat.Controls.Add(Me.lblNominalCatCaption)
        Me.pnlNominalCat.Location = New System.Drawing.Point(3, 1073)
        Me.pnlNominalCat.Name = "pnlNominalCat"
        Me.pnlNominalCat.Size = New System.Drawing.Size(388, 34)
        Me.pnlNominalCat.TabIndex = 11
        Me.pnlNominalCat.Visible = False
        '
        'lupNominalCat
        '
        Me.lupNominalCat.AmountSplit = Nothing
        Me.lupNominalCat.ForceSplit = False
        Me.lupNominalCat.IsLocked = False
        Me.lupNominalCat.IsSplit = False
        Me.lupNominalCat.Location = New System.Drawing.Point(121, 3)
        Me.lupNominalCat.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCATEGORY
        Me.lupNominalCat.Name = "lupNominalCat"
        Me.lupNominalCat.NominalCodeSplit = Nothing
        Me.lupNominalCat.ShowSplit = False
        Me.lupNominalCat.Size = New System.Drawing.Size(195, 25)
        Me.lupNominalCat.SplitChecksumAmount = 0.0R
        Me.lupNominalCat.TabIndex = 84
        Me.lupNominalCat.TextField = ""
        Me.lupNominalCat.Value = ""
        Me.lupNominalCat.VatCodeSplit = Nothing
        '
        'lblNominalCatCaption
        '
        Me.lblNominalCatCaption.AutoSize = True
        Me.lblNominalCatCaption.Location = New System.Drawing.Point(7, 3)
        Me.lblNominalCatCaption.Name = "lblNominalCatCaption"
        Me.lblNominalCatCaption.Size = New System.Drawing.Size(90, 13)
        Me.lblNominalCatCaption.TabIndex = 83
        Me.lblNominalCatCaption.Text = "Nominal Category"
        '
        'pnlFeeEarner
        '
        Me.pnlFeeEarner.Controls.Add(Me.lupFeeEarner)
        Me.pnlFeeEarner.Controls.Add(Me.lblFeeEarner)
        Me.pnlFeeEarner.Location = New System.Drawing.Point(3, 1113)
        Me.pnlFeeEarner.Name = "pnlFeeEarner"
        Me.pnlFeeEarner.Size = New System.Drawing.Size(388, 37)
        Me.pnlFeeEarner.TabIndex = 13
        Me.pnlFeeEarner.Visible = False
        '
        'lupFeeEarner
        '
        Me.lupFeeEarner.AmountSplit = Nothing
        Me.lupFeeEarner.ForceSplit = False
        Me.lupFeeEarner.IsLocked = False
        Me.lupFeeEarner.IsSplit = False
        Me.lupFeeEarner.Location = New System.Drawing.Point(121, 3)
        Me.lupFeeEarner.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupFeeEarner.Name = "lupFeeEarner"
        Me.lupFeeEarner.NominalCodeSplit = Nothing
        Me.lupFeeEarner.ShowSplit = False
        Me.lupFeeEarner.Size = New System.Drawing.Size(194, 25)
        Me.lupFeeEarner.SplitChecksumAmount = 0.0R
        Me.lupFeeEarner.TabIndex = 86
        Me.lupFeeEarner.TextField = "[PLEASE SELECT]"
        Me.lupFeeEarner.Value = ""
        Me.lupFeeEarner.VatCodeSplit = Nothing
        '
        'lblFeeEarner
        '
        Me.lblFeeEarner.AutoSize = True
        Me.lblFeeEarner.Location = New System.Drawing.Point(7, 5)
        Me.lblFeeEarner.Name = "lblFeeEarner"
        Me.lblFeeEarner.Size = New System.Drawing.Size(59, 13)
        Me.lblFeeEarner.TabIndex = 83
        Me.lblFeeEarner.Text = "Fee Earner"
        '
        'pnlStaff
        '
        Me.pnlStaff.Controls.Add(Me.lupStaff)
        Me.pnlStaff.Controls.Add(Me.lblStaffCaption)
        Me.pnlStaff.Location = New System.Drawing.Point(3, 1156)
        Me.pnlStaff.Name = "pnlStaff"
        Me.pnlStaff.Size = New System.Drawing.Size(388, 40)
        Me.pnlStaff.TabIndex = 24
        Me.pnlStaff.Visible = False
        '
        'lupStaff
        '
        Me.lupStaff.AmountSplit = Nothing
        Me.lupStaff.ForceSplit = False
        Me.lupStaff.IsLocked = False
        Me.lupStaff.IsSplit = False
        Me.lupStaff.Location = New System.Drawing.Point(90, 2)
        Me.lupStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupStaff.Name = "lupStaff"
        Me.lupStaff.NominalCodeSplit = Nothing
        Me.lupStaff.ShowSplit = False
        Me.lupStaff.Size = New System.Drawing.Size(194, 25)
        Me.lupStaff.SplitChecksumAmount = 0.0R
        Me.lupStaff.TabIndex = 86
        Me.lupStaff.TextField = "[PLEASE SELECT]"
        Me.lupStaff.Value = ""
        Me.lupStaff.VatCodeSplit = Nothing
        '
        'lblStaffCaption
        '
        Me.lblStaffCaption.AutoSize = True
        Me.lblStaffCaption.Location = New System.Drawing.Point(7, 5)
        Me.lblStaffCaption.Name = "lblStaffCaption"
        Me.lblStaffCaption.Size = New System.Drawing.Size(56, 13)
        Me.lblStaffCaption.TabIndex = 83
        Me.lblStaffCaption.Text = "Staff code"
        '
        'pnlNominal
        '
        Me.pnlNominal.Controls.Add(Me.lupNominal)
        Me.pnlNominal.Controls.Add(Me.lblNominalCaption)
        Me.pnlNominal.Location = New System.Drawing.Point(3, 1202)
        Me.pnlNominal.Name = "pnlNominal"
        Me.pnlNominal.Size = New System.Drawing.Size(388, 40)
        Me.pnlNominal.TabIndex = 18
        Me.pnlNominal.Visible = False
        '
        'lupNominal
        '
        Me.lupNominal.AmountSplit = Nothing
        Me.lupNominal.ForceSplit = False
        Me.lupNominal.IsLocked = False
        Me.lupNominal.IsSplit = False
        Me.lupNominal.Location = New System.Drawing.Point(89, 0)
        Me.lupNominal.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupNominal.Name = "lupNominal"
        Me.lupNominal.NominalCodeSplit = Nothing
        Me.lupNominal.ShowSplit = False
        Me.lupNominal.Size = New System.Drawing.Size(227, 25)
        Me.lupNominal.SplitChecksumAmount = 0.0R
        Me.lupNominal.TabIndex = 84
        Me.lupNominal.TextField = "[PLEASE SELECT]"
        Me.lupNominal.Value = ""
        Me.lupNominal.VatCodeSplit = Nothing
        '
        'lblNominalCaption
        '
        Me.lblNominalCaption.AutoSize = True
        Me.lblNominalCaption.Location = New System.Drawing.Point(7, 0)
        Me.lblNominalCaption.Name = "lblNominalCaption"
        Me.lblNominalCaption.Size = New System.Drawing.Size(73, 13)
        Me.lblNominalCaption.TabIndex = 83
        Me.lblNominalCaption.Text = "Nominal Code"
        '
        'pnlSupplier
        '
        Me.pnlSupplier.Controls.Add(Me.lupSupplier)
        Me.pnlSupplier.Controls.Add(Me.lblSupplier)
        Me.pnlSupplier.Location = New System.Drawing.Point(3, 1248)
        Me.pnlSupplier.Name = "pnlSupplier"
        Me.pnlSupplier.Size = New System.Drawing.Size(388, 40)
        Me.pnlSupplier.TabIndex = 17
        Me.pnlSupplier.Visible = False
        '
        'lupSupplier
        '
        Me.lupSupplier.AmountSplit = Nothing
        Me.lupSupplier.ForceSplit = False
        Me.lupSupplier.IsLocked = False
        Me.lupSupplier.IsSplit = False
        Me.lupSupplier.Location = New System.Drawing.Point(122, 3)
        Me.lupSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupSupplier.Name = "lupSupplier"
        Me.lupSupplier.NominalCodeSplit = Nothing
        Me.lupSupplier.ShowSplit = False
        Me.lupSupplier.Size = New System.Drawing.Size(180, 25)
        Me.lupSupplier.SplitChecksumAmount = 0.0R
        Me.lupSupplier.TabIndex = 86
        Me.lupSupplier.TextField = "[PLEASE SELECT]"
        Me.lupSupplier.Value = ""
        Me.lupSupplier.VatCodeSplit = Nothing
        '
        'lblSupplier
        '
        Me.lblSupplier.AutoSize = True
        Me.lblSupplier.Location = New System.Drawing.Point(7, 7)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Size = New System.Drawing.Size(45, 13)
        Me.lblSupplier.TabIndex = 83
        Me.lblSupplier.Text = "Supplier"
        '
        'pnlSortby
        '
        Me.pnlSortby.Controls.Add(Me.radSortby3)
        Me.pnlSortby.Controls.Add(Me.radSortby2)
        Me.pnlSortby.Controls.Add(Me.lblSortBy)
        Me.pnlSortby.Controls.Add(Me.radSortby1)
        Me.pnlSortby.Location = New System.Drawing.Point(3, 1294)
        Me.pnlSortby.Name = "pnlSortby"
        Me.pnlSortby.Size = New System.Drawing.Size(388, 34)
        Me.pnlSortby.TabIndex = 14
        Me.pnlSortby.Visible = False
        '
        'radSortby3
        '
        Me.radSortby3.AutoSize = True
        Me.radSortby3.Location = New System.Drawing.Point(295, 3)
        Me.radSortby3.Name = "radSortby3"
        Me.radSortby3.Size = New System.Drawing.Size(90, 17)
        Me.radSortby3.TabIndex = 86
        Me.radSortby3.TabStop = True
        Me.radSortby3.Text = "RadioButton3"
        Me.radSortby3.UseVisualStyleBackColor = True
        '
        'radSortby2
        '
        Me.radSortby2.AutoSize = True
        Me.radSortby2.Location = New System.Drawing.Point(180, 3)
        Me.radSortby2.Name = "radSortby2"
        Me.radSortby2.Size = New System.Drawing.Size(90, 17)
        Me.radSortby2.TabIndex = 85
        Me.radSortby2.TabStop = True
        Me.radSortby2.Text = "RadioButton2"
        Me.radSortby2.UseVisualStyleBackColor = True
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(7, 3)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(40, 13)
        Me.lblSortBy.TabIndex = 84
        Me.lblSortBy.Text = "Sort by"
        '
        'radSortby1
        '
        Me.radSortby1.AutoSize = True
        Me.radSortby1.Location = New System.Drawing.Point(70, 3)
        Me.radSortby1.Name = "radSortby1"
        Me.radSortby1.Size = New System.Drawing.Size(90, 17)
        Me.radSortby1.TabIndex = 0
        Me.radSortby1.TabStop = True
        Me.radSortby1.Text = "RadioButton1"
        Me.radSortby1.UseVisualStyleBackColor = True
        '
        'pnlGroupby
        '
        Me.pnlGroupby.Controls.Add(Me.radGroupby2)
        Me.pnlGroupby.Controls.Add(Me.lblGroupby)
        Me.pnlGroupby.Controls.Add(Me.radGroupby1)
        Me.pnlGroupby.Location = New System.Drawing.Point(3, 1334)
        Me.pnlGroupby.Name = "pnlGroupby"
        Me.pnlGroupby.Size = New System.Drawing.Size(388, 34)
        Me.pnlGroupby.TabIndex = 16
        Me.pnlGroupby.Visible = False
        '
        'radGroupby2
        '
        Me.radGroupby2.AutoSize = True
        Me.radGroupby2.Location = New System.Drawing.Point(226, 3)
        Me.radGroupby2.Name = "radGroupby2"
        Me.radGroupby2.Size = New System.Drawing.Size(90, 17)
        Me.radGroupby2.TabIndex = 85
        Me.radGroupby2.TabStop = True
        Me.radGroupby2.Text = "RadioButton2"
        Me.radGroupby2.UseVisualStyleBackColor = True
        '
        'lblGroupby
        '
        Me.lblGroupby.AutoSize = True
        Me.lblGroupby.Location = New System.Drawing.Point(8, 3)
        Me.lblGroupby.Name = "lblGroupby"
        Me.lblGroupby.Size = New System.Drawing.Size(50, 13)
        Me.lblGroupby.TabIndex = 84
        Me.lblGroupby.Text = "Group by"
        '
        'radGroupby1
        '
        Me.radGroupby1.AutoSize = True
        Me.radGroupby1.Location = New System.Drawing.Point(90, 3)
        Me.radGroupby1.Name = "radGroupby1"
        Me.radGroupby1.Size = New System.Drawing.Size(90, 17)
        Me.radGroupby1.TabIndex = 0
        Me.radGroupby1.TabStop = True
        Me.radGroupby1.Text = "RadioButton1"
        Me.radGroupby1.UseVisualStyleBackColor = True
        '
        'pnlCutoffLimit
        '
        Me.pnlCutoffLimit.Controls.Add(Me.txtCutoffLimit)
        Me.pnlCutoffLimit.Controls.Add(Me.lblCutoffLimitCaption)
        Me.pnlCutoffLimit.Location = New System.Drawing.Point(3, 1374)
        Me.pnlCutoffLimit.Name = "pnlCutoffLimit"
        Me.pnlCutoffLimit.Size = New System.Drawing.Size(388, 34)
        Me.pnlCutoffLimit.TabIndex = 22
        Me.pnlCutoffLimit.Visible = False
        '
        'txtCutoffLimit
        '
        Me.txtCutoffLimit.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCutoffLimit.Location = New System.Drawing.Point(134, 6)
        Me.txtCutoffLimit.MaxLength = 10
        Me.txtCutoffLimit.Name = "txtCutoffLimit"
        Me.txtCutoffLimit.Size = New System.Drawing.Size(50, 20)
        Me.txtCutoffLimit.TabIndex = 85
        '
        'lblCutoffLimitCaption
        '
        Me.lblCutoffLimitCaption.AutoSize = True
        Me.lblCutoffLimitCaption.Location = New System.Drawing.Point(8, 9)
        Me.lblCutoffLimitCaption.Name = "lblCutoffLimitCaption"
        Me.lblCutoffLimitCaption.Size = New System.Drawing.Size(62, 13)
        Me.lblCutoffLimitCaption.TabIndex = 84
        Me.lblCutoffLimitCaption.Text = "Cut off Limit"
        '
        'pnlBudgetMthNo
        '
        Me.pnlBudgetMthNo.Controls.Add(Me.txtBudgetMthNo)
        Me.pnlBudgetMthNo.Controls.Add(Me.lblBudgetMthNoCaption)
        Me.pnlBudgetMthNo.Location = New System.Drawing.Point(3, 1414)
        Me.pnlBudgetMthNo.Name = "pnlBudgetMthNo"
        Me.pnlBudgetMthNo.Size = New System.Drawing.Size(388, 35)
        Me.pnlBudgetMthNo.TabIndex = 20
        Me.pnlBudgetMthNo.Visible = False
        '
        'txtBudgetMthNo
        '
        Me.txtBudgetMthNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBudgetMthNo.Location = New System.Drawing.Point(134, 3)
        Me.txtBudgetMthNo.MaxLength = 10
        Me.txtBudgetMthNo.Name = "txtBudgetMthNo"
        Me.txtBudgetMthNo.Size = New System.Drawing.Size(50, 20)
        Me.txtBudgetMthNo.TabIndex = 78
        '
        'lblBudgetMthNoCaption
        '
        Me.lblBudgetMthNoCaption.AutoSize = True
        Me.lblBudgetMthNoCaption.Location = New System.Drawing.Point(6, 6)
        Me.lblBudgetMthNoCaption.Name = "lblBudgetMthNoCaption"
        Me.lblBudgetMthNoCaption.Size = New System.Drawing.Size(79, 13)
        Me.lblBudgetMthNoCaption.TabIndex = 79
        Me.lblBudgetMthNoCaption.Text = "Budget Mth No"
        '
        'pnlYEPractice
        '
        Me.pnlYEPractice.Controls.Add(Me.dteYEPractice)
        Me.pnlYEPractice.Controls.Add(Me.lblYEPracticeCaption)
        Me.pnlYEPractice.Location = New System.Drawing.Point(3, 1455)
        Me.pnlYEPractice.Name = "pnlYEPractice"
        Me.pnlYEPractice.Size = New System.Drawing.Size(388, 35)
        Me.pnlYEPractice.TabIndex = 21
        Me.pnlYEPractice.Visible = False
        '
        'dteYEPractice
        '
        Me.dteYEPractice.Location = New System.Drawing.Point(134, 3)
        Me.dteYEPractice.Name = "dteYEPractice"
        Me.dteYEPractice.Size = New System.Drawing.Size(150, 20)
        Me.dteYEPractice.TabIndex = 86
        '
        'lblYEPracticeCaption
        '
        Me.lblYEPracticeCaption.AutoSize = True
        Me.lblYEPracticeCaption.Location = New System.Drawing.Point(7, 7)
        Me.lblYEPracticeCaption.Name = "lblYEPracticeCaption"
        Me.lblYEPracticeCaption.Size = New System.Drawing.Size(76, 13)
        Me.lblYEPracticeCaption.TabIndex = 83
        Me.lblYEPracticeCaption.Text = "Year End Prac"
        '
        'pnlCheck1
        '
        Me.pnlCheck1.Controls.Add(Me.chkCheck1)
        Me.pnlCheck1.Location = New System.Drawing.Point(3, 1496)
        Me.pnlCheck1.Name = "pnlCheck1"
        Me.pnlCheck1.Size = New System.Drawing.Size(388, 23)
        Me.pnlCheck1.TabIndex = 15
        Me.pnlCheck1.Visible = False
        '
        'chkCheck1
        '
        Me.chkCheck1.AutoSize = True
        Me.chkCheck1.Location = New System.Drawing.Point(11, 3)
        Me.chkCheck1.Name = "chkCheck1"
        Me.chkCheck1.Size = New System.Drawing.Size(81, 17)
        Me.chkCheck1.TabIndex = 86
        Me.chkCheck1.Text = "CheckBox1"
        Me.chkCheck1.UseVisualStyleBackColor = True
        '
        'pnlCheck2
        '
        Me.pnlCheck2.Controls.Add(Me.chkCheck2)
        Me.pnlCheck2.Location = New System.Drawing.Point(3, 1525)
        Me.pnlCheck2.Name = "pnlCheck2"
        Me.pnlCheck2.Size = New System.Drawing.Size(388, 23)
        Me.pnlCheck2.TabIndex = 26
        Me.pnlCheck2.Visible = False
        '
        'chkCheck2
        '
        Me.chkCheck2.AutoSize = True
        Me.chkCheck2.Location = New System.Drawing.Point(11, 3)
        Me.chkCheck2.Name = "chkCheck2"
        Me.chkCheck2.Size = New System.Drawing.Size(81, 17)
        Me.chkCheck2.TabIndex = 86
        Me.chkCheck2.Text = "CheckBox2"
        Me.chkCheck2.UseVisualStyleBackColor = True
        '
        'pnlCheck3
        '
        Me.pnlCheck3.Controls.Add(Me.chkCheck3)
        Me.pnlCheck3.Location = New System.Drawing.Point(3, 1554)
        Me.pnlCheck3.Name = "pnlCheck3"
        Me.pnlCheck3.Size = New System.Drawing.Size(388, 23)
        Me.pnlCheck3.TabIndex = 27
        Me.pnlCheck3.Visible = False
        '
        'chkCheck3
        '
        Me.chkCheck3.AutoSize = True
        Me.chkCheck3.Location = New System.Drawing.Point(11, 3)
        Me.chkCheck3.Name = "chkCheck3"
        Me.chkCheck3.Size = New System.Drawing.Size(81, 17)
        Me.chkCheck3.TabIndex = 86
        Me.chkCheck3.Text = "CheckBox3"
        Me.chkCheck3.UseVisualStyleBackColor = True
        '
        'pnlRad1
        '
        Me.pnlRad1.Controls.Add(Me.Rad1Caption3)
        Me.pnlRad1.Controls.Add(Me.Rad1Caption2)
        Me.pnlRad1.Controls.Add(Me.lblRad1Heading)
        Me.pnlRad1.Controls.Add(Me.Rad1Caption1)
        Me.pnlRad1.Location = New System.Drawing.Point(3, 1583)
        Me.pnlRad1.Name = "pnlRad1"
        Me.pnlRad1.Size = New System.Drawing.Size(388, 50)
        Me.pnlRad1.TabIndex = 35
        Me.pnlRad1.Visible = False
        '
        'Rad1Caption3
        '
        Me.Rad1Caption3.AutoSize = True
        Me.Rad1Caption3.Location = New System.Drawing.Point(263, 19)
        Me.Rad1Caption3.Name = "Rad1Caption3"
        Me.Rad1Caption3.Size = New System.Drawing.Size(93, 17)
        Me.Rad1Caption3.TabIndex = 86
        Me.Rad1Caption3.TabStop = True
        Me.Rad1Caption3.Text = "Rad1Caption3"
        Me.Rad1Caption3.UseVisualStyleBackColor = True
        '
        'Rad1Caption2
        '
        Me.Rad1Caption2.AutoSize = True
        Me.Rad1Caption2.Location = New System.Drawing.Point(145, 19)
        Me.Rad1Caption2.Name = "Rad1Caption2"
        Me.Rad1Caption2.Size = New System.Drawing.Size(93, 17)
        Me.Rad1Caption2.TabIndex = 85
        Me.Rad1Caption2.TabStop = True
        Me.Rad1Caption2.Text = "Rad1Caption2"
        Me.Rad1Caption2.UseVisualStyleBackColor = True
        '
        'lblRad1Heading
        '
        Me.lblRad1Heading.AutoSize = True
        Me.lblRad1Heading.Location = New System.Drawing.Point(7, 3)
        Me.lblRad1Heading.Name = "lblRad1Heading"
        Me.lblRad1Heading.Size = New System.Drawing.Size(73, 13)
        Me.lblRad1Heading.TabIndex = 84
        Me.lblRad1Heading.Text = "Rad1Heading"
        '
        'Rad1Caption1
        '
        Me.Rad1Caption1.AutoSize = True
        Me.Rad1Caption1.Location = New System.Drawing.Point(31, 19)
        Me.Rad1Caption1.Name = "Rad1Caption1"
        Me.Rad1Caption1.Size = New System.Drawing.Size(93, 17)
        Me.Rad1Caption1.TabIndex = 0
        Me.Rad1Caption1.TabStop = True
        Me.Rad1Caption1.Text = "Rad1Caption1"
        Me.Rad1Caption1.UseVisualStyleBackColor = True
        '
        'pnlRad2
        '
        Me.pnlRad2.Controls.Add(Me.Rad2Caption3)
        Me.pnlRad2.Controls.Add(Me.Rad2Caption2)
        Me.pnlRad2.Controls.Add(Me.lblRad2Heading)
        Me.pnlRad2.Controls.Add(Me.Rad2Caption1)
        Me.pnlRad2.Location = New System.Drawing.Point(3, 1639)
        Me.pnlRad2.Name = "pnlRad2"
        Me.pnlRad2.Size = New System.Drawing.Size(388, 50)
        Me.pnlRad2.TabIndex = 36
        Me.pnlRad2.Visible = False
        '
        'Rad2Caption3
        '
        Me.Rad2Caption3.AutoSize = True
        Me.Rad2Caption3.Location = New System.Drawing.Point(263, 19)
        Me.Rad2Caption3.Name = "Rad2Caption3"
        Me.Rad2Caption3.Size = New System.Drawing.Size(93, 17)
        Me.Rad2Caption3.TabIndex = 86
        Me.Rad2Caption3.TabStop = True
        Me.Rad2Caption3.Text = "Rad2Caption3"
        Me.Rad2Caption3.UseVisualStyleBackColor = True
        '
        'Rad2Caption2
        '
        Me.Rad2Caption2.AutoSize = True
        Me.Rad2Caption2.Location = New System.Drawing.Point(145, 19)
        Me.Rad2Caption2.Name = "Rad2Caption2"
        Me.Rad2Caption2.Size = New System.Drawing.Size(93, 17)
        Me.Rad2Caption2.TabIndex = 85
        Me.Rad2Caption2.TabStop = True
        Me.Rad2Caption2.Text = "Rad2Caption2"
        Me.Rad2Caption2.UseVisualStyleBackColor = True
        '
        'lblRad2Heading
        '
        Me.lblRad2Heading.AutoSize = True
        Me.lblRad2Heading.Location = New System.Drawing.Point(7, 3)
        Me.lblRad2Heading.Name = "lblRad2Heading"
        Me.lblRad2Heading.Size = New System.Drawing.Size(73, 13)
        Me.lblRad2Heading.TabIndex = 84
        Me.lblRad2Heading.Text = "Rad2Heading"
        '
        'Rad2Caption1
        '
        Me.Rad2Caption1.AutoSize = True
        Me.Rad2Caption1.Location = New System.Drawing.Point(31, 19)
        Me.Rad2Caption1.Name = "Rad2Caption1"
        Me.Rad2Caption1.Size = New System.Drawing.Size(93, 17)
        Me.Rad2Caption1.TabIndex = 0
        Me.Rad2Caption1.TabStop = True
        Me.Rad2Caption1.Text = "Rad2Caption1"
        Me.Rad2Caption1.UseVisualStyleBackColor = True
        '
        'pnlRad3
        '
        Me.pnlRad3.Controls.Add(Me.Rad3Caption3)
        Me.pnlRad3.Controls.Add(Me.Rad3Caption2)
        Me.pnlRad3.Controls.Add(Me.lblRad3Heading)
        Me.pnlRad3.Controls.Add(Me.Rad3Caption1)
        Me.pnlRad3.Location = New System.Drawing.Point(3, 1695)
        Me.pnlRad3.Name = "pnlRad3"
        Me.pnlRad3.Size = New System.Drawing.Size(388, 50)
        Me.pnlRad3.TabIndex = 37
        Me.pnlRad3.Visible = False
        '
        'Rad3Caption3
        '
        Me.Rad3Caption3.AutoSize = True
        Me.Rad3Caption3.Location = New System.Drawing.Point(263, 19)
        Me.Rad3Caption3.Name = "Rad3Caption3"
        Me.Rad3Caption3.Size = New System.Drawing.Size(93, 17)
        Me.Rad3Caption3.TabIndex = 86
        Me.Rad3Caption3.TabStop = True
        Me.Rad3Caption3.Text = "Rad3Caption3"
        Me.Rad3Caption3.UseVisualStyleBackColor = True
        '
        'Rad3Caption2
        '
        Me.Rad3Caption2.AutoSize = True
        Me.Rad3Caption2.Location = New System.Drawing.Point(145, 19)
        Me.Rad3Caption2.Name = "Rad3Caption2"
        Me.Rad3Caption2.Size = New System.Drawing.Size(93, 17)
        Me.Rad3Caption2.TabIndex = 85
        Me.Rad3Caption2.TabStop = True
        Me.Rad3Caption2.Text = "Rad3Caption2"
        Me.Rad3Caption2.UseVisualStyleBackColor = True
        '
        'lblRad3Heading
        '
        Me.lblRad3Heading.AutoSize = True
        Me.lblRad3Heading.Location = New System.Drawing.Point(7, 3)
        Me.lblRad3Heading.Name = "lblRad3Heading"
        Me.lblRad3Heading.Size = New System.Drawing.Size(73, 13)
        Me.lblRad3Heading.TabIndex = 84
        Me.lblRad3Heading.Text = "Rad3Heading"
        '
        'Rad3Caption1
        '
        Me.Rad3Caption1.AutoSize = True
        Me.Rad3Caption1.Location = New System.Drawing.Point(31, 19)
        Me.Rad3Caption1.Name = "Rad3Caption1"
        Me.Rad3Caption1.Size = New System.Drawing.Size(90, 17)
        Me.Rad3Caption1.TabIndex = 0
        Me.Rad3Caption1.TabStop = True
        Me.Rad3Caption1.Text = "RadioButton4"
        Me.Rad3Caption1.UseVisualStyleBackColor = True
        '
        'pnlNominalRange
        '
        Me.pnlNominalRange.Controls.Add(Me.lupToNominal)
        Me.pnlNominalRange.Controls.Add(Me.lblToNominalCaption)
        Me.pnlNominalRange.Controls.Add(Me.lupFromNominal)
        Me.pnlNominalRange.Controls.Add(Me.lblFromNominalCaption)
        Me.pnlNominalRange.Location = New System.Drawing.Point(3, 1751)
        Me.pnlNominalRange.Name = "pnlNominalRange"
        Me.pnlNominalRange.Size = New System.Drawing.Size(388, 56)
        Me.pnlNominalRange.TabIndex = 87
        Me.pnlNominalRange.Visible = False
        '
        'lupToNominal
        '
        Me.lupToNominal.AmountSplit = Nothing
        Me.lupToNominal.ForceSplit = False
        Me.lupToNominal.IsLocked = False
        Me.lupToNominal.IsSplit = False
        Me.lupToNominal.Location = New System.Drawing.Point(121, 25)
        Me.lupToNominal.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupToNominal.Name = "lupToNominal"
        Me.lupToNominal.NominalCodeSplit = Nothing
        Me.lupToNominal.ShowSplit = False
        Me.lupToNominal.Size = New System.Drawing.Size(227, 25)
        Me.lupToNominal.SplitChecksumAmount = 0.0R
        Me.lupToNominal.TabIndex = 86
        Me.lupToNominal.TextField = "[PLEASE SELECT]"
        Me.lupToNominal.Value = ""
        Me.lupToNominal.VatCodeSplit = Nothing
        '
        'lblToNominalCaption
        '
        Me.lblToNominalCaption.AutoSize = True
        Me.lblToNominalCaption.Location = New System.Drawing.Point(8, 25)
        Me.lblToNominalCaption.Name = "lblToNominalCaption"
        Me.lblToNominalCaption.Size = New System.Drawing.Size(99, 13)
        Me.lblToNominalCaption.TabIndex = 85
        Me.lblToNominalCaption.Text = "From Nominal Code"
        '
        'lupFromNominal
        '
        Me.lupFromNominal.AmountSplit = Nothing
        Me.lupFromNominal.ForceSplit = False
        Me.lupFromNominal.IsLocked = False
        Me.lupFromNominal.IsSplit = False
        Me.lupFromNominal.Location = New System.Drawing.Point(122, 0)
        Me.lupFromNominal.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupFromNominal.Name = "lupFromNominal"
        Me.lupFromNominal.NominalCodeSplit = Nothing
        Me.lupFromNominal.ShowSplit = False
        Me.lupFromNominal.Size = New System.Drawing.Size(227, 25)
        Me.lupFromNominal.SplitChecksumAmount = 0.0R
        Me.lupFromNominal.TabIndex = 84
        Me.lupFromNominal.TextField = "[PLEASE SELECT]"
        Me.lupFromNominal.Value = ""
        Me.lupFromNominal.VatCodeSplit = Nothing
        '
        'lblFromNominalCaption
        '
        Me.lblFromNominalCaption.AutoSize = True
        Me.lblFromNominalCaption.Location = New System.Drawing.Point(7, 3)
        Me.lblFromNominalCaption.Name = "lblFromNominalCaption"
        Me.lblFromNominalCaption.Size = New System.Drawing.Size(99, 13)
        Me.lblFromNominalCaption.TabIndex = 83
        Me.lblFromNominalCaption.Text = "From Nominal Code"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(608, 512)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 34
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(492, 512)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(101, 23)
        Me.btnSave.TabIndex = 33
        Me.btnSave.Text = "Launch Report"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'CLIENTEXTRADETAILFIELDSTableAdapter
        '
        Me.CLIENTEXTRADETAILFIELDSTableAdapter.ClearBeforeFill = True
        '
        'MATTEREXTRADETAILFIELDSTableAdapter
        '
        Me.MATTEREXTRADETAILFIELDSTableAdapter.ClearBeforeFill = True
        '
        'frmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 544)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.tvwReports)
        Me.Name = "frmReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pribetia.NET Reports"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.pnlClientExtraDetails.ResumeLayout(False)
        Me.pnlClientExtraDetails.PerformLayout()
        CType(Me.CLIENTEXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClentExtraDetailFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMatterExtraDetails.ResumeLayout(False)
        Me.pnlMatterExtraDetails.PerformLayout()
        CType(Me.MATTEREXTRADETAILFIELDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMatterExtraDetails2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClientRange.ResumeLayout(False)
        Me.pnlClientRange.PerformLayout()
        Me.pnlMatterRange.ResumeLayout(False)
        Me.pnlMatterRange.PerformLayout()
        Me.pnlDateRange.ResumeLayout(False)
        Me.pnlDateRange.PerformLayout()
        Me.pnlFeeEarnerRange.ResumeLayout(False)
        Me.pnlFeeEarnerRange.PerformLayout()
        Me.pnlSupplierRange.ResumeLayout(False)
        Me.pnlSupplierRange.PerformLayout()
        Me.pnlRefRange.ResumeLayout(False)
        Me.pnlRefRange.PerformLayout()
        Me.pnlAmountRange.ResumeLayout(False)
        Me.pnlAmountRange.PerformLayout()
        Me.pnlTransNoRange.ResumeLayout(False)
        Me.pnlTransNoRange.PerformLayout()
        Me.pnlStaffRange.ResumeLayout(False)
        Me.pnlStaffRange.PerformLayout()
        Me.pnlClientType.ResumeLayout(False)
        Me.pnlClientType.PerformLayout()
        Me.pnlMatterType.ResumeLayout(False)
        Me.pnlMatterType.PerformLayout()
        Me.pnlMatterSubtype.ResumeLayout(False)
        Me.pnlMatterSubtype.PerformLayout()
        Me.pnlOutlayAnalysis.ResumeLayout(False)
        Me.pnlOutlayAnalysis.PerformLayout()
        Me.pnlBankAccount.ResumeLayout(False)
        Me.pnlBankAccount.PerformLayout()
        Me.pnlNominalCat.ResumeLayout(False)
        Me.pnlNominalCat.PerformLayout()
        Me.pnlFeeEarner.ResumeLayout(False)
        Me.pnlFeeEarner.PerformLayout()
        Me.pnlStaff.ResumeLayout(False)
        Me.pnlStaff.PerformLayout()
        Me.pnlNominal.ResumeLayout(False)
        Me.pnlNominal.PerformLayout()
        Me.pnlSupplier.ResumeLayout(False)
        Me.pnlSupplier.PerformLayout()
        Me.pnlSortby.ResumeLayout(False)
        Me.pnlSortby.PerformLayout()
        Me.pnlGroupby.ResumeLayout(False)
        Me.pnlGroupby.PerformLayout()
        Me.pnlCutoffLimit.ResumeLayout(False)
        Me.pnlCutoffLimit.PerformLayout()
        Me.pnlBudgetMthNo.ResumeLayout(False)
        Me.pnlBudgetMthNo.PerformLayout()
        Me.pnlYEPractice.ResumeLayout(False)
        Me.pnlYEPractice.PerformLayout()
        Me.pnlCheck1.ResumeLayout(False)
        Me.pnlCheck1.PerformLayout()
        Me.pnlCheck2.ResumeLayout(False)
        Me.pnlCheck2.PerformLayout()
        Me.pnlCheck3.ResumeLayout(False)
        Me.pnlCheck3.PerformLayout()
        Me.pnlRad1.ResumeLayout(False)
        Me.pnlRad1.PerformLayout()
        Me.pnlRad2.ResumeLayout(False)
        Me.pnlRad2.PerformLayout()
        Me.pnlRad3.ResumeLayout(False)
        Me.pnlRad3.PerformLayout()
        Me.pnlNominalRange.ResumeLayout(False)
        Me.pnlNominalRange.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region


End Class
