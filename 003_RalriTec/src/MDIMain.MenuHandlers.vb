' Menu and toolbar handlers for the main MDI window. The constructor sets the title from
' gobjVersion and shows the window, and most Click handlers open a feature by constructing a form,
' some also calling Show or LoadForm. CtlPermissions1.SetPermissions runs on Load and again on
' every Paint. Some handlers wait for confirmation through MsgBox or clsMessage before acting.
' Closing the window disposes the startup form given to the constructor and exits the application,
' and GetMenues walks a menu tree recursively for callers outside these handlers.
Option Explicit On
Option Strict Off

Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the startup form so MDIMain_FormClosed can dispose it when this window closes. The
    ''' title joins three gobjVersion values: a name "Ledger", app version "2.1" and database
    ''' version "9" give "Ledger 2.1 (dbVersion: 9)".
    ''' </summary>
    Public Sub New(ByVal objfrmStartup As frmStartup)

        ' This call is required by the Windows Form Designer.
        mobjfrmStartup = objfrmStartup
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = gobjVersion.sdbName & " " & gobjVersion.getAppVersion() & " (dbVersion: " & gobjVersion.getDBVersion() & ")"


        ' The constructor shows the window itself, so callers only need to construct it. The first
        ' Show raises Load, so MDIMain_Load applies permissions before the constructor returns.
        Me.Show()

    End Sub

    ''' <summary>
    ''' Only ever incremented and never reset, so closing a window does not free its number: the
    ''' first click gives "Window 1" and the second "Window 2", whatever has been closed in between.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0

    ''' <summary>
    ''' Creates a blank Form as an MDI child of this window. The new window is displayed only
    ''' because Show is called. No reference is kept here beyond MdiChildren.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form

        ' Set the Parent Form of the Child window.
        ChildForm.MdiParent = Me


        ' Increment the counter used to make the new window's Text property unique.
        m_ChildFormNumber += 1

        ' Set the Text property of the child form. 
        ChildForm.Text = "Window " & m_ChildFormNumber

        ' Display the new form.
        ChildForm.Show()
    End Sub

    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        Dim OpenFileDialog As New OpenFileDialog
        Dim FileName As String = ""

        ' The dialog opens in the user's Documents folder.
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Each pair in the filter is description|pattern. With two pairs the dialog starts on the
        ' first, so *.txt files are listed by default.
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        ' FileName keeps its initial "" unless the user confirms with OK.
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            FileName = OpenFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler. It repeats the
    ''' OpenFile pattern with a save dialog.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        Dim FileName As String = ""

        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If (SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            FileName = SaveFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' There is no Handles clause. It exits at once without the confirmation that
    ''' ExitToolStripMenuItem2_Click asks for.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub


    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' LayoutMdi arranges only the MDI children of this form. This handler and the next two differ
    ''' only in the MdiLayout value, and none of the three has a Handles clause.
    ''' </summary>
    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ''' <summary>
    ''' There is no Handles clause. MdiChildren returns an array, so closing each child inside the
    ''' loop does not change the sequence being walked.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Unlike most handlers here, this one opens the form through LoadForm, which returns a
    ''' Boolean, instead of using the constructor alone or Show.
    ''' </summary>
    Private Sub ClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsToolStripMenuItem.Click
        Dim OBJFRMCLIENTS As New frmClientMatter

        Dim blnSuccess As Boolean
        blnSuccess = OBJFRMCLIENTS.LoadForm

    End Sub

    ''' <summary>
    ''' Constructing frmDisbursement is the handler's only step. Whatever the form displays comes
    ''' from its constructor, and the local reference ends with the handler. Many handlers below
    ''' follow the same pattern.
    ''' </summary>
    Private Sub DisbursementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisbursementsToolStripMenuItem.Click
        Dim objFrmDisbs As New frmDisbursement
    End Sub

    Private Sub ExitToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem2.Click
        ' Any answer other than OK, including closing the box, returns before anything is hidden.
        If MsgBox("Are you sure you wish to exit from Pribetia.NET ?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Exit Sub
        ' Hiding first removes the main window from view before the application shuts down its
        ' forms.
        Me.Hide()
        ' Application.Exit closes the open forms, which raises this window's FormClosed and runs
        ' MDIMain_FormClosed.
        Application.Exit()
    End Sub

    Private Sub LinkedDisbursementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkedDisbursementsToolStripMenuItem.Click
        Dim objFrmDisbs As New frmLinkedDisbursement
    End Sub

    Private Sub CashReceivedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashReceivedToolStripMenuItem.Click
        Dim objfrmCashReceived As New frmCashReceived
    End Sub

    Private Sub AllocationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleAllocationsToolStripMenuItem.Click
        ' The frmCashReceiptsPayment constructor takes two arguments, and both are passed as
        ' Nothing when it is opened from the menu.
        Dim objFRMCASHRECEIPTSPAYMENT As New frmCashReceiptsPayment(Nothing, Nothing)
    End Sub

    Private Sub PostTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostTransactionsToolStripMenuItem.Click
        Dim objfrm As New frmClientTransaction
    End Sub

    ''' <summary>
    ''' Runs on every close of the main window, whether from the exit confirmation or from the
    ''' window's own close button.
    ''' </summary>
    Private Sub MDIMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' An exception from Dispose or Exit is caught and discarded, so closing the main window
        ' raises no error to the user. If Dispose throws, Exit is not reached in this handler.
        Try
            mobjfrmStartup.Dispose()
            Application.Exit()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Depth-first, parent before children. For File containing Open, a separator, and Recent
    ''' containing Doc1, menues receives File, Open, Recent, Doc1. Items that are not
    ''' ToolStripMenuItem, such as separators, are skipped along with anything beneath them. menues
    ''' must already exist, because Add is called on it directly.
    ''' </summary>
    Public Sub GetMenues(ByVal Current As ToolStripMenuItem, ByRef menues As List(Of ToolStripMenuItem))
        menues.Add(Current)
        For Each item As ToolStripItem In Current.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                GetMenues(DirectCast(item, ToolStripMenuItem), menues)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unlike most handlers here, this one calls Show explicitly after constructing the form.
    ''' </summary>
    Private Sub TransfersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransfersToolStripMenuItem.Click
        Dim objFrm As New frmClientTransfer
        objFrm.Show()

    End Sub

    Private Sub JournalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalsToolStripMenuItem.Click
        Dim objFrm As New frmJournal
    End Sub

    Private Sub PurchaseInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseInvoicesToolStripMenuItem.Click
        Dim objFrm As New frmPurchaseInvoice
    End Sub

    Private Sub PaySuppliersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaySuppliersToolStripMenuItem.Click
        Dim objfrm As New frmPurchasePayment
    End Sub

    Private Sub ChequePaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChequePaymentsToolStripMenuItem.Click
        Dim objfrm As New frmChequePayment
    End Sub

    Private Sub CashReceiptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashReceiptsToolStripMenuItem.Click
        Dim objFrm As New frmCashReceipt
    End Sub

    Private Sub MattersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MattersToolStripMenuItem.Click
        frmMatter.Show()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New frmTest
        obj.Show()
    End Sub

    Private Sub PeriodEndRoutineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeriodEndRoutineToolStripMenuItem.Click
        ' Both prompts must return True before frmPeriodEnd is created. Declining either one
        ' leaves nothing opened.
        If clsMessage.ShowQuestion("Confirm action", "This option will CLEAR OFF all your existing transactions and bring them to an OPENING BALANCE situation. " & vbCrLf & vbCrLf & _
                                   "It is IMPORTANT that you take a BACKUP of your data before running this option. " & vbCrLf & vbCrLf & _
                                   "do you wish to continue ?") Then
            If clsMessage.ShowQuestion("Reconfirm action", "Do you still wish to continue ?") = True Then
                Dim objFrm As New frmPeriodEnd
                ' The period-end form is opened through LoadForm, not Show.
                objFrm.LoadForm()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each click opens a new frmLookup instance. LookupListsToolStripMenuItem1_Click does the same
    ''' from a second menu item.
    ''' </summary>
    Private Sub LookupListsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookupListsToolStripMenuItem.Click
        Dim objFrm As New frmLookup
        objFrm.Show()
    End Sub

    Private Sub DirectBillingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' WithEvents lets objfrmLodgement_OpenAgain receive the form's OpenAgain event. Assigning a
    ''' new form moves the handler from the old instance to the new one.
    ''' </summary>
    Dim WithEvents objfrmLodgement As frmLodgement
    Private Sub GroupLodgementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupLodgementToolStripMenuItem.Click
        ' Stores the form in the WithEvents field rather than a local variable, so its OpenAgain
        ' event stays connected after this handler ends.
        objfrmLodgement = New frmLodgement
    End Sub


    Private Sub SetupSuppliersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupSuppliersToolStripMenuItem.Click
        ' frmSupplier serves both creditors and non-creditors. The enum passed here selects the
        ' creditor case, and the next handler passes the non-creditor value.
        Dim objfrmSupplier As New frmSupplier(Enums.enumSUPPLIERTYPE.enumSUPPLIERTYPE_CREDITOR)
    End Sub

    Private Sub NonCreditorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NonCreditorsToolStripMenuItem.Click
        Dim objFrm As New frmSupplier(Enums.enumSUPPLIERTYPE.enumSUPPLIERTYPE_NONCREDITOR)
    End Sub

    Private Sub NominalAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NominalAccountsToolStripMenuItem.Click
        Dim objfrmNominal As New frmNominal
    End Sub


    Private Sub ReconciliationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReconciliationToolStripMenuItem1.Click
        ' The same Reconciliation form covers office and client accounts. This item passes OFFICE,
        ' and ReconciliationToolStripMenuItem_Click passes CLIENT.
        Dim objfrmReconciliation As New Reconciliation(Reconciliation.enumRECONCILIATIONTYPE.OFFICE)
    End Sub

    Private Sub ReconciliationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReconciliationToolStripMenuItem.Click
        Dim objfrmReconciliation As New Reconciliation(Reconciliation.enumRECONCILIATIONTYPE.CLIENT)
    End Sub

    Private Sub UtilitiesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtilitiesToolStripMenuItem1.Click
        Dim objFRMUTILITY As New frmSettings
    End Sub

    Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToolStripMenuItem.Click
        Dim objfrmProformaReports As New frmReports
    End Sub

    Private Sub LookupListsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookupListsToolStripMenuItem1.Click
        Dim objFrm As New frmLookup
        objFrm.Show()
    End Sub


    Private Sub TimeRecordingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeRecordingToolStripMenuItem.Click
        Dim objFrm As New frmTime
    End Sub

    Private Sub UsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersToolStripMenuItem.Click
        Dim objFrm As New frmUsers
    End Sub

    Private Sub BillClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillClientsToolStripMenuItem.Click
        Dim objfrmDirectBilling As New frmDirectBilling
        objfrmDirectBilling.Show()
    End Sub

    ''' <summary>
    ''' Permissions are reapplied on every repaint, not only when the window first loads.
    ''' </summary>
    Private Sub MDIMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        CtlPermissions1.SetPermissions()
    End Sub

    ''' <summary>
    ''' Runs during the first Show called from the constructor.
    ''' </summary>
    Private Sub MDIMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CtlPermissions1.SetPermissions()
    End Sub

    Private Sub NominalCheckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NominalCheckToolStripMenuItem.Click
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to run the nominal check ?") = True Then
            ' dbNominalCheck reports its outcome as a Boolean, and the user sees an info message
            ' for True or a warning for False.
            Dim blnSuccess As Boolean = dbNominalCheck()
            If blnSuccess = True Then
                clsMessage.ShowInfo("Action successful", "The nominal check completed")
            Else
                clsMessage.ShowWarning("Action failed", "Nominal check did not complete successfully")
            End If
        End If
    End Sub

    Private Sub PracticeDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PracticeDetailsToolStripMenuItem.Click
        ' Opens frmRegistration with the NORMAL status value.
        Dim objForm As New frmRegistration(frmRegistration.enumSTATUS.enumSTATUS_NORMAL)
    End Sub

    Private Sub AccrualsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccrualsToolStripMenuItem.Click
        ' frmAccrual handles both accruals and prepayments. The form type enum chosen here selects
        ' accruals, and the next handler selects prepayments.
        Dim objfrm As New frmAccrual(frmAccrual.enumFORMTYPE.enumFORMTYPE_ACCRUALS)
    End Sub

    Private Sub PrepaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrepaymentsToolStripMenuItem.Click
        Dim objfrm As New frmAccrual(frmAccrual.enumFORMTYPE.enumFORMTYPE_PREPAYMENTS)
    End Sub

    Private Sub CreateMergeFileToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateMergeFileToolStripMenuItem1.Click
        Dim objFRM As New frmClientMerge
        objFRM.Show()
    End Sub

    Private Sub ProformaBillingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProformaBillingToolStripMenuItem.Click
        Dim objFRM As New frmProformaBilling
    End Sub

    Private Sub ProformaCashReceivedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProformaCashReceivedToolStripMenuItem.Click
        Dim objFRM As New frmProformaCashReceived
    End Sub

    Private Sub ProformaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProformaToolStripMenuItem.Click

    End Sub

    Private Sub RecurringInvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringInvoicesToolStripMenuItem.Click
        Dim objfrm As New frmRecurringPurchaseInvoice
    End Sub

    Private Sub RecurringPaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringPaymentsToolStripMenuItem.Click
        Dim objfrm As New frmRecurringPurchasePayment
    End Sub

    Private Sub RecurringChequePaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringChequePaymentsToolStripMenuItem.Click
        Dim objfrm As New frmRecurringChequePayment
    End Sub

    Private Sub TestToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim x As Integer = "hello"
        Catch ex As Exception
            LogError(ex.ToString)
        End Try

    End Sub

    Private Sub RecurringJournalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringJournalsToolStripMenuItem.Click
        Dim objfrm As New frmRecurringJournal
    End Sub

    Private Sub SupportConsoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportConsoleToolStripMenuItem.Click
        ' Assigns to objSupport instead of a local variable, so the reference outlives this
        ' handler.
        objSupport = New frmSupport
    End Sub

    ''' <summary>
    ''' There is no Handles clause, and the Boolean from clsInstructionProcessor.Test is kept only
    ''' in a local variable.
    ''' </summary>
    Private Sub TestToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim blnSuccess As Boolean = clsInstructionProcessor.Test()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim objfrmAbout As New frmabout
    End Sub

    Private Sub TakeDataBackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakeDataBackupToolStripMenuItem.Click
        ' Like objSupport, objfrmDataBackup keeps its reference after the handler returns.
        objfrmDataBackup = New frmDataBackup
    End Sub

    ''' <summary>
    ''' When the lodgement form raises OpenAgain, a fresh frmLodgement replaces it in the WithEvents
    ''' field. The handler then moves to the new instance, so the cycle can repeat.
    ''' </summary>
    Private Sub objfrmLodgement_OpenAgain() Handles objfrmLodgement.OpenAgain
        objfrmLodgement = New frmLodgement
    End Sub
    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub LedgerCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LedgerCardToolStripMenuItem.Click

        Dim objFRM As New frmLedgerCard()
        objFRM.Show()

        ' Clearing the local reference does not close the form: a shown form stays open until it
        ' is closed.
        objFRM = Nothing


    End Sub
End Class
