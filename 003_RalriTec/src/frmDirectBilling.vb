' Shows DEBTORS records in a grid and keeps txtSelectedTransNo set to the first cell of the
' selected row. Add and Edit each create a frmDirectBillngAdd and store it in one WithEvents
' field, so this form hears that instance's events. When it raises UpdateGrid, the grid is
' refilled. When it raises RestartAdd, a fresh add form replaces it. Print passes the stored
' number to clsPrintInvoice.
Imports ReportsLib

Public Class frmDirectBilling
    ''' <summary>
    ''' Only the instance held here has its events handled; assigning a new one stops handling for
    ''' the previous one.
    ''' </summary>
    Private WithEvents objfrmDirectBillingAdd As frmDirectBillngAdd

    Public Sub New()
        InitializeComponent()
        ' Load is attached here with AddHandler instead of a Handles clause.
        AddHandler Me.Load, AddressOf frmDirectBilling_Load
    End Sub

    Private Sub frmDirectBilling_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' After refilling, the selected row's first cell is copied so the text box matches what
        ' the grid shows.
        Me.DEBTORSTableAdapter.Fill(Me.DirectBillingDataSet1.DEBTORS)
        If Me.grdDirectBilling.SelectedRows IsNot Nothing AndAlso Me.grdDirectBilling.SelectedRows.Count > 0 AndAlso Me.grdDirectBilling.SelectedRows(0) IsNot Nothing Then
            Me.txtSelectedTransNo.Text = Me.grdDirectBilling.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Storing the instance in the WithEvents field is what hooks UpdateGrid and RestartAdd.
        Me.objfrmDirectBillingAdd = New RalriTec.frmDirectBillngAdd
    End Sub

    Private Sub grdDirectBilling_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDirectBilling.CellClick
        If grdDirectBilling.SelectedRows.Count > 0 Then
            txtSelectedTransNo.Text = grdDirectBilling.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub objfrmDirectBillingAdd_UpdateGrid() Handles objfrmDirectBillingAdd.UpdateGrid
        ' Runs the same refill-and-copy steps as the load handler.
        Me.DEBTORSTableAdapter.Fill(Me.DirectBillingDataSet1.DEBTORS)
        If Me.grdDirectBilling.SelectedRows IsNot Nothing AndAlso Me.grdDirectBilling.SelectedRows.Count > 0 AndAlso Me.grdDirectBilling.SelectedRows(0) IsNot Nothing Then
            Me.txtSelectedTransNo.Text = Me.grdDirectBilling.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub objfrmDirectBillingAdd_RestartAdd() Handles objfrmDirectBillingAdd.RestartAdd
        ' Uses the parameterless constructor, like Add.
        objfrmDirectBillingAdd = New frmDirectBillngAdd
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hide keeps this instance and its loaded data rather than disposing it.
        Me.Hide()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If Me.grdDirectBilling.SelectedRows IsNot Nothing AndAlso Me.grdDirectBilling.SelectedRows.Count > 0 AndAlso Me.grdDirectBilling.SelectedRows(0) IsNot Nothing Then
            Me.txtSelectedTransNo.Text = Me.grdDirectBilling.SelectedRows(0).Cells(0).Value
        Else
            Exit Sub
        End If
        ' The copied text is parsed with Val.
        Me.objfrmDirectBillingAdd = New RalriTec.frmDirectBillngAdd(
            Val(txtSelectedTransNo.Text), False)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Uses whatever the text box holds, without checking for a selected row.
        Dim Rpt As New clsPrintInvoice(Val(txtSelectedTransNo.Text), False)
    End Sub

    Private Sub CtlPermissions1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtlPermissions1.Load

    End Sub
End Class
