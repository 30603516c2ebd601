' Declares part of the designer-generated MDIMain form class: the menu items on its menu and
' fields that hold a frmStartup, a frmSupport and a frmDataBackup instance. The menu items are
' WithEvents fields, so click handlers can bind to them with Handles clauses. Nothing in this part
' creates, shows or wires any of them.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these items. Because they are
    ''' WithEvents, any Handles-bound handler moves to the new object automatically when a field is
    ''' reassigned.
    ''' </summary>
    Friend WithEvents NominalCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccrualsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrepaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateMergeFileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is typed as a ToolStripSeparator rather than a menu item, so it acts as a visual
    ''' divider between neighbouring entries.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProformaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProformaBillingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProformaCashReceivedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProformaReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgedDebtorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceListingToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptsListingToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashAllocationsReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecurringInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecurringPaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecurringChequePaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecurringJournalsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportConsoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TakeDataBackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Each of these fields holds at most one form instance at a time and is Nothing until
    ''' assigned.
    ''' </summary>
    Private mobjfrmStartup As frmStartup
    Private objSupport As frmSupport
    Private objfrmDataBackup As frmDataBackup

End Class
