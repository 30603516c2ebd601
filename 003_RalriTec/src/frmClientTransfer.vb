''' <summary>
''' Lists client transfers in grdClientTransfer and opens child forms to add, edit or view them. The
''' grid is filled from VwClientTransferTableAdapter into PribetiaDataSet3 and sorted descending on
''' its first column. The Add button pops up a menu whose items each create one of four transfer-add
''' forms, two of them with a direction of 0 or 1. Each child is held in a WithEvents field, so its
''' OpenAgain event replaces it with a fresh instance and its UpdateGrid event refills and re-sorts
''' the grid. txtSelectedTransNo is the shared state: refills, sorts and clicks copy the selected
''' row's TransNo into it, and Edit and View read it back to open frmClientTransactionAdd.
''' </summary>
Public Class frmClientTransfer

    ''' <summary>
    ''' These fields are WithEvents, so the Handles clauses below receive OpenAgain and UpdateGrid
    ''' from whichever instance is stored now; each menu click or reopen replaces the stored
    ''' instance.
    ''' </summary>
    Private WithEvents objfrmClientTransferBankToBankAdd As frmClientTransferBankToBankAdd

    Private WithEvents objfrmClientTransferMattToMattAdd As frmClientTransferMattToMattAdd
    Private WithEvents objfrmClientTransferClntToOffAdd As frmClientTransferClntToOffAdd
    Private WithEvents objfrmClientTransferCurrToDepAdd As frmClientTransferCurrToDepAdd
    ''' <summary>
    ''' Direction last used for the current-to-deposit form: 0 from Current to Deposit, 1 from
    ''' Deposit to Current. It is kept because that form's OpenAgain event carries no direction.
    ''' </summary>
    Private iCurrToDepDirection As Integer
    Private WithEvents objfrmClientTransactionAdd As frmClientTransactionAdd

    Public Sub New()
        InitializeComponent()
        ' Load is wired here rather than with a Handles clause, so frmClientTransfer_Load runs
        ' when the form is first shown.
        AddHandler Load, AddressOf frmClientTransfer_Load
    End Sub

    Private Sub frmClientTransfer_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Fills the grid's data source, then sorts descending on column 0; every refill below
        ' repeats this same pair so the order stays the same.
        Me.VwClientTransferTableAdapter.Fill(Me.PribetiaDataSet3.vwClientTransfer)
        grdClientTransfer.Sort(grdClientTransfer.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            ' Val turns the cell value into a number and CLng makes it a whole number, e.g. "1234"
            ' gives 1234, which is written back to the text box as "1234".
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' MousePosition is in screen coordinates, so the menu opens at the cursor rather than
        ' beside the button.
        Me.ContextMenuStrip1.Show(MousePosition)
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub ClientBankToClientBankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientBankToClientBankToolStripMenuItem.Click
        ' Only creates the form; storing it in the WithEvents field is what lets its events reach
        ' the handlers below.
        objfrmClientTransferBankToBankAdd = New frmClientTransferBankToBankAdd
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hide keeps this form and its loaded data alive, so the same instance can be shown again.
        Me.Hide()
    End Sub

    Private Sub MatterToMatterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatterToMatterToolStripMenuItem.Click
        objfrmClientTransferMattToMattAdd = New frmClientTransferMattToMattAdd
    End Sub

    Private Sub ClientToOfficeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientToOfficeToolStripMenuItem.Click
        objfrmClientTransferClntToOffAdd = New frmClientTransferClntToOffAdd
        ' Client to Office and Office to Client share one form type; the 0 or 1 passed to LoadForm
        ' is the only difference between the two menu items.
        objfrmClientTransferClntToOffAdd.LoadForm(0)
    End Sub

    Private Sub OfficeToClientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficeToClientToolStripMenuItem.Click
        objfrmClientTransferClntToOffAdd = New frmClientTransferClntToOffAdd
        objfrmClientTransferClntToOffAdd.LoadForm(1)
    End Sub

    Private Sub CurrentToDepositToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentToDepositToolStripMenuItem.Click
        objfrmClientTransferCurrToDepAdd = New frmClientTransferCurrToDepAdd
        ' Stored before LoadForm so a later OpenAgain can reload with the same value; Deposit to
        ' Current below stores 1.
        iCurrToDepDirection = 0
        objfrmClientTransferCurrToDepAdd.LoadForm(0)
    End Sub

    Private Sub DepositToCurrentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositToCurrentToolStripMenuItem.Click
        objfrmClientTransferCurrToDepAdd = New frmClientTransferCurrToDepAdd
        iCurrToDepDirection = 1
        objfrmClientTransferCurrToDepAdd.LoadForm(1)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        Else
            Exit Sub
        End If
        ' Passing False here is the only difference from doView, which passes True. This instance
        ' goes into the WithEvents field, so its UpdateGrid refreshes the grid through
        ' objfrmClientTransactionAdd_UpdateGrid.
        objfrmClientTransactionAdd = New frmClientTransactionAdd(Val(txtSelectedTransNo.Text), False)
    End Sub

    Private Sub grdClientTransfer_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientTransfer.CellClick
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            ' Keeps the text box in step with the row the user clicked.
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Public Function doView() As Boolean
        ' When no row is selected, the number already left in txtSelectedTransNo from an earlier
        ' selection is used, whereas btnEdit_Click stops.
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
        ' This local variable hides the field of the same name, so UpdateGrid raised by this
        ' instance is not handled by objfrmClientTransactionAdd_UpdateGrid.
        Dim objfrmClientTransactionAdd As New frmClientTransactionAdd(Val(txtSelectedTransNo.Text), True)
    End Function

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    Private Sub objfrmClientTransferBankToBankAdd_OpenAgain() Handles objfrmClientTransferBankToBankAdd.OpenAgain
        ' Assigning a WithEvents field moves the Handles wiring from the old instance to the new
        ' one, so events still raised by the old form no longer reach this form.
        objfrmClientTransferBankToBankAdd = Nothing
        objfrmClientTransferBankToBankAdd = New frmClientTransferBankToBankAdd
    End Sub

    Private Sub objfrmClientTransferBankToBankAdd_UpdateGrid() Handles objfrmClientTransferBankToBankAdd.UpdateGrid
        ' Refills, re-sorts and re-reads the selection with the same steps as
        ' frmClientTransfer_Load; the scroll position and selected row are not kept here, unlike
        ' objfrmClientTransactionAdd_UpdateGrid.
        Me.VwClientTransferTableAdapter.Fill(Me.PribetiaDataSet3.vwClientTransfer)
        grdClientTransfer.Sort(grdClientTransfer.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub objfrmClientTransferMattToMattAdd_OpenAgain() Handles objfrmClientTransferMattToMattAdd.OpenAgain
        objfrmClientTransferMattToMattAdd = Nothing
        objfrmClientTransferMattToMattAdd = New frmClientTransferMattToMattAdd
    End Sub

    Private Sub objfrmClientTransferMattToMattAdd_UpdateGrid() Handles objfrmClientTransferMattToMattAdd.UpdateGrid
        Me.VwClientTransferTableAdapter.Fill(Me.PribetiaDataSet3.vwClientTransfer)
        grdClientTransfer.Sort(grdClientTransfer.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other reopen handlers, this event passes back the direction, so the new instance
    ''' loads with the value the old one raised.
    ''' </summary>
    Private Sub objfrmClientTransferClntToOffAdd_OpenAgain(ByVal iDirection As Integer) Handles objfrmClientTransferClntToOffAdd.OpenAgain
        objfrmClientTransferClntToOffAdd = Nothing
        objfrmClientTransferClntToOffAdd = New frmClientTransferClntToOffAdd
        objfrmClientTransferClntToOffAdd.LoadForm(iDirection)
    End Sub

    Private Sub objfrmClientTransferClntToOffAdd_UpdateGrid() Handles objfrmClientTransferClntToOffAdd.UpdateGrid
        Me.VwClientTransferTableAdapter.Fill(Me.PribetiaDataSet3.vwClientTransfer)
        grdClientTransfer.Sort(grdClientTransfer.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub objfrmClientTransferCurrToDepAdd_OpenAgain() Handles objfrmClientTransferCurrToDepAdd.OpenAgain
        objfrmClientTransferCurrToDepAdd = Nothing
        objfrmClientTransferCurrToDepAdd = New frmClientTransferCurrToDepAdd
        ' This reopens with the direction the previous form was loaded with.
        objfrmClientTransferCurrToDepAdd.LoadForm(iCurrToDepDirection)
    End Sub

    Private Sub objfrmClientTransferCurrToDepAdd_UpdateGrid() Handles objfrmClientTransferCurrToDepAdd.UpdateGrid
        Me.VwClientTransferTableAdapter.Fill(Me.PribetiaDataSet3.vwClientTransfer)
        grdClientTransfer.Sort(grdClientTransfer.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub grdClientTransfer_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientTransfer.CellContentDoubleClick
        ' Double-clicking a cell's content opens the same view as btnView.
        doView()
    End Sub


    Private Sub grdClientTransfer_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdClientTransfer.Sorted
        ' After a header-click sort, the selected row may hold a different transfer, so its
        ' TransNo is read again.
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub objfrmClientTransactionAdd_UpdateGrid() Handles objfrmClientTransactionAdd.UpdateGrid
        Dim iRefreshRow As Integer
        Dim iSelectedRow As Int64
        ' The top visible row and the selected row index are saved before the refill so the user's
        ' place can be restored after it.
        iRefreshRow = Me.grdClientTransfer.FirstDisplayedScrollingRowIndex
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            iSelectedRow = Me.grdClientTransfer.SelectedRows(0).Index
        Else
            iSelectedRow = 0
        End If
        Me.VwClientTransferTableAdapter.Fill(Me.PribetiaDataSet3.vwClientTransfer)
        Me.grdClientTransfer.Sort(grdClientTransfer.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        ' Restores by index, not by TransNo. With row 5 selected and row 3 at the top, row 3 is
        ' scrolled to and row 5 selected again, even if a new transfer sorted in above has shifted
        ' which transfer sits at row 5. A selection at row 0, or none, is not restored.
        If iSelectedRow > 0 Then
            Me.grdClientTransfer.FirstDisplayedScrollingRowIndex = iRefreshRow
            Me.grdClientTransfer.Rows(iSelectedRow).Selected = True
        End If
        If Me.grdClientTransfer.SelectedRows IsNot Nothing AndAlso Me.grdClientTransfer.SelectedRows.Count > 0 AndAlso Me.grdClientTransfer.SelectedRows(0) IsNot Nothing Then
            ' Reads the TransNo of whichever row is selected after the restore.
            txtSelectedTransNo.Text = CLng(Val(Me.grdClientTransfer.SelectedRows(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Nothing else is done with this instance here after it is constructed.
        Dim objReports As New frmReports(45)
    End Sub
End Class
