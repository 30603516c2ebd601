' Lists cash receipts in a grid sorted by number, newest first, and keeps the selected receipt's
' number in txtSelectedTransNo for the buttons to use. Add opens frmCashReceiptAdd. Edit and View
' open frmChequePaymentAdd with that number and a flag that is False from Edit and True from View.
' Both child forms are held in WithEvents fields, so their UpdateGrid events refill the grid and
' reselect the same receipt. OpenAgain replaces the add form with a fresh instance.
Option Strict On
Option Explicit On

Public Class frmCashReceipt

    Private WithEvents objfrmChequePaymentAdd As frmChequePaymentAdd
    Private WithEvents objfrmCashReceiptAdd As frmCashReceiptAdd

    ''' <summary>
    ''' Creating this form also displays it, because the constructor calls Show.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Hiding rather than closing keeps this instance and its grid in place.
        Me.Hide()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        objfrmCashReceiptAdd = New frmCashReceiptAdd
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If Not grdCashReceipt.SelectedRows Is Nothing AndAlso grdCashReceipt.SelectedRows.Count > 0 AndAlso Not grdCashReceipt.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdCashReceipt.SelectedRows(0).Cells(0).Value)
        Else
            Exit Sub
        End If
        ' Val reads only leading digits, so an empty or non-numeric cell gives 0.
        Dim lngCashBookEntryNo As Long = CLng(Val(txtSelectedTransNo.Text))
        ' A split entry is stopped here with a warning, before any form is opened.
        If dbCheckBankandCashEntryIsSplit(lngCashBookEntryNo) = True Then
            Call clsMessage.ShowWarning("Edit not allowed here", "This cash receipt is split and cannot be edited")
        Else
            objfrmChequePaymentAdd = New frmChequePaymentAdd(CLng(Val(txtSelectedTransNo.Text)), False)
        End If
    End Sub

    Private Sub grdCashReceipt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCashReceipt.CellClick
        If Not grdCashReceipt.SelectedRows Is Nothing AndAlso grdCashReceipt.SelectedRows.Count > 0 AndAlso Not grdCashReceipt.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdCashReceipt.SelectedRows(0).Cells(0).Value)
        End If

    End Sub

    ''' <summary>
    ''' With no row selected this still opens the view, using the number already in the text box
    ''' from an earlier click, or 0 if it is empty.
    ''' </summary>
    Function doView() As Boolean
        If Not grdCashReceipt.SelectedRows Is Nothing AndAlso grdCashReceipt.SelectedRows.Count > 0 AndAlso Not grdCashReceipt.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdCashReceipt.SelectedRows(0).Cells(0).Value)
        End If
        objfrmChequePaymentAdd = New frmChequePaymentAdd(CLng(Val(txtSelectedTransNo.Text)), True)
    End Function


    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    ''' <summary>
    ''' Each OpenAgain replaces the field with a new add form, so later events come from the new
    ''' instance.
    ''' </summary>
    Private Sub objfrmCashReceiptAdd_OpenAgain() Handles objfrmCashReceiptAdd.OpenAgain
        'Make sure object really is killed
        objfrmCashReceiptAdd = Nothing

        objfrmCashReceiptAdd = New frmCashReceiptAdd
    End Sub

    ''' <summary>
    ''' Handles UpdateGrid from both child forms, since either one can change the rows shown.
    ''' </summary>
    Private Sub objfrmChequePaymentAdd_UpdateGrid() Handles objfrmChequePaymentAdd.UpdateGrid, objfrmCashReceiptAdd.UpdateGrid
        'Need to get focus back into the grid and back on the original line

        Dim intFirstRow As Integer = grdCashReceipt.FirstDisplayedScrollingRowIndex
        Dim lngSelectedRow As Long
        Dim objSelectedTransNo As Object = Nothing

        If Not grdCashReceipt.SelectedRows Is Nothing AndAlso grdCashReceipt.SelectedRows.Count > 0 AndAlso Not grdCashReceipt.SelectedRows(0) Is Nothing Then
            lngSelectedRow = grdCashReceipt.SelectedRows(0).Index
            objSelectedTransNo = grdCashReceipt.SelectedRows(0).Cells(0).Value
        Else
            ' Index 0 doubles as "nothing to restore", so a selection on the top row is not
            ' restored below.
            lngSelectedRow = 0
        End If

        ' Refresh the form
        VwCashReceiptTableAdapter.Fill(CashReceiptDataSet1.vwCashReceipt)

        ' Number descending is reapplied after Fill. The row is restored by its Number, as a new
        ' receipt at the top moves the others down.
        grdCashReceipt.Sort(grdCashReceipt.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        'Scroll the grid to the original row
        If lngSelectedRow > 0 Then
            ' Example: receipt 120 sits at index 3, and a new receipt 130 sorts to the top. The
            ' loop then finds 120 at index 4. If no number matches, the old index is used.
            For Each objRow As DataGridViewRow In grdCashReceipt.Rows
                If Object.Equals(objRow.Cells(0).Value, objSelectedTransNo) Then
                    lngSelectedRow = objRow.Index
                    Exit For
                End If
            Next
            ' The scroll position is restored by index, not by receipt number.
            grdCashReceipt.FirstDisplayedScrollingRowIndex = intFirstRow
            grdCashReceipt.Rows(CInt(lngSelectedRow)).Selected = True
        End If

        ' Keeps the text box in step with whatever selection the refresh left.
        If Not grdCashReceipt.SelectedRows Is Nothing AndAlso grdCashReceipt.SelectedRows.Count > 0 AndAlso Not grdCashReceipt.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdCashReceipt.SelectedRows(0).Cells(0).Value)
        End If
    End Sub

    Private Sub frmCashReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Same fill and descending sort as the refresh, so row order matches on both paths.
        VwCashReceiptTableAdapter.Fill(CashReceiptDataSet1.vwCashReceipt)
        grdCashReceipt.Sort(grdCashReceipt.Columns(0), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frm As frmReports
        ' Constructing frmReports is the whole action, and the variable is not used afterwards.
        frm = New frmReports(51)
    End Sub

    ''' <summary>
    ''' A double-click opens the same view as the View button.
    ''' </summary>
    Private Sub grdCashReceipt_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCashReceipt.CellDoubleClick
        doView()
    End Sub
End Class
