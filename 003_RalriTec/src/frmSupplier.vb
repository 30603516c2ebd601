' Lists suppliers of one kind, creditors ("C") or non-creditors ("N"), filled through a table
' adapter whose filter is the code held in txtCorN. Selecting a row copies its first cell into
' txtSelectedCode, and that text box's TextChanged handler loads the supplier and fills the detail
' boxes. Add, edit and view each create a frmSupplierAdd in a WithEvents field. Its UpdateGrid
' event refills the grid, tries to keep the scroll position and selection, then raises UpdateList.
' Print and delete act on the selected row.
Imports RalriTec.Enums

Public Class frmSupplier

    ''' <summary>
    ''' Raised only after a refill triggered by the add/edit form, not after the refresh that
    ''' follows a delete.
    ''' </summary>
    Public Event UpdateList()

    ''' <summary>
    ''' Only the most recently created add/edit form is handled; creating another replaces this
    ''' reference, so earlier forms' UpdateGrid events are no longer received.
    ''' </summary>
    Private WithEvents objfrmSupplierAdd As frmSupplierAdd

    ''' <summary>
    ''' Set only by the typed constructor; with the parameterless one it keeps the enum default and
    ''' txtCorN is not set here.
    ''' </summary>
    Dim mCorN As Enums.enumSUPPLIERTYPE

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal CorN As enumSUPPLIERTYPE)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        mCorN = CorN
        ' Any value other than non-creditor maps to "C"; txtCorN must be set before Show below,
        ' because Load uses it as the fill filter.
        If CorN = enumSUPPLIERTYPE.enumSUPPLIERTYPE_NONCREDITOR Then
            txtCorN.Text = "N"
        Else
            txtCorN.Text = "C"
        End If

        ' Showing inside the constructor fires Load, and with it the first fill, before the
        ' caption is set; callers only need to construct the form.
        Me.Show()

        ' Only these two cases set a caption; any other value keeps the designer text.
        Select Case mCorN
            Case enumSUPPLIERTYPE.enumSUPPLIERTYPE_CREDITOR
                Me.Text = "List of Suppliers"
            Case enumSUPPLIERTYPE.enumSUPPLIERTYPE_NONCREDITOR
                Me.Text = "List of Non-creditors"
        End Select
    End Sub

    Private Sub frmSupplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Me.Load
        SpGetSuppliersTableAdapter.Fill(DsSuppliers2.spGetSuppliers, txtCorN.Text)

        If grdSupplier.SelectedRows IsNot Nothing AndAlso _
                grdSupplier.SelectedRows.Count > 0 AndAlso _
                grdSupplier.SelectedRows(0) IsNot Nothing Then
            ' Column 0 is taken as the supplier code; assigning it fires
            ' txtSelectedCode_TextChanged, which loads the details.
            txtSelectedCode.Text = grdSupplier.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnClose.Click
        Me.Hide()
    End Sub


    Private Sub grdSupplier_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSupplier.CellClick
        If grdSupplier.SelectedRows.Count > 0 Then
            txtSelectedCode.Text = grdSupplier.SelectedRows(0).Cells(0).Value
        End If
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        objfrmSupplierAdd = New frmSupplierAdd(mCorN)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' The second argument is False for edit and True for view (see doView).
        objfrmSupplierAdd = New frmSupplierAdd(txtSelectedCode.Text, False)

    End Sub


    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    ''' <summary>
    ''' Public so other code can open the viewer; it uses whatever code is currently in
    ''' txtSelectedCode.
    ''' </summary>
    Public Function doView() As Boolean
        Dim lngCurrentLoadedRow As Long
        If grdSupplier.SelectedRows IsNot Nothing AndAlso _
                grdSupplier.SelectedRows.Count > 0 AndAlso _
                grdSupplier.SelectedRows(0) IsNot Nothing Then
            lngCurrentLoadedRow = grdSupplier.SelectedRows(0).Index
        End If
        objfrmSupplierAdd = New frmSupplierAdd(txtSelectedCode.Text, True)
    End Function

    Private Sub objfrmSupplierAdd_UpdateGrid() Handles objfrmSupplierAdd.UpdateGrid

        Dim lngV As Long
        ' Scroll position and selected index are captured before Fill, which rebinds the rows.
        lngV = grdSupplier.FirstDisplayedScrollingRowIndex

        Dim lngCurrentLoadedRow As Long
        If grdSupplier.SelectedRows IsNot Nothing AndAlso _
                grdSupplier.SelectedRows.Count > 0 AndAlso _
                grdSupplier.SelectedRows(0) IsNot Nothing Then
            lngCurrentLoadedRow = grdSupplier.SelectedRows(0).Index
        End If

        SpGetSuppliersTableAdapter.Fill(DsSuppliers2.spGetSuppliers, txtCorN.Text)

        ' Both are restored only when greater than zero, so row 0 is left at its default. Example:
        ' top row 10 and selected row 15 come back as top 10 and selected 15. Rows are matched by
        ' position, not by supplier code.
        If lngV > 0 Then
            grdSupplier.FirstDisplayedScrollingRowIndex = lngV
        End If
        If lngCurrentLoadedRow > 0 Then
            grdSupplier.Rows(lngCurrentLoadedRow).Selected = True
        End If
        RaiseEvent UpdateList()
    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim strReportLibrary As String = String.Empty
        Dim strReportServer As String = String.Empty
        Dim strReportDatabase As String = String.Empty
        Dim strReportUserID As String = String.Empty
        Dim strReportPassword As String = String.Empty


        strReportLibrary = gobjConfigSettings.sReportLibrary
        strReportServer = gobjConfigSettings.sReportServer
        strReportDatabase = gobjConfigSettings.sReportDatabase
        strReportUserID = gobjConfigSettings.sReportUserID
        strReportPassword = gobjConfigSettings.sReportPassword

        ' In VB, = Nothing on a String is also true for an empty string, so a blank setting stops
        ' here too.
        If strReportLibrary = Nothing Then
            clsMessage.ShowError("An unexpected error has been encountered", "Cannot find Reports Library")
            Exit Sub
        End If

        If grdSupplier.SelectedRows.Count = 0 Then
            clsMessage.ShowWarning("Invalid supplier", "Please select the supplier to print")
            Exit Sub
        End If

        'Report reports security
        Dim objReports As clsReportParameters
        objReports = New clsReportParameters(118)

        If objReports IsNot Nothing Then


            ' The report runs only when this parameters object has a file name. The file actually
            ' opened is always purchaseinvoice.rpt in the library folder.
            If objReports.sReportFileName <> Nothing Then

                Dim objSalesReport As New ReportsLib.clsReport2003
                With objSalesReport
                    .sReportFileName = "purchaseinvoice"
                    .sReportFullFilename = strReportLibrary & "purchaseinvoice.rpt"
                    .sReportCaption = "Supplier Ledger Card"
                    .bShowDateRange = True
                    ' Both dates have the same day and month, so parsing is unaffected by culture
                    ' order.
                    .dFrom = CDate("01/01/1900")
                    .dTo = CDate("01/01/2050")
                    .sServer = strReportServer
                    .sDatabase = strReportDatabase
                    .sUserID = strReportUserID
                    .sPassword = strReportPassword

                    .bSupplierSelection = True
                    ' Here the code is read by the column name SupplierCode, while elsewhere it is
                    ' read from Cells(0).
                    .sSupplier = grdSupplier.SelectedRows(0).Cells("SupplierCode").Value

                    .ShowReport()

                End With

            End If

        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If grdSupplier.SelectedRows IsNot Nothing AndAlso _
           grdSupplier.SelectedRows.Count > 0 AndAlso _
           grdSupplier.SelectedRows(0) IsNot Nothing Then
            ' Re-reading the selection ensures the delete targets the highlighted row even if the
            ' text box was out of step.
            txtSelectedCode.Text = grdSupplier.SelectedRows(0).Cells(0).Value
        End If

        Dim objSupplier As New clsSupplier(txtSelectedCode.Text)
        Dim bResult As Boolean

        If Not clsMessage.ShowDeleteQuestion("Confirm action", _
            "Are you sure you wish to delete this supplier: " & objSupplier.Code & " ?") Then Exit Sub

        Try
            ' Exceptions are only logged; a False result shows no message and leaves the grid
            ' unchanged.
            bResult = DataAccess.dbSupplierDelete(objSupplier)
            If bResult = True Then
                clsMessage.ShowInfo("Action successful", "The supplier was deleted")
                RefreshSuppliers()
            End If

        Catch ex As Exception
            LogError(ex)
        End Try
    End Sub

    Private Sub RefreshSuppliers()
        ' Unlike the UpdateGrid handler, this neither restores scroll nor selection nor raises
        ' UpdateList.
        SpGetSuppliersTableAdapter.Fill(DsSuppliers2.spGetSuppliers, txtCorN.Text)

        If grdSupplier.SelectedRows IsNot Nothing AndAlso _
            grdSupplier.SelectedRows.Count > 0 AndAlso _
            grdSupplier.SelectedRows(0) IsNot Nothing Then
            txtSelectedCode.Text = grdSupplier.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub txtSelectedCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSelectedCode.TextChanged
        Dim objSupplier As clsSupplier

        ' Runs on every change of the code, so each selection constructs a new clsSupplier to fill
        ' the detail boxes.
        objSupplier = New clsSupplier(txtSelectedCode.Text)

        txtAddress.Text = objSupplier.LongAddress()
        txtPhone.Text = objSupplier.Phone
        txtFax.Text = objSupplier.Fax
        txtContact.Text = objSupplier.Contact
        txtTaxRef.Text = objSupplier.TaxRef
    End Sub

    Private Sub grdSupplier_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSupplier.CellDoubleClick

        ' Double-clicking behaves the same as the View button.
        doView()

    End Sub
End Class
