''' <summary>
''' Lists clients from the CLIENTS table in a grid, filtered by archive status, and also serves as a
''' picker for a ctlLookupClient control. The view combo's text sets miFilter, SetClientFilter turns
''' that into a BindingSource filter, and the table is then refilled. LoadForLookup stores the
''' target control. A double-click or Select then copies the selected client's first cell into that
''' control and hides the form. Until LoadForLookup is called, those two actions do nothing.
''' </summary>
Public Class frmClient
    Private mctlLookupClient1 As ctlLookupClient
    ''' <summary>
    ''' Holds one of the VIEW_ constants. Its default of 0 is VIEW_LIVE.
    ''' </summary>
    Private miFilter As Integer
    Public sLookUpValue As String
    Public Const VIEW_LIVE As Integer = 0
    Public Const VIEW_ARCHIVED As Integer = 1
    Public Const VIEW_ALL As Integer = 2


    Private Sub frmClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadCombos()
        Me.CLIENTSTableAdapter.Fill(Me.PribetiaDataSet.CLIENTS)

    End Sub

    Private Sub LoadCombos()
        cboView.Items.Clear()
        cboView.Items.Add("Live")
        cboView.Items.Add("Archived")
        cboView.Items.Add("All")
        ' Changing the index from none to 0 raises SelectedIndexChanged, so the Live filter is
        ' applied before Load fills the table.
        cboView.SelectedIndex = 0
    End Sub

    Private Sub cboView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboView.SelectedIndexChanged
        Dim sSelectedItem As String
        Dim bClear As Boolean

        sSelectedItem = CStr(cboView.SelectedItem)
        ' Matching is by display text, so these strings must equal those added in LoadCombos. Any
        ' other text leaves miFilter unchanged.
        Select Case sSelectedItem
            Case "Live"
                miFilter = VIEW_LIVE
            Case "Archived"
                miFilter = VIEW_ARCHIVED
            Case "All"
                miFilter = VIEW_ALL
        End Select

        SetClientFilter()

        bClear = Me.CLIENTSTableAdapter.ClearBeforeFill
        Me.PribetiaDataSet.EnforceConstraints = False
        Me.CLIENTSTableAdapter.Fill(Me.PribetiaDataSet.CLIENTS)
        grdClient.Refresh()
    End Sub

    Private Sub SetClientFilter()

        Select Case miFilter
            Case VIEW_LIVE
                ' Uses "not 1" rather than "= 0", so any Archived value other than 1 counts as
                ' live.
                CLIENTSBindingSource.Filter = "Archived <> 1"
            Case VIEW_ARCHIVED
                CLIENTSBindingSource.Filter = "Archived = 1"
            Case VIEW_ALL
                CLIENTSBindingSource.Filter = ""
        End Select


    End Sub
    Private Sub CLIENTSBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLIENTSBindingSource.CurrentChanged

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        frmClientAdd.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmLinkedDisbursementAdd.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps the form instance, along with its filter and lookup target, for the next
        ' Show.
        Me.Hide()
    End Sub

    Public Sub LoadForLookup(ByRef ctlLookupClient1 As ctlLookupClient, ByVal sClient As String)
        mctlLookupClient1 = ctlLookupClient1
        Me.Show()
    End Sub

    Public Sub ReturnLookupValue()
        Try
            ' Reads the first column of the first selected row. If no row is selected, the
            ' exception is swallowed and both the value and the control stay unchanged.
            sLookUpValue = CStr(grdClient.SelectedRows(0).Cells(0).Value)
            mctlLookupClient1.Client = sLookUpValue
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdClient_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClient.CellContentClick

    End Sub

    Private Sub grdClient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdClient.DoubleClick

        ' The stored control is never cleared, so once set, every later open acts as a lookup.
        If Not mctlLookupClient1 Is Nothing Then
            ReturnLookupValue()
            Me.Hide()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Not mctlLookupClient1 Is Nothing Then
            ReturnLookupValue()
            Me.Hide()
        End If
    End Sub
End Class
