Partial Class MDIMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIMain))
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MattersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisbursementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkedDisbursementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BillClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashReceivedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleAllocationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProformaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProformaBillingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProformaCashReceivedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProformaReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgedDebtorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceListingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptsListingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashAllocationsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransfersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReconciliationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NominalLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NominalAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccrualsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrepaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecurringJournalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostTransactionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaySuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecurringInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecurringPaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeRecordingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankAndCashEntriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequePaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashReceiptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReconciliationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLodgementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecurringChequePaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NonCreditorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientByTakeonDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByMatterTypeSubtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByClientExtraDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByMatterExtraDetalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatterDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatterByExtraDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateMergeFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateMatterReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientAddressesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptsListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgedDebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NominalAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VATAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientBalancesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutlayAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintStatementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintChequesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisbursmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutstandingWIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatterDrCrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DormantMattersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptsListingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentsListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientBalancesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankBalancesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintChequesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransferListingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgedBalancesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseLedgerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceListingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgedCreditorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankAndCashEntriesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReconciliationToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelledChequesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NominalLedgerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncomeAndExpenditureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NominalDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodeOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescriptionOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfNominalCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListJournalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManagementAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeRecordingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WIPByClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WIPByStaffMemberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WIPByWorkTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WIPByDepartmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeVsBilledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RdPartyReturnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RdPartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form46GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form82ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form83ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForeignCurrencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatterTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatterSubtypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StaffMembersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostingDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepartmentCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VATRatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleOfFeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutlayAnalysisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RdPartyServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrenciesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LookupListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LookupListsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeriodEndRoutineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlterDataFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PracticeDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportConsoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TakeDataBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NominalCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateMergeFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpOnHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        Me.LedgerCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(843, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "Print"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 533)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(843, 25)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.ReportToolStripMenuItem, Me.ParametersToolStripMenuItem, Me.UtilitiesToolStripMenuItem, Me.ExitToolStripMenuItem1, Me.ExitToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(843, 28)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientsToolStripMenuItem, Me.MattersToolStripMenuItem, Me.LedgerCardToolStripMenuItem})
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        Me.ClientToolStripMenuItem.Size = New System.Drawing.Size(59, 24)
        Me.ClientToolStripMenuItem.Tag = "_MMCLIENTS_"
        Me.ClientToolStripMenuItem.Text = "Client"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(128, 24)
        Me.ClientsToolStripMenuItem.Tag = "_CLIENTS_"
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'MattersToolStripMenuItem
        '
        Me.MattersToolStripMenuItem.Name = "MattersToolStripMenuItem"
        Me.MattersToolStripMenuItem.Size = New System.Drawing.Size(128, 24)
        Me.MattersToolStripMenuItem.Tag = ""
        Me.MattersToolStripMenuItem.Text = "Matters"
        Me.MattersToolStripMenuItem.Visible = False
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OfficeAccountsToolStripMenuItem, Me.ClientAccountsToolStripMenuItem, Me.NominalLedgerToolStripMenuItem, Me.PurchaseLedgerToolStripMenuItem, Me.TimeRecordingToolStripMenuItem, Me.BankAndCashEntriesToolStripMenuItem, Me.NonCreditorsToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(81, 24)
        Me.AccountsToolStripMenuItem.Tag = "_MMACCOUNTS_"
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'OfficeAccountsToolStripMenuItem
        '
        Me.OfficeAccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisbursementsToolStripMenuItem, Me.LinkedDisbursementsToolStripMenuItem, Me.BillClientsToolStripMenuItem, Me.CashReceivedToolStripMenuItem, Me.SaleAllocationsToolStripMenuItem, Me.ToolStripMenuItem1, Me.ProformaToolStripMenuItem})
        Me.OfficeAccountsToolStripMenuItem.Name = "OfficeAccountsToolStripMenuItem"
        Me.OfficeAccountsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.OfficeAccountsToolStripMenuItem.Tag = "_OFFICEACCOUNTS_"
        Me.OfficeAccountsToolStripMenuItem.Text = "Office Accounts"
        '
        'DisbursementsToolStripMenuItem
        '
        Me.DisbursementsToolStripMenuItem.Name = "DisbursementsToolStripMenuItem"
        Me.DisbursementsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.DisbursementsToolStripMenuItem.Tag = "_DISBURSEMENTS_"
        Me.DisbursementsToolStripMenuItem.Text = "Disbursements"
        '
        'LinkedDisbursementsToolStripMenuItem
        '
        Me.LinkedDisbursementsToolStripMenuItem.Name = "LinkedDisbursementsToolStripMenuItem"
        Me.LinkedDisbursementsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.LinkedDisbursementsToolStripMenuItem.Tag = "_LINKEDDISBURSEMENTS_"
        Me.LinkedDisbursementsToolStripMenuItem.Text = "Linked Disbursements"
        '
        'BillClientsToolStripMenuItem
        '
        Me.BillClientsToolStripMenuItem.Name = "BillClientsToolStripMenuItem"
        Me.BillClientsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.BillClientsToolStripMenuItem.Tag = "_DIRECTBILLING_"
        Me.BillClientsToolStripMenuItem.Text = "Direct Billing"
        '
        'CashReceivedToolStripMenuItem
        '
        Me.CashReceivedToolStripMenuItem.Name = "CashReceivedToolStripMenuItem"
        Me.CashReceivedToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.CashReceivedToolStripMenuItem.Tag = "_CASHRECEIVED_"
        Me.CashReceivedToolStripMenuItem.Text = "Cash Received"
        '
        'SaleAllocationsToolStripMenuItem
        '
        Me.SaleAllocationsToolStripMenuItem.Name = "SaleAllocationsToolStripMenuItem"
        Me.SaleAllocationsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.SaleAllocationsToolStripMenuItem.Tag = "_SALEALLOCATIONS_"
        Me.SaleAllocationsToolStripMenuItem.Text = "Sale Allocations"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(219, 6)
        '
        'ProformaToolStripMenuItem
        '
        Me.ProformaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProformaBillingToolStripMenuItem, Me.ProformaCashReceivedToolStripMenuItem, Me.ProformaReportsToolStripMenuItem})
        Me.ProformaToolStripMenuItem.Name = "ProformaToolStripMenuItem"
        Me.ProformaToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.ProformaToolStripMenuItem.Tag = ""
        Me.ProformaToolStripMenuItem.Text = "Proforma"
        Me.ProformaToolStripMenuItem.ToolTipText = "_1_"
        '
        'ProformaBillingToolStripMenuItem
        '
        Me.ProformaBillingToolStripMenuItem.Name = "ProformaBillingToolStripMenuItem"
        Me.ProformaBillingToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.ProformaBillingToolStripMenuItem.Text = "Billing"
        '
        'ProformaCashReceivedToolStripMenuItem
        '
        Me.ProformaCashReceivedToolStripMenuItem.Name = "ProformaCashReceivedToolStripMenuItem"
        Me.ProformaCashReceivedToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.ProformaCashReceivedToolStripMenuItem.Text = "Cash Received"
        '
        'ProformaReportsToolStripMenuItem
        '
        Me.ProformaReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AgedDebtorsToolStripMenuItem, Me.InvoiceListingToolStripMenuItem2, Me.ReceiptsListingToolStripMenuItem2, Me.CashAllocationsReportToolStripMenuItem})
        Me.ProformaReportsToolStripMenuItem.Name = "ProformaReportsToolStripMenuItem"
        Me.ProformaReportsToolStripMenuItem.Size = New System.Drawing.Size(173, 24)
        Me.ProformaReportsToolStripMenuItem.Text = "Reports"
        '
        'AgedDebtorsToolStripMenuItem
        '
        Me.AgedDebtorsToolStripMenuItem.Name = "AgedDebtorsToolStripMenuItem"
        Me.AgedDebtorsToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.AgedDebtorsToolStripMenuItem.Text = "Aged Debtors"
        '
        'InvoiceListingToolStripMenuItem2
        '
        Me.InvoiceListingToolStripMenuItem2.Name = "InvoiceListingToolStripMenuItem2"
        Me.InvoiceListingToolStripMenuItem2.Size = New System.Drawing.Size(236, 24)
        Me.InvoiceListingToolStripMenuItem2.Text = "Invoice Listing"
        '
        'ReceiptsListingToolStripMenuItem2
        '
        Me.ReceiptsListingToolStripMenuItem2.Name = "ReceiptsListingToolStripMenuItem2"
        Me.ReceiptsListingToolStripMenuItem2.Size = New System.Drawing.Size(236, 24)
        Me.ReceiptsListingToolStripMenuItem2.Text = "Receipts Listing"
        '
        'CashAllocationsReportToolStripMenuItem
        '
        Me.CashAllocationsReportToolStripMenuItem.Name = "CashAllocationsReportToolStripMenuItem"
        Me.CashAllocationsReportToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.CashAllocationsReportToolStripMenuItem.Text = "Cash Allocations Report"
        '
        'ClientAccountsToolStripMenuItem
        '
        Me.ClientAccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PostTransactionsToolStripMenuItem, Me.TransfersToolStripMenuItem, Me.ReconciliationToolStripMenuItem})
        Me.ClientAccountsToolStripMenuItem.Name = "ClientAccountsToolStripMenuItem"
        Me.ClientAccountsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.ClientAccountsToolStripMenuItem.Tag = "_CLIENTACCOUNTS_"
        Me.ClientAccountsToolStripMenuItem.Text = "Client Accounts"
        '
        'PostTransactionsToolStripMenuItem
        '
        Me.PostTransactionsToolStripMenuItem.Name = "PostTransactionsToolStripMenuItem"
        Me.PostTransactionsToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.PostTransactionsToolStripMenuItem.Tag = "_POSTTRANSACTIONS_"
        Me.PostTransactionsToolStripMenuItem.Text = "Post Transactions"
        '
        'TransfersToolStripMenuItem
        '
        Me.TransfersToolStripMenuItem.Name = "TransfersToolStripMenuItem"
        Me.TransfersToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.TransfersToolStripMenuItem.Tag = "_TRANSFERS_"
        Me.TransfersToolStripMenuItem.Text = "Transfers"
        '
        'ReconciliationToolStripMenuItem
        '
        Me.ReconciliationToolStripMenuItem.Name = "ReconciliationToolStripMenuItem"
        Me.ReconciliationToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.ReconciliationToolStripMenuItem.Tag = "_CLIENTBANKREC_"
        Me.ReconciliationToolStripMenuItem.Text = "Reconciliation"
        '
        'NominalLedgerToolStripMenuItem
        '
        Me.NominalLedgerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JournalsToolStripMenuItem, Me.NominalAccountsToolStripMenuItem, Me.AccrualsToolStripMenuItem, Me.PrepaymentsToolStripMenuItem, Me.RecurringJournalsToolStripMenuItem})
        Me.NominalLedgerToolStripMenuItem.Name = "NominalLedgerToolStripMenuItem"
        Me.NominalLedgerToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.NominalLedgerToolStripMenuItem.Tag = "_NOMINALLEDGER_"
        Me.NominalLedgerToolStripMenuItem.Text = "Nominal Ledger"
        '
        'JournalsToolStripMenuItem
        '
        Me.JournalsToolStripMenuItem.Name = "JournalsToolStripMenuItem"
        Me.JournalsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.JournalsToolStripMenuItem.Tag = "_JOURNALS_"
        Me.JournalsToolStripMenuItem.Text = "Journals"
        '
        'NominalAccountsToolStripMenuItem
        '
        Me.NominalAccountsToolStripMenuItem.Name = "NominalAccountsToolStripMenuItem"
        Me.NominalAccountsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.NominalAccountsToolStripMenuItem.Tag = "_NOMINALACCS_"
        Me.NominalAccountsToolStripMenuItem.Text = "Nominal Accounts"
        '
        'AccrualsToolStripMenuItem
        '
        Me.AccrualsToolStripMenuItem.Name = "AccrualsToolStripMenuItem"
        Me.AccrualsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.AccrualsToolStripMenuItem.Text = "Accruals"
        '
        'PrepaymentsToolStripMenuItem
        '
        Me.PrepaymentsToolStripMenuItem.Name = "PrepaymentsToolStripMenuItem"
        Me.PrepaymentsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.PrepaymentsToolStripMenuItem.Text = "Prepayments"
        '
        'RecurringJournalsToolStripMenuItem
        '
        Me.RecurringJournalsToolStripMenuItem.Name = "RecurringJournalsToolStripMenuItem"
        Me.RecurringJournalsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.RecurringJournalsToolStripMenuItem.Text = "Recurring Journals"
        Me.RecurringJournalsToolStripMenuItem.ToolTipText = "_3_"
        '
        'PurchaseLedgerToolStripMenuItem
        '
        Me.PurchaseLedgerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PostTransactionsToolStripMenuItem1, Me.SetupSuppliersToolStripMenuItem})
        Me.PurchaseLedgerToolStripMenuItem.Name = "PurchaseLedgerToolStripMenuItem"
        Me.PurchaseLedgerToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.PurchaseLedgerToolStripMenuItem.Tag = "_PURCHASELEDGER_"
        Me.PurchaseLedgerToolStripMenuItem.Text = "Purchase Ledger"
        '
        'PostTransactionsToolStripMenuItem1
        '
        Me.PostTransactionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseInvoicesToolStripMenuItem, Me.PaySuppliersToolStripMenuItem, Me.RecurringInvoicesToolStripMenuItem, Me.RecurringPaymentsToolStripMenuItem})
        Me.PostTransactionsToolStripMenuItem1.Name = "PostTransactionsToolStripMenuItem1"
        Me.PostTransactionsToolStripMenuItem1.Size = New System.Drawing.Size(192, 24)
        Me.PostTransactionsToolStripMenuItem1.Tag = "_PURCHASEPOSTTRANS_"
        Me.PostTransactionsToolStripMenuItem1.Text = "Post Transactions"
        '
        'PurchaseInvoicesToolStripMenuItem
        '
        Me.PurchaseInvoicesToolStripMenuItem.Name = "PurchaseInvoicesToolStripMenuItem"
        Me.PurchaseInvoicesToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.PurchaseInvoicesToolStripMenuItem.Tag = "_PURCHASEINVOICES_"
        Me.PurchaseInvoicesToolStripMenuItem.Text = "Purchase Invoices"
        '
        'PaySuppliersToolStripMenuItem
        '
        Me.PaySuppliersToolStripMenuItem.Name = "PaySuppliersToolStripMenuItem"
        Me.PaySuppliersToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.PaySuppliersToolStripMenuItem.Tag = "_PURCHASEPAYMENTS_"
        Me.PaySuppliersToolStripMenuItem.Text = "Pay Suppliers"
        '
        'RecurringInvoicesToolStripMenuItem
        '
        Me.RecurringInvoicesToolStripMenuItem.Name = "RecurringInvoicesToolStripMenuItem"
        Me.RecurringInvoicesToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.RecurringInvoicesToolStripMenuItem.Text = "Recurring Invoices"
        Me.RecurringInvoicesToolStripMenuItem.ToolTipText = "_3_"
        '
        'RecurringPaymentsToolStripMenuItem
        '
        Me.RecurringPaymentsToolStripMenuItem.Name = "RecurringPaymentsToolStripMenuItem"
        Me.RecurringPaymentsToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.RecurringPaymentsToolStripMenuItem.Text = "Recurring Payments"
        Me.RecurringPaymentsToolStripMenuItem.ToolTipText = "_3_"
        '
        'SetupSuppliersToolStripMenuItem
        '
        Me.SetupSuppliersToolStripMenuItem.Name = "SetupSuppliersToolStripMenuItem"
        Me.SetupSuppliersToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.SetupSuppliersToolStripMenuItem.Tag = "_PURCHASESUPPLIERS_"
        Me.SetupSuppliersToolStripMenuItem.Text = "Setup Suppliers"
        '
        'TimeRecordingToolStripMenuItem
        '
        Me.TimeRecordingToolStripMenuItem.Name = "TimeRecordingToolStripMenuItem"
        Me.TimeRecordingToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.TimeRecordingToolStripMenuItem.Tag = "_TIMEREC_"
        Me.TimeRecordingToolStripMenuItem.Text = "Time Recording"
        '
        'BankAndCashEntriesToolStripMenuItem
        '
        Me.BankAndCashEntriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChequePaymentsToolStripMenuItem, Me.CashReceiptsToolStripMenuItem, Me.ReconciliationToolStripMenuItem1, Me.GroupLodgementToolStripMenuItem, Me.RecurringChequePaymentsToolStripMenuItem})
        Me.BankAndCashEntriesToolStripMenuItem.Name = "BankAndCashEntriesToolStripMenuItem"
        Me.BankAndCashEntriesToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.BankAndCashEntriesToolStripMenuItem.Tag = "_BANKANDCASHENTRIES_"
        Me.BankAndCashEntriesToolStripMenuItem.Text = "Bank and Cash Entries"
        '
        'ChequePaymentsToolStripMenuItem
        '
        Me.ChequePaymentsToolStripMenuItem.Name = "ChequePaymentsToolStripMenuItem"
        Me.ChequePaymentsToolStripMenuItem.Size = New System.Drawing.Size(262, 24)
        Me.ChequePaymentsToolStripMenuItem.Tag = "_BANDCCHEQUEPAYMENTS_"
        Me.ChequePaymentsToolStripMenuItem.Text = "Cheque Payments"
        '
        'CashReceiptsToolStripMenuItem
        '
        Me.CashReceiptsToolStripMenuItem.Name = "CashReceiptsToolStripMenuItem"
        Me.CashReceiptsToolStripMenuItem.Size = New System.Drawing.Size(262, 24)
        Me.CashReceiptsToolStripMenuItem.Tag = "_BANDCCASHRECEIPTS_"
        Me.CashReceiptsToolStripMenuItem.Text = "Cash Receipts"
        '
        'ReconciliationToolStripMenuItem1
        '
        Me.ReconciliationToolStripMenuItem1.Name = "ReconciliationToolStripMenuItem1"
        Me.ReconciliationToolStripMenuItem1.Size = New System.Drawing.Size(262, 24)
        Me.ReconciliationToolStripMenuItem1.Tag = "_BANDCREC_"
        Me.ReconciliationToolStripMenuItem1.Text = "Reconciliation"
        '
        'GroupLodgementToolStripMenuItem
        '
        Me.GroupLodgementToolStripMenuItem.Name = "GroupLodgementToolStripMenuItem"
        Me.GroupLodgementToolStripMenuItem.Size = New System.Drawing.Size(262, 24)
        Me.GroupLodgementToolStripMenuItem.Tag = "_BANDCLODGEMENTS_"
        Me.GroupLodgementToolStripMenuItem.Text = "Lodgements"
        '
        'RecurringChequePaymentsToolStripMenuItem
        '
        Me.RecurringChequePaymentsToolStripMenuItem.Name = "RecurringChequePaymentsToolStripMenuItem"
        Me.RecurringChequePaymentsToolStripMenuItem.Size = New System.Drawing.Size(262, 24)
        Me.RecurringChequePaymentsToolStripMenuItem.Text = "Recurring Cheque Payments"
        Me.RecurringChequePaymentsToolStripMenuItem.ToolTipText = "_3_"
        '
        'NonCreditorsToolStripMenuItem
        '
        Me.NonCreditorsToolStripMenuItem.Name = "NonCreditorsToolStripMenuItem"
        Me.NonCreditorsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.NonCreditorsToolStripMenuItem.Tag = "_NONCREDITORS_"
        Me.NonCreditorsToolStripMenuItem.Text = "Non Creditors"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientReportToolStripMenuItem, Me.AccountsReportToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(76, 24)
        Me.ReportToolStripMenuItem.Tag = "_MMREPORTS_"
        Me.ReportToolStripMenuItem.Text = "Reports "
        '
        'ClientReportToolStripMenuItem
        '
        Me.ClientReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientByTakeonDateToolStripMenuItem, Me.ByTypeToolStripMenuItem, Me.ByMatterTypeSubtypeToolStripMenuItem, Me.ByClientExtraDetailToolStripMenuItem, Me.ByMatterExtraDetalToolStripMenuItem, Me.MatterDetailsToolStripMenuItem, Me.MatterByExtraDetailToolStripMenuItem, Me.CreateMergeFileToolStripMenuItem, Me.CreateMatterReportToolStripMenuItem, Me.ClientAddressesToolStripMenuItem})
        Me.ClientReportToolStripMenuItem.Name = "ClientReportToolStripMenuItem"
        Me.ClientReportToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.ClientReportToolStripMenuItem.Text = "Client Report"
        Me.ClientReportToolStripMenuItem.Visible = False
        '
        'ClientByTakeonDateToolStripMenuItem
        '
        Me.ClientByTakeonDateToolStripMenuItem.Name = "ClientByTakeonDateToolStripMenuItem"
        Me.ClientByTakeonDateToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ClientByTakeonDateToolStripMenuItem.Text = "Client by Take-on date"
        '
        'ByTypeToolStripMenuItem
        '
        Me.ByTypeToolStripMenuItem.Name = "ByTypeToolStripMenuItem"
        Me.ByTypeToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ByTypeToolStripMenuItem.Text = "by client type"
        '
        'ByMatterTypeSubtypeToolStripMenuItem
        '
        Me.ByMatterTypeSubtypeToolStripMenuItem.Name = "ByMatterTypeSubtypeToolStripMenuItem"
        Me.ByMatterTypeSubtypeToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ByMatterTypeSubtypeToolStripMenuItem.Text = "by matter type / subtype"
        '
        'ByClientExtraDetailToolStripMenuItem
        '
        Me.ByClientExtraDetailToolStripMenuItem.Name = "ByClientExtraDetailToolStripMenuItem"
        Me.ByClientExtraDetailToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ByClientExtraDetailToolStripMenuItem.Text = "by client extra detail"
        '
        'ByMatterExtraDetalToolStripMenuItem
        '
        Me.ByMatterExtraDetalToolStripMenuItem.Name = "ByMatterExtraDetalToolStripMenuItem"
        Me.ByMatterExtraDetalToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ByMatterExtraDetalToolStripMenuItem.Text = "by matter extra detal"
        '
        'MatterDetailsToolStripMenuItem
        '
        Me.MatterDetailsToolStripMenuItem.Name = "MatterDetailsToolStripMenuItem"
        Me.MatterDetailsToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.MatterDetailsToolStripMenuItem.Text = "matter details"
        '
        'MatterByExtraDetailToolStripMenuItem
        '
        Me.MatterByExtraDetailToolStripMenuItem.Name = "MatterByExtraDetailToolStripMenuItem"
        Me.MatterByExtraDetailToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.MatterByExtraDetailToolStripMenuItem.Text = "matter by extra detail"
        '
        'CreateMergeFileToolStripMenuItem
        '
        Me.CreateMergeFileToolStripMenuItem.Name = "CreateMergeFileToolStripMenuItem"
        Me.CreateMergeFileToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.CreateMergeFileToolStripMenuItem.Text = "create merge file"
        '
        'CreateMatterReportToolStripMenuItem
        '
        Me.CreateMatterReportToolStripMenuItem.Name = "CreateMatterReportToolStripMenuItem"
        Me.CreateMatterReportToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.CreateMatterReportToolStripMenuItem.Text = "create matter report"
        '
        'ClientAddressesToolStripMenuItem
        '
        Me.ClientAddressesToolStripMenuItem.Name = "ClientAddressesToolStripMenuItem"
        Me.ClientAddressesToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ClientAddressesToolStripMenuItem.Text = "client addresses"
        '
        'AccountsReportToolStripMenuItem
        '
        Me.AccountsReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OfficeAccountToolStripMenuItem, Me.ClientAccountToolStripMenuItem, Me.PurchaseLedgerToolStripMenuItem1, Me.BankAndCashEntriesToolStripMenuItem1, Me.NominalLedgerToolStripMenuItem1, Me.TimeRecordingToolStripMenuItem1, Me.RdPartyReturnsToolStripMenuItem, Me.ForeignCurrencyToolStripMenuItem})
        Me.AccountsReportToolStripMenuItem.Name = "AccountsReportToolStripMenuItem"
        Me.AccountsReportToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.AccountsReportToolStripMenuItem.Text = "Accounts Report"
        Me.AccountsReportToolStripMenuItem.Visible = False
        '
        'OfficeAccountToolStripMenuItem
        '
        Me.OfficeAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceListingToolStripMenuItem, Me.ReceiptsListingToolStripMenuItem, Me.AgedDebToolStripMenuItem, Me.NominalAnalysisToolStripMenuItem, Me.VATAnalysisToolStripMenuItem, Me.ClientBalancesToolStripMenuItem, Me.OutlayAnalysisToolStripMenuItem, Me.PrintStatementsToolStripMenuItem, Me.PrintChequesToolStripMenuItem, Me.DisbursmentsToolStripMenuItem, Me.OutstandingWIPToolStripMenuItem, Me.MatterDrCrToolStripMenuItem, Me.DormantMattersToolStripMenuItem})
        Me.OfficeAccountToolStripMenuItem.Name = "OfficeAccountToolStripMenuItem"
        Me.OfficeAccountToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.OfficeAccountToolStripMenuItem.Text = "Office Account"
        '
        'InvoiceListingToolStripMenuItem
        '
        Me.InvoiceListingToolStripMenuItem.Name = "InvoiceListingToolStripMenuItem"
        Me.InvoiceListingToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.InvoiceListingToolStripMenuItem.Text = "Invoice listing"
        '
        'ReceiptsListingToolStripMenuItem
        '
        Me.ReceiptsListingToolStripMenuItem.Name = "ReceiptsListingToolStripMenuItem"
        Me.ReceiptsListingToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.ReceiptsListingToolStripMenuItem.Text = "Receipts listing"
        '
        'AgedDebToolStripMenuItem
        '
        Me.AgedDebToolStripMenuItem.Name = "AgedDebToolStripMenuItem"
        Me.AgedDebToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.AgedDebToolStripMenuItem.Text = "Aged debtors"
        '
        'NominalAnalysisToolStripMenuItem
        '
        Me.NominalAnalysisToolStripMenuItem.Name = "NominalAnalysisToolStripMenuItem"
        Me.NominalAnalysisToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.NominalAnalysisToolStripMenuItem.Text = "Nominal Analysis"
        '
        'VATAnalysisToolStripMenuItem
        '
        Me.VATAnalysisToolStripMenuItem.Name = "VATAnalysisToolStripMenuItem"
        Me.VATAnalysisToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.VATAnalysisToolStripMenuItem.Text = "VAT Analysis"
        '
        'ClientBalancesToolStripMenuItem
        '
        Me.ClientBalancesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailToolStripMenuItem, Me.SummaryToolStripMenuItem})
        Me.ClientBalancesToolStripMenuItem.Name = "ClientBalancesToolStripMenuItem"
        Me.ClientBalancesToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.ClientBalancesToolStripMenuItem.Text = "Client Balances"
        '
        'DetailToolStripMenuItem
        '
        Me.DetailToolStripMenuItem.Name = "DetailToolStripMenuItem"
        Me.DetailToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.DetailToolStripMenuItem.Text = "detail"
        '
        'SummaryToolStripMenuItem
        '
        Me.SummaryToolStripMenuItem.Name = "SummaryToolStripMenuItem"
        Me.SummaryToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.SummaryToolStripMenuItem.Text = "summary"
        '
        'OutlayAnalysisToolStripMenuItem
        '
        Me.OutlayAnalysisToolStripMenuItem.Name = "OutlayAnalysisToolStripMenuItem"
        Me.OutlayAnalysisToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.OutlayAnalysisToolStripMenuItem.Text = "Outlay analysis"
        '
        'PrintStatementsToolStripMenuItem
        '
        Me.PrintStatementsToolStripMenuItem.Name = "PrintStatementsToolStripMenuItem"
        Me.PrintStatementsToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.PrintStatementsToolStripMenuItem.Text = "Print statements"
        '
        'PrintChequesToolStripMenuItem
        '
        Me.PrintChequesToolStripMenuItem.Name = "PrintChequesToolStripMenuItem"
        Me.PrintChequesToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.PrintChequesToolStripMenuItem.Text = "Print cheques"
        '
        'DisbursmentsToolStripMenuItem
        '
        Me.DisbursmentsToolStripMenuItem.Name = "DisbursmentsToolStripMenuItem"
        Me.DisbursmentsToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.DisbursmentsToolStripMenuItem.Text = "Disbursements"
        '
        'OutstandingWIPToolStripMenuItem
        '
        Me.OutstandingWIPToolStripMenuItem.Name = "OutstandingWIPToolStripMenuItem"
        Me.OutstandingWIPToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.OutstandingWIPToolStripMenuItem.Text = "Outstanding WIP"
        '
        'MatterDrCrToolStripMenuItem
        '
        Me.MatterDrCrToolStripMenuItem.Name = "MatterDrCrToolStripMenuItem"
        Me.MatterDrCrToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.MatterDrCrToolStripMenuItem.Text = "Matter Dr/Cr"
        '
        'DormantMattersToolStripMenuItem
        '
        Me.DormantMattersToolStripMenuItem.Name = "DormantMattersToolStripMenuItem"
        Me.DormantMattersToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.DormantMattersToolStripMenuItem.Text = "Dormant matters"
        '
        'ClientAccountToolStripMenuItem
        '
        Me.ClientAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptsListingToolStripMenuItem1, Me.PaymentsListingToolStripMenuItem, Me.ClientBalancesToolStripMenuItem1, Me.BankBalancesToolStripMenuItem, Me.PrintChequesToolStripMenuItem1, Me.TransferListingsToolStripMenuItem, Me.AgedBalancesToolStripMenuItem})
        Me.ClientAccountToolStripMenuItem.Name = "ClientAccountToolStripMenuItem"
        Me.ClientAccountToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.ClientAccountToolStripMenuItem.Text = "Client Account"
        '
        'ReceiptsListingToolStripMenuItem1
        '
        Me.ReceiptsListingToolStripMenuItem1.Name = "ReceiptsListingToolStripMenuItem1"
        Me.ReceiptsListingToolStripMenuItem1.Size = New System.Drawing.Size(185, 24)
        Me.ReceiptsListingToolStripMenuItem1.Text = "Receipts listing"
        '
        'PaymentsListingToolStripMenuItem
        '
        Me.PaymentsListingToolStripMenuItem.Name = "PaymentsListingToolStripMenuItem"
        Me.PaymentsListingToolStripMenuItem.Size = New System.Drawing.Size(185, 24)
        Me.PaymentsListingToolStripMenuItem.Text = "Payments listing"
        '
        'ClientBalancesToolStripMenuItem1
        '
        Me.ClientBalancesToolStripMenuItem1.Name = "ClientBalancesToolStripMenuItem1"
        Me.ClientBalancesToolStripMenuItem1.Size = New System.Drawing.Size(185, 24)
        Me.ClientBalancesToolStripMenuItem1.Text = "Client Balances"
        '
        'BankBalancesToolStripMenuItem
        '
        Me.BankBalancesToolStripMenuItem.Name = "BankBalancesToolStripMenuItem"
        Me.BankBalancesToolStripMenuItem.Size = New System.Drawing.Size(185, 24)
        Me.BankBalancesToolStripMenuItem.Text = "Bank balances"
        '
        'PrintChequesToolStripMenuItem1
        '
        Me.PrintChequesToolStripMenuItem1.Name = "PrintChequesToolStripMenuItem1"
        Me.PrintChequesToolStripMenuItem1.Size = New System.Drawing.Size(185, 24)
        Me.PrintChequesToolStripMenuItem1.Text = "Print cheques"
        '
        'TransferListingsToolStripMenuItem
        '
        Me.TransferListingsToolStripMenuItem.Name = "TransferListingsToolStripMenuItem"
        Me.TransferListingsToolStripMenuItem.Size = New System.Drawing.Size(185, 24)
        Me.TransferListingsToolStripMenuItem.Text = "Transfer listings"
        '
        'AgedBalancesToolStripMenuItem
        '
        Me.AgedBalancesToolStripMenuItem.Name = "AgedBalancesToolStripMenuItem"
        Me.AgedBalancesToolStripMenuItem.Size = New System.Drawing.Size(185, 24)
        Me.AgedBalancesToolStripMenuItem.Text = "Aged balances"
        '
        'PurchaseLedgerToolStripMenuItem1
        '
        Me.PurchaseLedgerToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceListingToolStripMenuItem1, Me.PaymentListingToolStripMenuItem, Me.AgedCreditorsToolStripMenuItem})
        Me.PurchaseLedgerToolStripMenuItem1.Name = "PurchaseLedgerToolStripMenuItem1"
        Me.PurchaseLedgerToolStripMenuItem1.Size = New System.Drawing.Size(222, 24)
        Me.PurchaseLedgerToolStripMenuItem1.Text = "Purchase Ledger"
        '
        'InvoiceListingToolStripMenuItem1
        '
        Me.InvoiceListingToolStripMenuItem1.Name = "InvoiceListingToolStripMenuItem1"
        Me.InvoiceListingToolStripMenuItem1.Size = New System.Drawing.Size(179, 24)
        Me.InvoiceListingToolStripMenuItem1.Text = "Invoice listing"
        '
        'PaymentListingToolStripMenuItem
        '
        Me.PaymentListingToolStripMenuItem.Name = "PaymentListingToolStripMenuItem"
        Me.PaymentListingToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.PaymentListingToolStripMenuItem.Text = "Payment listing"
        '
        'AgedCreditorsToolStripMenuItem
        '
        Me.AgedCreditorsToolStripMenuItem.Name = "AgedCreditorsToolStripMenuItem"
        Me.AgedCreditorsToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.AgedCreditorsToolStripMenuItem.Text = "Aged creditors"
        '
        'BankAndCashEntriesToolStripMenuItem1
        '
        Me.BankAndCashEntriesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentsToolStripMenuItem, Me.ReceiptsToolStripMenuItem, Me.ReconciliationToolStripMenuItem2, Me.CancelledChequesToolStripMenuItem})
        Me.BankAndCashEntriesToolStripMenuItem1.Name = "BankAndCashEntriesToolStripMenuItem1"
        Me.BankAndCashEntriesToolStripMenuItem1.Size = New System.Drawing.Size(222, 24)
        Me.BankAndCashEntriesToolStripMenuItem1.Text = "Bank and Cash Entries"
        '
        'PaymentsToolStripMenuItem
        '
        Me.PaymentsToolStripMenuItem.Name = "PaymentsToolStripMenuItem"
        Me.PaymentsToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.PaymentsToolStripMenuItem.Text = "Payments"
        '
        'ReceiptsToolStripMenuItem
        '
        Me.ReceiptsToolStripMenuItem.Name = "ReceiptsToolStripMenuItem"
        Me.ReceiptsToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.ReceiptsToolStripMenuItem.Text = "Receipts"
        '
        'ReconciliationToolStripMenuItem2
        '
        Me.ReconciliationToolStripMenuItem2.Name = "ReconciliationToolStripMenuItem2"
        Me.ReconciliationToolStripMenuItem2.Size = New System.Drawing.Size(201, 24)
        Me.ReconciliationToolStripMenuItem2.Text = "Reconciliation"
        '
        'CancelledChequesToolStripMenuItem
        '
        Me.CancelledChequesToolStripMenuItem.Name = "CancelledChequesToolStripMenuItem"
        Me.CancelledChequesToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.CancelledChequesToolStripMenuItem.Text = "Cancelled cheques"
        '
        'NominalLedgerToolStripMenuItem1
        '
        Me.NominalLedgerToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrialBalanceToolStripMenuItem, Me.BalanceSheetToolStripMenuItem, Me.IncomeAndExpenditureToolStripMenuItem, Me.NominalDetailsToolStripMenuItem, Me.ListOfNominalCodesToolStripMenuItem, Me.ListJournalsToolStripMenuItem, Me.ManagementAccountToolStripMenuItem})
        Me.NominalLedgerToolStripMenuItem1.Name = "NominalLedgerToolStripMenuItem1"
        Me.NominalLedgerToolStripMenuItem1.Size = New System.Drawing.Size(222, 24)
        Me.NominalLedgerToolStripMenuItem1.Text = "Nominal Ledger"
        '
        'TrialBalanceToolStripMenuItem
        '
        Me.TrialBalanceToolStripMenuItem.Name = "TrialBalanceToolStripMenuItem"
        Me.TrialBalanceToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.TrialBalanceToolStripMenuItem.Text = "Trial balance"
        '
        'BalanceSheetToolStripMenuItem
        '
        Me.BalanceSheetToolStripMenuItem.Name = "BalanceSheetToolStripMenuItem"
        Me.BalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.BalanceSheetToolStripMenuItem.Text = "Balance sheet"
        '
        'IncomeAndExpenditureToolStripMenuItem
        '
        Me.IncomeAndExpenditureToolStripMenuItem.Name = "IncomeAndExpenditureToolStripMenuItem"
        Me.IncomeAndExpenditureToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.IncomeAndExpenditureToolStripMenuItem.Text = "Income and expenditure"
        '
        'NominalDetailsToolStripMenuItem
        '
        Me.NominalDetailsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodeOrderToolStripMenuItem, Me.DescriptionOrderToolStripMenuItem})
        Me.NominalDetailsToolStripMenuItem.Name = "NominalDetailsToolStripMenuItem"
        Me.NominalDetailsToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.NominalDetailsToolStripMenuItem.Text = "Nominal details"
        '
        'CodeOrderToolStripMenuItem
        '
        Me.CodeOrderToolStripMenuItem.Name = "CodeOrderToolStripMenuItem"
        Me.CodeOrderToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.CodeOrderToolStripMenuItem.Text = "code order"
        '
        'DescriptionOrderToolStripMenuItem
        '
        Me.DescriptionOrderToolStripMenuItem.Name = "DescriptionOrderToolStripMenuItem"
        Me.DescriptionOrderToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.DescriptionOrderToolStripMenuItem.Text = "description order"
        '
        'ListOfNominalCodesToolStripMenuItem
        '
        Me.ListOfNominalCodesToolStripMenuItem.Name = "ListOfNominalCodesToolStripMenuItem"
        Me.ListOfNominalCodesToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.ListOfNominalCodesToolStripMenuItem.Text = "List of nominal codes"
        '
        'ListJournalsToolStripMenuItem
        '
        Me.ListJournalsToolStripMenuItem.Name = "ListJournalsToolStripMenuItem"
        Me.ListJournalsToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.ListJournalsToolStripMenuItem.Text = "List journals"
        '
        'ManagementAccountToolStripMenuItem
        '
        Me.ManagementAccountToolStripMenuItem.Name = "ManagementAccountToolStripMenuItem"
        Me.ManagementAccountToolStripMenuItem.Size = New System.Drawing.Size(239, 24)
        Me.ManagementAccountToolStripMenuItem.Text = "Management account"
        '
        'TimeRecordingToolStripMenuItem1
        '
        Me.TimeRecordingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WIPByClientToolStripMenuItem, Me.WIPByStaffMemberToolStripMenuItem, Me.WIPByWorkTypeToolStripMenuItem, Me.WIPByDepartmentToolStripMenuItem, Me.TimeVsBilledToolStripMenuItem})
        Me.TimeRecordingToolStripMenuItem1.Name = "TimeRecordingToolStripMenuItem1"
        Me.TimeRecordingToolStripMenuItem1.Size = New System.Drawing.Size(222, 24)
        Me.TimeRecordingToolStripMenuItem1.Text = "Time Recordings"
        '
        'WIPByClientToolStripMenuItem
        '
        Me.WIPByClientToolStripMenuItem.Name = "WIPByClientToolStripMenuItem"
        Me.WIPByClientToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.WIPByClientToolStripMenuItem.Text = "WIP by client"
        '
        'WIPByStaffMemberToolStripMenuItem
        '
        Me.WIPByStaffMemberToolStripMenuItem.Name = "WIPByStaffMemberToolStripMenuItem"
        Me.WIPByStaffMemberToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.WIPByStaffMemberToolStripMenuItem.Text = "WIP by staff member"
        '
        'WIPByWorkTypeToolStripMenuItem
        '
        Me.WIPByWorkTypeToolStripMenuItem.Name = "WIPByWorkTypeToolStripMenuItem"
        Me.WIPByWorkTypeToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.WIPByWorkTypeToolStripMenuItem.Text = "WIP by work type"
        '
        'WIPByDepartmentToolStripMenuItem
        '
        Me.WIPByDepartmentToolStripMenuItem.Name = "WIPByDepartmentToolStripMenuItem"
        Me.WIPByDepartmentToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.WIPByDepartmentToolStripMenuItem.Text = "WIP by department"
        '
        'TimeVsBilledToolStripMenuItem
        '
        Me.TimeVsBilledToolStripMenuItem.Name = "TimeVsBilledToolStripMenuItem"
        Me.TimeVsBilledToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.TimeVsBilledToolStripMenuItem.Text = "Time vs billed"
        '
        'RdPartyReturnsToolStripMenuItem
        '
        Me.RdPartyReturnsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RdPartToolStripMenuItem, Me.Form46GToolStripMenuItem, Me.Form82ToolStripMenuItem, Me.Form83ToolStripMenuItem})
        Me.RdPartyReturnsToolStripMenuItem.Name = "RdPartyReturnsToolStripMenuItem"
        Me.RdPartyReturnsToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.RdPartyReturnsToolStripMenuItem.Text = "3rd party returns"
        '
        'RdPartToolStripMenuItem
        '
        Me.RdPartToolStripMenuItem.Name = "RdPartToolStripMenuItem"
        Me.RdPartToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.RdPartToolStripMenuItem.Text = "3rd party balance list"
        '
        'Form46GToolStripMenuItem
        '
        Me.Form46GToolStripMenuItem.Name = "Form46GToolStripMenuItem"
        Me.Form46GToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.Form46GToolStripMenuItem.Text = "form 46G"
        '
        'Form82ToolStripMenuItem
        '
        Me.Form82ToolStripMenuItem.Name = "Form82ToolStripMenuItem"
        Me.Form82ToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.Form82ToolStripMenuItem.Text = "form 8-2"
        '
        'Form83ToolStripMenuItem
        '
        Me.Form83ToolStripMenuItem.Name = "Form83ToolStripMenuItem"
        Me.Form83ToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.Form83ToolStripMenuItem.Text = "form 8-3"
        '
        'ForeignCurrencyToolStripMenuItem
        '
        Me.ForeignCurrencyToolStripMenuItem.Name = "ForeignCurrencyToolStripMenuItem"
        Me.ForeignCurrencyToolStripMenuItem.Size = New System.Drawing.Size(222, 24)
        Me.ForeignCurrencyToolStripMenuItem.Text = "foreign currency"
        '
        'ParametersToolStripMenuItem
        '
        Me.ParametersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MatterTypesToolStripMenuItem, Me.MatterSubtypesToolStripMenuItem, Me.StaffMembersToolStripMenuItem, Me.PostingDetailsToolStripMenuItem, Me.WorkTypesToolStripMenuItem, Me.DepartmentCodesToolStripMenuItem, Me.ClientTypesToolStripMenuItem, Me.VATRatesToolStripMenuItem, Me.ScaleOfFeesToolStripMenuItem, Me.OutlayAnalysisToolStripMenuItem1, Me.RdPartyServicesToolStripMenuItem, Me.CurrenciesToolStripMenuItem, Me.LookupListsToolStripMenuItem})
        Me.ParametersToolStripMenuItem.Name = "ParametersToolStripMenuItem"
        Me.ParametersToolStripMenuItem.Size = New System.Drawing.Size(95, 24)
        Me.ParametersToolStripMenuItem.Text = "Parameters"
        Me.ParametersToolStripMenuItem.Visible = False
        '
        'MatterTypesToolStripMenuItem
        '
        Me.MatterTypesToolStripMenuItem.Name = "MatterTypesToolStripMenuItem"
        Me.MatterTypesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.MatterTypesToolStripMenuItem.Text = "matter types"
        '
        'MatterSubtypesToolStripMenuItem
        '
        Me.MatterSubtypesToolStripMenuItem.Name = "MatterSubtypesToolStripMenuItem"
        Me.MatterSubtypesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.MatterSubtypesToolStripMenuItem.Text = "matter subtypes"
        '
        'StaffMembersToolStripMenuItem
        '
        Me.StaffMembersToolStripMenuItem.Name = "StaffMembersToolStripMenuItem"
        Me.StaffMembersToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.StaffMembersToolStripMenuItem.Text = "staff members"
        '
        'PostingDetailsToolStripMenuItem
        '
        Me.PostingDetailsToolStripMenuItem.Name = "PostingDetailsToolStripMenuItem"
        Me.PostingDetailsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.PostingDetailsToolStripMenuItem.Text = "posting details"
        '
        'WorkTypesToolStripMenuItem
        '
        Me.WorkTypesToolStripMenuItem.Name = "WorkTypesToolStripMenuItem"
        Me.WorkTypesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.WorkTypesToolStripMenuItem.Text = "work types"
        '
        'DepartmentCodesToolStripMenuItem
        '
        Me.DepartmentCodesToolStripMenuItem.Name = "DepartmentCodesToolStripMenuItem"
        Me.DepartmentCodesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.DepartmentCodesToolStripMenuItem.Text = "department codes"
        '
        'ClientTypesToolStripMenuItem
        '
        Me.ClientTypesToolStripMenuItem.Name = "ClientTypesToolStripMenuItem"
        Me.ClientTypesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.ClientTypesToolStripMenuItem.Text = "client types"
        '
        'VATRatesToolStripMenuItem
        '
        Me.VATRatesToolStripMenuItem.Name = "VATRatesToolStripMenuItem"
        Me.VATRatesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.VATRatesToolStripMenuItem.Text = "VAT rates"
        '
        'ScaleOfFeesToolStripMenuItem
        '
        Me.ScaleOfFeesToolStripMenuItem.Name = "ScaleOfFeesToolStripMenuItem"
        Me.ScaleOfFeesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.ScaleOfFeesToolStripMenuItem.Text = "scale of fees"
        '
        'OutlayAnalysisToolStripMenuItem1
        '
        Me.OutlayAnalysisToolStripMenuItem1.Name = "OutlayAnalysisToolStripMenuItem1"
        Me.OutlayAnalysisToolStripMenuItem1.Size = New System.Drawing.Size(199, 24)
        Me.OutlayAnalysisToolStripMenuItem1.Text = "outlay analysis"
        '
        'RdPartyServicesToolStripMenuItem
        '
        Me.RdPartyServicesToolStripMenuItem.Name = "RdPartyServicesToolStripMenuItem"
        Me.RdPartyServicesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.RdPartyServicesToolStripMenuItem.Text = "3rd party services"
        '
        'CurrenciesToolStripMenuItem
        '
        Me.CurrenciesToolStripMenuItem.Name = "CurrenciesToolStripMenuItem"
        Me.CurrenciesToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.CurrenciesToolStripMenuItem.Text = "currencies"
        '
        'LookupListsToolStripMenuItem
        '
        Me.LookupListsToolStripMenuItem.Name = "LookupListsToolStripMenuItem"
        Me.LookupListsToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.LookupListsToolStripMenuItem.Text = "Lookup Lists"
        '
        'UtilitiesToolStripMenuItem
        '
        Me.UtilitiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtilitiesToolStripMenuItem1, Me.LookupListsToolStripMenuItem1, Me.PeriodEndRoutineToolStripMenuItem, Me.DiaryToolStripMenuItem, Me.SystemCheckToolStripMenuItem, Me.AlterDataFilesToolStripMenuItem, Me.UsersToolStripMenuItem, Me.PracticeDetailsToolStripMenuItem, Me.SupportConsoleToolStripMenuItem, Me.TakeDataBackupToolStripMenuItem, Me.NominalCheckToolStripMenuItem, Me.CreateMergeFileToolStripMenuItem1})
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Size = New System.Drawing.Size(71, 24)
        Me.UtilitiesToolStripMenuItem.Tag = "_MMUTILITIES_"
        Me.UtilitiesToolStripMenuItem.Text = "Utilities"
        '
        'UtilitiesToolStripMenuItem1
        '
        Me.UtilitiesToolStripMenuItem1.Name = "UtilitiesToolStripMenuItem1"
        Me.UtilitiesToolStripMenuItem1.Size = New System.Drawing.Size(246, 24)
        Me.UtilitiesToolStripMenuItem1.Text = "settings"
        '
        'LookupListsToolStripMenuItem1
        '
        Me.LookupListsToolStripMenuItem1.Name = "LookupListsToolStripMenuItem1"
        Me.LookupListsToolStripMenuItem1.Size = New System.Drawing.Size(246, 24)
        Me.LookupListsToolStripMenuItem1.Text = "lookup lists"
        '
        'PeriodEndRoutineToolStripMenuItem
        '
        Me.PeriodEndRoutineToolStripMenuItem.Name = "PeriodEndRoutineToolStripMenuItem"
        Me.PeriodEndRoutineToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.PeriodEndRoutineToolStripMenuItem.Text = "period end routine"
        '
        'DiaryToolStripMenuItem
        '
        Me.DiaryToolStripMenuItem.Name = "DiaryToolStripMenuItem"
        Me.DiaryToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.DiaryToolStripMenuItem.Text = "diary"
        Me.DiaryToolStripMenuItem.Visible = False
        '
        'SystemCheckToolStripMenuItem
        '
        Me.SystemCheckToolStripMenuItem.Name = "SystemCheckToolStripMenuItem"
        Me.SystemCheckToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.SystemCheckToolStripMenuItem.Text = "system check"
        Me.SystemCheckToolStripMenuItem.Visible = False
        '
        'AlterDataFilesToolStripMenuItem
        '
        Me.AlterDataFilesToolStripMenuItem.Name = "AlterDataFilesToolStripMenuItem"
        Me.AlterDataFilesToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.AlterDataFilesToolStripMenuItem.Text = "alter data files"
        Me.AlterDataFilesToolStripMenuItem.Visible = False
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.UsersToolStripMenuItem.Text = "Users"
        '
        'PracticeDetailsToolStripMenuItem
        '
        Me.PracticeDetailsToolStripMenuItem.Name = "PracticeDetailsToolStripMenuItem"
        Me.PracticeDetailsToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.PracticeDetailsToolStripMenuItem.Text = "registration and licencing"
        '
        'SupportConsoleToolStripMenuItem
        '
        Me.SupportConsoleToolStripMenuItem.Name = "SupportConsoleToolStripMenuItem"
        Me.SupportConsoleToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.SupportConsoleToolStripMenuItem.Text = "remote support console"
        '
        'TakeDataBackupToolStripMenuItem
        '
        Me.TakeDataBackupToolStripMenuItem.Name = "TakeDataBackupToolStripMenuItem"
        Me.TakeDataBackupToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.TakeDataBackupToolStripMenuItem.Text = "Pribetia.NET data backup"
        '
        'NominalCheckToolStripMenuItem
        '
        Me.NominalCheckToolStripMenuItem.Name = "NominalCheckToolStripMenuItem"
        Me.NominalCheckToolStripMenuItem.Size = New System.Drawing.Size(246, 24)
        Me.NominalCheckToolStripMenuItem.Text = "Nominal Check"
        '
        'CreateMergeFileToolStripMenuItem1
        '
        Me.CreateMergeFileToolStripMenuItem1.Name = "CreateMergeFileToolStripMenuItem1"
        Me.CreateMergeFileToolStripMenuItem1.Size = New System.Drawing.Size(246, 24)
        Me.CreateMergeFileToolStripMenuItem1.Text = "Create Merge File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem1, Me.HelpOnHelpToolStripMenuItem, Me.AboutToolStripMenuItem1})
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(53, 24)
        Me.ExitToolStripMenuItem1.Tag = "_MMHELP_"
        Me.ExitToolStripMenuItem1.Text = "Help"
        '
        'SearchToolStripMenuItem1
        '
        Me.SearchToolStripMenuItem1.Name = "SearchToolStripMenuItem1"
        Me.SearchToolStripMenuItem1.Size = New System.Drawing.Size(161, 24)
        Me.SearchToolStripMenuItem1.Text = "search"
        '
        'HelpOnHelpToolStripMenuItem
        '
        Me.HelpOnHelpToolStripMenuItem.Name = "HelpOnHelpToolStripMenuItem"
        Me.HelpOnHelpToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.HelpOnHelpToolStripMenuItem.Text = "help on help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(161, 24)
        Me.AboutToolStripMenuItem1.Text = "about"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(45, 24)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(561, 133)
        Me.CtlPermissions1.Margin = New System.Windows.Forms.Padding(5)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(53, 44)
        Me.CtlPermissions1.TabIndex = 11
        Me.CtlPermissions1.Visible = False
        '
        'LedgerCardToolStripMenuItem
        '
        Me.LedgerCardToolStripMenuItem.Name = "LedgerCardToolStripMenuItem"
        Me.LedgerCardToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LedgerCardToolStripMenuItem.Text = "Ledger Card"
        '
        'MDIMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(843, 558)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MDIMain"
        Me.TransparencyKey = System.Drawing.Color.White
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
