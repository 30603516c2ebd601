''' <summary>
''' Display all addresses against an account for the client.
''' </summary>
Public Class frmClientAddress

    ''' <summary>
    ''' Add new address form
    ''' </summary>
    Private WithEvents objfrmClientAddressAdd As frmClientAddressAdd

    ''' <summary>
    ''' Constructing this form also shows it, so callers only need to create it.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        'to show child form
        Me.Show()
    End Sub

    ''' <summary>
    ''' Load all the information on to the datagrid
    ''' </summary>
    Private Sub frmClientAddress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Load data into grid
        UpdateGrid()

        ' Cells(0) is the ID column by its index, even if the user drags columns into another
        ' order. Edit and Delete read the ID from txtSelectedItem, so it must hold that value.
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            'put element from first column of the grid to the TextBox, "txtSelectedItem"
            txtSelectedItem.Text = grdClient.SelectedRows(0).Cells(0).Value
        End If

    End Sub

    ''' <summary>
    ''' Add new client address
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Reassigning this WithEvents field stops handling UpdateGrid from any add or edit form
        ' opened earlier; only the newest one refreshes the grid.
        Me.objfrmClientAddressAdd = New frmClientAddressAdd(Enums.enumFORMMODE.enumFORMMODE_ADD)
    End Sub

    ''' <summary>
    ''' Event raised when grid update is required
    ''' </summary>
    Private Sub objfrmClientAddressAdd_UpdateGrid() Handles objfrmClientAddressAdd.UpdateGrid
        'sync changes with grid
        UpdateGrid()
    End Sub

    ''' <summary>
    ''' Update the datagridview
    ''' </summary>
    Private Sub UpdateGrid()
        'refresh data
        CLIENTADDRESSTableAdapter.Fill(DsClientAddress.CLIENTADDRESS)
    End Sub

    ''' <summary>
    ''' Get selected item
    ''' </summary>
    Private Sub grdClient_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClient.CellClick
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            'put element from first column of the grid to the TextBox, "txtSelectedItem"
            txtSelectedItem.Text = grdClient.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    ''' <summary>
    ''' Close form
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps this instance and its loaded rows alive, and Load does not run again when
        ' it is shown again.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Edit selected record
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        'send parameters from selection for editing
        Me.objfrmClientAddressAdd = New frmClientAddressAdd(Enums.enumFORMMODE.enumFORMMODE_EDIT, CLng(Val(txtSelectedItem.Text)))
    End Sub

    ''' <summary>
    ''' Delete selected address record
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedItem.Text = grdClient.SelectedRows(0).Cells(0).Value
        End If
        ' Val reads only leading digits and gives 0 for an empty box.
        Dim objClientAddress As clsClient = New clsClientAddress(CLng(Val(txtSelectedItem.Text)))

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to delete this client address?") Then
            Try
                Dim blnDeleteSuccess As Boolean = DataAccess.dbClientAddressDelete(objClientAddress)
                ' A False result shows nothing and leaves the grid as it was.
                If blnDeleteSuccess Then
                    clsMessage.ShowInfo("Action successful", "Client address deleted successfully")
                    'update grid
                    UpdateGrid()
                End If

            Catch ex As Exception
                ' LogError records the failure and shows it to the user as "Action failed".
                General.LogError(ex)
            End Try
        End If
    End Sub

End Class
