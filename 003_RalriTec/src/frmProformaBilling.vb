''' <summary>
''' Lists proforma debtor transactions in a grid and keeps the selected transaction number in
''' txtSelectedTransNo, which printing and deleting read through Val. Loading, the add form's
''' UpdateGrid event and a successful delete each refill DEBTORS_PROFORMA and copy the first cell of
''' the first selected row into that text box. Each Add click creates a new add form, and its
''' UpdateGrid event later disposes it.
''' </summary>
Public Class frmProformaBilling

    ''' <summary>
    ''' The constructor shows the form itself, so creating an instance is enough to display it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.Show()
    End Sub
    ''' <summary>
    ''' WithEvents lets UpdateGrid be handled below; the field only holds the most recently created
    ''' add form.
    ''' </summary>
    Private WithEvents objfrmProformaBillingAdd As frmProformaBillingAdd
    Private Sub frmProformaBilling_Load(sender As Object, e As EventArgs) Handles Me.Load

        DEBTORS_PROFORMATableAdapter.Fill(DsProformaBilling.DEBTORS_PROFORMA)
        If Not (grdDirectBilling.SelectedRows Is Nothing) AndAlso grdDirectBilling.SelectedRows.Count > 0 AndAlso Not (grdDirectBilling.SelectedRows(0) Is Nothing) Then
            txtSelectedTransNo.Text = grdDirectBilling.SelectedRows(0).Cells(0).Value
        End If

    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        objfrmProformaBillingAdd = New frmProformaBillingAdd
    End Sub
    Private Sub objfrmProformaBillingAdd_UpdateGrid() Handles objfrmProformaBillingAdd.UpdateGrid
        DEBTORS_PROFORMATableAdapter.Fill(DsProformaBilling.DEBTORS_PROFORMA)
        If Not (grdDirectBilling.SelectedRows Is Nothing) AndAlso grdDirectBilling.SelectedRows.Count > 0 AndAlso Not (grdDirectBilling.SelectedRows(0) Is Nothing) Then
            txtSelectedTransNo.Text = grdDirectBilling.SelectedRows(0).Cells(0).Value
        End If
        ' The add form is disposed while its own UpdateGrid event is still being handled.
        objfrmProformaBillingAdd.Dispose()
    End Sub

    Private Sub grdDirectBilling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdDirectBilling.CellClick
        If grdDirectBilling.SelectedRows.Count > 0 Then
            txtSelectedTransNo.Text = grdDirectBilling.SelectedRows(0).Cells(0).Value
        End If

    End Sub


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Val turns empty or non-numeric text into 0, so printing with no selection passes
        ' transaction 0.
        Dim objPrint As New clsPrintInvoice(Val(txtSelectedTransNo.Text), True)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Dim objProforma As New clsDirectBillingTransaction
        objProforma.bIsProforma = True
        objProforma.lTransNo = Val(txtSelectedTransNo.Text)
        ' Only a confirmed and successful Delete triggers the grid refresh.
        If clsMessage.ShowDeleteQuestion("Confirm action", "Are you sure you wish to delete this transaction: " & objProforma.lTransNo) Then
            If objProforma.Delete Then
                DEBTORS_PROFORMATableAdapter.Fill(DsProformaBilling.DEBTORS_PROFORMA)
                If Not (grdDirectBilling.SelectedRows Is Nothing) AndAlso grdDirectBilling.SelectedRows.Count > 0 AndAlso Not (grdDirectBilling.SelectedRows(0) Is Nothing) Then
                    txtSelectedTransNo.Text = grdDirectBilling.SelectedRows(0).Cells(0).Value
                End If
            End If
        End If

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hide keeps this instance and its loaded data rather than closing it.
        Me.Hide()
    End Sub
End Class
