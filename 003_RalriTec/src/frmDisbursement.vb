''' <summary>
''' The office disbursement list (Accounts › Office Accounts › Disbursements): post, edit, view,
''' cancel, transfer and write off disbursements. The constructor shows the form.
''' </summary>
Partial Public Class frmDisbursement

    ''' <summary>
    ''' WithEvents routes each child form's events to the handlers below. Assigning a new form
    ''' replaces the old one, so only the newest form's events are handled.
    ''' </summary>
    Private WithEvents objfrmDisbursementAdd As frmDisbursementAdd
    Private WithEvents objfrmDisbursementTransfer As frmDisbursementTransfer
    Private WithEvents objfrmDisbursementWriteoff As frmDisbursementWriteoff

    Public Sub New()

        ' The Load handler is attached before Show, so it runs when Show first loads the form.
        AddHandler Me.Load, AddressOf frmDisbursement_Load
        ' Required for Windows Form Designer support.
        Me.InitializeComponent()
        Me.Show()

    End Sub

    Private Sub frmDisbursement_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The list is filled first, then the selected row's number is copied into txtTransNo.
        Me.DISBURSEMENTSTableAdapter.Fill(Me.DisbursementDataSet1.DISBURSEMENTS)
        ReadSelectedTransNo()
    End Sub

    ''' <summary>
    ''' Copies the Number of the selected row (Cells(0)) into txtTransNo.
    ''' </summary>
    Private Sub ReadSelectedTransNo()
        ' If no row is selected, txtTransNo keeps its previous value.
        If Not DataGridView1.SelectedRows Is Nothing _
           AndAlso DataGridView1.SelectedRows.Count > 0 _
           AndAlso Not DataGridView1.SelectedRows(0) Is Nothing Then
            ' The first cell's value is converted implicitly to text.
            Me.txtTransNo.Text = (DataGridView1.SelectedRows(0).Cells(0).Value)
        End If
    End Sub

    Private Sub RefreshGrid()
        Me.DISBURSEMENTSTableAdapter.Fill(Me.DisbursementDataSet1.DISBURSEMENTS)
        ReadSelectedTransNo()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hide keeps this instance and its grid alive, unlike Close.
        Me.Hide()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        objfrmDisbursementAdd = New frmDisbursementAdd
    End Sub

    ''' <summary>
    ''' Re-reads the selection, then opens the add form in view mode. It is called both from the
    ''' View button and from a double-click.
    ''' </summary>
    Public Function doView() As Boolean
        ReadSelectedTransNo()
        ' Val turns an empty or non-numeric txtTransNo into 0.
        objfrmDisbursementAdd = New frmDisbursementAdd(Val(Me.txtTransNo.Text), True)
    End Function

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ReadSelectedTransNo()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        doView()
    End Sub

    ''' <summary>
    ''' A disbursement that is billed, cancelled or written off cannot be edited
    ''' (dbValidateDisbursementEdit).
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Edit, cancel, transfer and write-off all follow the same steps: read the number, treat 0
        ' as no selection, then ask dbValidateDisbursementEdit.
        Dim lTransNo As Long = Val(Me.txtTransNo.Text)
        If lTransNo = 0 Then Exit Sub
        If Not DataAccess.dbValidateDisbursementEdit(lTransNo) Then
            clsMessage.ShowWarning("Cannot edit disbursement", "Disbursement " & lTransNo & " is billed, cancelled or written off, or is a linked disbursement, and cannot be edited.")
            Exit Sub
        End If
        ' False opens the add form for editing rather than viewing.
        objfrmDisbursementAdd = New frmDisbursementAdd(lTransNo, False)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    Private Sub btnCancelDisb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelDisb.Click
        Dim objDisbCancel As New clsDisbCancel
        ' The number is set before validation, because both the check and Save use it.
        objDisbCancel.lTransNo = Val(Me.txtTransNo.Text)
        If objDisbCancel.lTransNo = 0 Then Exit Sub
        If Not DataAccess.dbValidateDisbursementEdit(objDisbCancel.lTransNo) Then
            clsMessage.ShowWarning("Cannot cancel disbursement", "Disbursement " & objDisbCancel.lTransNo & " is billed, cancelled or written off, or is a linked disbursement, and cannot be cancelled.")
            Exit Sub
        End If
        ' The cancel is saved only after the user confirms, and the grid refreshes only when Save
        ' returns True.
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to cancel disbursement " & objDisbCancel.lTransNo & "?") Then
            If objDisbCancel.Save() Then
                clsMessage.ShowInfo("Action successful", "Disbursement " & objDisbCancel.lTransNo & " was cancelled")
                RefreshGrid()
            Else
                clsMessage.ShowWarning("Action failed", "Disbursement was not cancelled")
            End If
        End If
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Dim lTransNo As Long = Val(Me.txtTransNo.Text)
        If lTransNo = 0 Then Exit Sub
        If Not DataAccess.dbValidateDisbursementEdit(lTransNo) Then
            clsMessage.ShowWarning("Cannot transfer disbursement", "Disbursement " & lTransNo & " is billed, cancelled or written off, or is a linked disbursement, and cannot be transferred.")
            Exit Sub
        End If
        objfrmDisbursementTransfer = New frmDisbursementTransfer(lTransNo)
    End Sub

    Private Sub btnWriteoff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteoff.Click
        Dim lTransNo As Long = Val(Me.txtTransNo.Text)
        If lTransNo = 0 Then Exit Sub
        If Not DataAccess.dbValidateDisbursementEdit(lTransNo) Then
            clsMessage.ShowWarning("Cannot write off disbursement", "Disbursement " & lTransNo & " is billed, cancelled or written off, or is a linked disbursement, and cannot be written off.")
            Exit Sub
        End If
        objfrmDisbursementWriteoff = New frmDisbursementWriteoff(lTransNo)
    End Sub

    ''' <summary>
    ''' After a save, OpenAgain opens another blank add form.
    ''' </summary>
    Private Sub objfrmDisbursementAdd_OpenAgain() Handles objfrmDisbursementAdd.OpenAgain
        objfrmDisbursementAdd = New frmDisbursementAdd
    End Sub

    ''' <summary>
    ''' One handler refreshes the grid for the UpdateGrid events of all three child forms.
    ''' </summary>
    Private Sub objfrmDisbursementAdd_UpdateGrid() Handles objfrmDisbursementAdd.UpdateGrid, objfrmDisbursementTransfer.UpdateGrid, objfrmDisbursementWriteoff.UpdateGrid
        RefreshGrid()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The report form is created with the disbursement list report constant.
        Dim objReports As New frmReports(REPORT_DISBURSEMENTS_LIST)
    End Sub

End Class
