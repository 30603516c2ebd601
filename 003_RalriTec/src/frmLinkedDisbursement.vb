' Lists disbursement records in a grid filled from a table adapter, keeps the selected row's
' transaction number in txtTransNo, and opens frmLinkedDisbursementAdd to add, edit or view a
' record. The grid selection is copied into txtTransNo on load, on cell click and after each
' refresh, and the edit and view actions read the number back from that text box. When the child
' form raises UpdateGrid, the table is refilled and the child reference is dropped.
Imports RalriTec.clsUser
Imports RalriTec.clsUser.User_Permissions.Permissions_Level
Partial Public Class frmLinkedDisbursement



    ''' <summary>
    ''' Declared WithEvents so that UpdateGrid from the child form reaches this form; assigning a
    ''' new instance moves the handler to it, so only the latest child form triggers a refresh.
    ''' </summary>
    Private WithEvents objfrmLinkedDisbursementAdd As frmLinkedDisbursementAdd

    Public Sub New()

        ' The handler is attached before Show is called, so it is in place when Show raises Load.
        AddHandler Me.Load, AddressOf frmLinkedDisbursement_Load
        ' Required for Windows Form Designer support.
        Me.InitializeComponent()
        Me.Show()

    End Sub

    Private Sub frmLinkedDisbursement_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DISBURSEMENTSTableAdapter.Fill(Me.LinkedDisbursementDataSet1.DISBURSEMENTS)
        If Not DataGridView1.SelectedRows Is Nothing _
           AndAlso DataGridView1.SelectedRows.Count > 0 _
           AndAlso Not DataGridView1.SelectedRows(0) Is Nothing Then
            ' Cell 0 of the selected row is taken as the transaction number.
            Me.txtTransNo.Text = (DataGridView1.SelectedRows(0).Cells(0).Value)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Hide()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        objfrmLinkedDisbursementAdd = New frmLinkedDisbursementAdd

    End Sub

    Public Function doView() As Boolean
        If Not DataGridView1.SelectedRows Is Nothing _
           AndAlso DataGridView1.SelectedRows.Count > 0 _
           AndAlso Not DataGridView1.SelectedRows(0) Is Nothing Then
            Me.txtTransNo.Text = (DataGridView1.SelectedRows(0).Cells(0).Value)
            ' Passes True here, where btnEdit_Click passes False for the same number.
            objfrmLinkedDisbursementAdd = New frmLinkedDisbursementAdd(Val(Me.txtTransNo.Text), True)
        End If
    End Function

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If Not DataGridView1.SelectedRows Is Nothing _
           AndAlso DataGridView1.SelectedRows.Count > 0 _
           AndAlso Not DataGridView1.SelectedRows(0) Is Nothing Then
            Me.txtTransNo.Text = (DataGridView1.SelectedRows(0).Cells(0).Value)
        End If


    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Val gives 0 for empty or non-numeric text, for example Val("") is 0 and Val("12a") is
        ' 12.
        objfrmLinkedDisbursementAdd = New frmLinkedDisbursementAdd(Val(Me.txtTransNo.Text), False)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click

        doView()
    End Sub

    Private Sub objfrmLinkedDisbursementAdd_UpdateGrid() Handles objfrmLinkedDisbursementAdd.UpdateGrid
        Me.DISBURSEMENTSTableAdapter.Fill(Me.LinkedDisbursementDataSet1.DISBURSEMENTS)
        ' Setting the field to Nothing also detaches the UpdateGrid handler from the finished
        ' child form.
        objfrmLinkedDisbursementAdd = Nothing

        If Not DataGridView1.SelectedRows Is Nothing _
           AndAlso DataGridView1.SelectedRows.Count > 0 _
           AndAlso Not DataGridView1.SelectedRows(0) Is Nothing Then
            Me.txtTransNo.Text = (DataGridView1.SelectedRows(0).Cells(0).Value)
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim objReports As New frmReports(122)
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on a cell takes the same path as the View button.
        doView()
    End Sub
End Class
