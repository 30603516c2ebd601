''' <summary>
''' Lists cash-received records from viewCashReceived in a grid and keeps the TransNo of the
''' selected row in txtSelectedTransNo. Loading, clicking, sorting and refreshing the grid all copy
''' that number into the text box. Transfer reads the text box as it stands, while Edit and View
''' read the grid again before opening frmCashReceivedAdd. The child forms are held in WithEvents
''' fields, so their UpdateGrid events refill the grid and restore the scroll position and
''' selection. The add form's OpenAgain event replaces it with a fresh add form.
''' </summary>
Public Class frmCashReceived
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new instance moves the Handles bindings to
    ''' that instance, so only the most recently opened form of each kind reaches the handlers
    ''' below.
    ''' </summary>
    Private WithEvents objfrmCashReceivedAdd As frmCashReceivedAdd
    Private WithEvents objfrmCashReceivedTransfer As frmCashReceivedTransfer

    Public Sub New()
        InitializeComponent()
        ' The handler is attached before Show, so the first Load runs during the Show call and
        ' fills the grid.
        AddHandler Me.Load, AddressOf frmCashReceived_Load
        Me.Show()
    End Sub
    Private Sub frmCashReceived_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ViewCashReceivedTableAdapter.Fill(Me.PribetiaDataSet1.viewCashReceived)
        If grdCashReceived.SelectedRows IsNot Nothing AndAlso grdCashReceived.SelectedRows.Count > 0 AndAlso grdCashReceived.SelectedRows(0) IsNot Nothing Then
            ' Val turns the cell value into a number, so text with no leading digits gives 0 and
            ' "12abc" gives 12, and CLng makes it whole before it is stored as text.
            txtSelectedTransNo.Text = CStr(CLng(Val(grdCashReceived.SelectedRows(0).Cells("TransNo").Value)))
        End If
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        objfrmCashReceivedAdd = New frmCashReceivedAdd
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    Private Sub btnTransfer_Click(sender As System.Object, e As System.EventArgs) Handles btnTransfer.Click
        ' An empty or non-numeric text box gives 0, so no transfer form is opened until a row with
        ' a positive TransNo has been recorded.
        Dim selectedTransNo As Long = CLng(Val(txtSelectedTransNo.Text))
        Dim bLoad As Boolean
        If selectedTransNo > 0 Then
            objfrmCashReceivedTransfer = New frmCashReceivedTransfer
            bLoad = objfrmCashReceivedTransfer.LoadForm(selectedTransNo)
        End If
    End Sub

    Private Sub grdCashReceived_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCashReceived.CellClick
        If grdCashReceived.SelectedRows IsNot Nothing Then
            If grdCashReceived.SelectedRows.Count > 0 Then
                If grdCashReceived.SelectedRows(0) IsNot Nothing Then
                    txtSelectedTransNo.Text = CStr(CLng(Val(grdCashReceived.SelectedRows(0).Cells("TransNo").Value)))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the View button and a double-click on a cell; if no row is selected, it opens the
    ''' form with whatever number the text box last held, and the second argument here is True.
    ''' </summary>
    Public Function doView() As Boolean
        If grdCashReceived.SelectedRows IsNot Nothing Then
            If grdCashReceived.SelectedRows.Count > 0 Then
                If grdCashReceived.SelectedRows(0) IsNot Nothing Then
                    txtSelectedTransNo.Text = CStr(CLng(Val(grdCashReceived.SelectedRows(0).Cells("TransNo").Value)))
                End If
            End If
        End If
        objfrmCashReceivedAdd = New frmCashReceivedAdd(CLng(Val(txtSelectedTransNo.Text)), True)
    End Function
    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If grdCashReceived.SelectedRows IsNot Nothing AndAlso grdCashReceived.SelectedRows.Count > 0 AndAlso grdCashReceived.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CStr(CLng(Val(grdCashReceived.SelectedRows(0).Cells("TransNo").Value)))
        Else
            Exit Sub
        End If
        ' Same constructor as View, but with False as the second argument.
        objfrmCashReceivedAdd = New frmCashReceivedAdd(CLng(Val(txtSelectedTransNo.Text)), False)
    End Sub

    Private Sub btnView_Click(sender As System.Object, e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    Private Sub objfrmCashReceivedAdd_OpenAgain() Handles objfrmCashReceivedAdd.OpenAgain
        ' The old instance is released before the new one is assigned, so the WithEvents bindings
        ' move to the new add form.
        objfrmCashReceivedAdd = Nothing
        objfrmCashReceivedAdd = New frmCashReceivedAdd
    End Sub

    ''' <summary>
    ''' Runs for UpdateGrid from either child form; it records the view state first because Fill
    ''' rebuilds the rows.
    ''' </summary>
    Private Sub objfrmCashReceivedAdd_UpdateGrid() Handles objfrmCashReceivedAdd.UpdateGrid, objfrmCashReceivedTransfer.UpdateGrid
        Dim firstDisplayedIndex As Integer = grdCashReceived.FirstDisplayedScrollingRowIndex
        Dim selectedIndex As Long
        If grdCashReceived.SelectedRows IsNot Nothing Then
            If grdCashReceived.SelectedRows.Count > 0 Then
                If grdCashReceived.SelectedRows(0) IsNot Nothing Then
                    ' Row index, for example 3 when the fourth visible row is selected.
                    selectedIndex = grdCashReceived.SelectedRows(0).Index
                End If
            End If
        Else
            selectedIndex = 0
        End If

        ViewCashReceivedTableAdapter.Fill(Me.PribetiaDataSet1.viewCashReceived)
        ' With selectedIndex 3, the previous top row is scrolled back into view and row 3 is
        ' selected again; an index of 0 leaves the grid as Fill left it.
        If selectedIndex > 0 Then
            grdCashReceived.FirstDisplayedScrollingRowIndex = firstDisplayedIndex
            grdCashReceived.Rows(CInt(selectedIndex)).Selected = True
        End If
        ' The text box is then refreshed from whichever row is selected after the refill.
        If grdCashReceived.SelectedRows IsNot Nothing Then
            If grdCashReceived.SelectedRows.Count > 0 Then
                If grdCashReceived.SelectedRows(0) IsNot Nothing Then
                    txtSelectedTransNo.Text = CStr(CLng(Val(grdCashReceived.SelectedRows(0).Cells("TransNo").Value)))
                End If
            End If
        End If
    End Sub

    Private Sub grdCashReceived_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCashReceived.CellContentClick

    End Sub

    Private Sub grdCashReceived_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCashReceived.CellDoubleClick
        doView()
    End Sub

    Private Sub grdCashReceived_Sorted(sender As System.Object, e As System.EventArgs) Handles grdCashReceived.Sorted
        ' Sorting reorders the rows, so the number is read again from the row that is now
        ' selected.
        If grdCashReceived.SelectedRows IsNot Nothing Then
            If grdCashReceived.SelectedRows.Count > 0 Then
                If grdCashReceived.SelectedRows(0) IsNot Nothing Then
                    txtSelectedTransNo.Text = CStr(CLng(Val(grdCashReceived.SelectedRows(0).Cells("TransNo").Value)))
                End If
            End If
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Opens the reports form, passing 27 to its constructor.
        Dim frmRep As New frmReports(27)
    End Sub

End Class
