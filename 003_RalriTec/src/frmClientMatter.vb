' Browses clients and their matters in two linked grids. Depending on how it is opened, it manages
' them, returns one client/matter pair to a lookup control, or spreads an amount across several
' pairs. Picking a client row copies its account number into txtSelectedClient, and RefreshMatters
' then reloads the matters, filters them to that account and keeps txtSelectedMatter in step with
' the matter grid. The add, edit, view, delete, archive, transfer and ledger actions read those
' two text boxes, not the grids. In split mode each chosen pair becomes a row of a
' SplitClientMatter table, whose columns are joined into semicolon-separated strings and handed
' back to the lookup control on Accept.
Imports Microsoft.office.interop

Public Class frmClientMatter
    ''' <summary>
    ''' Stays False until the end of Load. While it is False, the archive-status combo handlers,
    ''' which fire as Load binds and presets the combos, reload nothing. RefreshMatters also falls
    ''' back to "U" then, because the matter combo has no value yet.
    ''' </summary>
    Private mbInitDone As Boolean
    ''' <summary>
    ''' Set by LoadForSplitLookup and not cleared anywhere in this form. While it is True, a
    ''' double-click on a matter adds the pair to the split grid instead of returning or viewing it.
    ''' </summary>
    Private mbSplit As Boolean
    ''' <summary>
    ''' The lookup control that opened this form, or Nothing in plain browsing. The double-click and
    ''' Select handlers test it to tell lookup mode from browsing.
    ''' </summary>
    Private mctlLookupClientMatter1 As ctlLookupClientMatter
    ''' <summary>
    ''' Backs the split grid and is created fresh on each LoadForSplitLookup. Its SplitClientMatter
    ''' table has Client, Matter and Amount columns.
    ''' </summary>
    Private mobjSplitClientMatter As SplitClientMatter

    ''' <summary>
    ''' These are WithEvents fields so that UpdateGrid, raised by forms opened through these
    ''' buttons, refreshes the grids. Forms opened into local variables elsewhere raise events that
    ''' nothing here handles.
    ''' </summary>
    Private WithEvents objfrmClientAdd As frmClientAdd
    Private WithEvents objfrmMatterAdd As frmMatterAdd
    Private WithEvents objfrmMatterTransfer As frmMatterTransfer
    Private WithEvents objfrmMatterAllocate As frmMatterAllocations


    ''' <summary>
    ''' Holds the last "account/matter" value built by ReturnLookupValue.
    ''' </summary>
    Public sLookUpValue As String
    Private Sub frmClientMatter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The archive combo is not bound yet at this point, so the first load asks for unarchived
        ' clients directly with "U". This matches the value the combo is given further down.
        CLIENTSTableAdapter.FillByArchivedStatus(Me.ClientDataSet1.CLIENTS, "U")
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value
        End If
        ' This runs before mbInitDone is set, so RefreshMatters uses "U" instead of reading the
        ' unbound matter combo.
        RefreshMatters()

        ' Extra detail fields map to hidden grid columns named by id. For example, a client field
        ' with lID 7 makes column "Field7" visible under the field's caption; matter columns use
        ' the "ExtraDetail" prefix instead.
        If DataAccess.dbGetSettingBoolean("EXTRADETAILS") Then
            ' Load the extra details
            Dim Client As List(Of clsExtraDetailField) = DataAccess.dbGetExtraDetailFields(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT)
            Dim Matter As List(Of clsExtraDetailField) = DataAccess.dbGetExtraDetailFields(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER)
            For Each oField As clsExtraDetailField In Client
                ' For a field with no matching column, Columns(...) returns Nothing and the
                ' property access throws, so that field is skipped.
                Try
                    grdClient.Columns("Field" & oField.lID).HeaderText = oField.sCaption
                    grdClient.Columns("Field" & oField.lID).Visible = True
                Catch ex As Exception

                End Try
            Next

            For Each oField As clsExtraDetailField In Matter
                Try
                    grdMatter.Columns("ExtraDetail" & oField.lID).HeaderText = oField.sCaption
                    grdMatter.Columns("ExtraDetail" & oField.lID).Visible = True
                Catch ex As Exception

                End Try
            Next
        End If

        ' The codes U, A and L are passed unchanged to FillByArchivedStatus as the archive filter,
        ' and L lists both archived and unarchived rows.
        Dim dtArchiveStatus As DataTable = New DataTable
        dtArchiveStatus.Columns.Add(New DataColumn("Type"))
        dtArchiveStatus.Columns.Add(New DataColumn("Description"))
        dtArchiveStatus.Rows.Add("U", "Unarchived")
        dtArchiveStatus.Rows.Add("A", "Archived")
        dtArchiveStatus.Rows.Add("L", "All")
        cboClientArchiveStatus.DataSource = dtArchiveStatus
        cboClientArchiveStatus.DisplayMember = "Description"
        cboClientArchiveStatus.ValueMember = "Type"

        Dim dtMatterArchiveStatus As DataTable = New DataTable
        dtMatterArchiveStatus.Columns.Add(New DataColumn("Type"))
        dtMatterArchiveStatus.Columns.Add(New DataColumn("Description"))
        dtMatterArchiveStatus.Rows.Add("U", "Unarchived")
        dtMatterArchiveStatus.Rows.Add("A", "Archived")
        dtMatterArchiveStatus.Rows.Add("L", "All")
        cboMatterArchiveStatus.DataSource = dtMatterArchiveStatus
        cboMatterArchiveStatus.DisplayMember = "Description"
        cboMatterArchiveStatus.ValueMember = "Type"

        ' Setting the value raises SelectedIndexChanged, which is ignored because mbInitDone is
        ' still False. The archive buttons therefore keep their designer state until the user
        ' changes a combo.
        cboClientArchiveStatus.SelectedValue = "U"
        cboMatterArchiveStatus.SelectedValue = "U"

        ' If reading the setting throws, the find control keeps whatever default it had. An empty
        ' setting falls back to Surname.
        Try
            Dim sFieldName As String = String.Empty
            'get client default find from the settings file
            sFieldName = General.gobjConfigSettings.sClientDefaultFindField
            If sFieldName <> vbNullString Then
                CtlFind1.DefaultField = sFieldName
            Else
                CtlFind1.DefaultField = "Surname"
            End If
        Catch ex As Exception

        End Try

        ' The default fields come from the settings saved by the GridFindFieldChanged handlers at
        ' the end of this class. So the find column the user last chose is restored on the next
        ' load.
        CtlFind1.ResetToDefaultField = False
        CtlFind1.FindFields = New List(Of String)({"AccountNo", "Forename", "Surname", "Contact", "Address1", "Email", "ClientType", "FeeEarner"})

        Try
            Dim sFieldName As String = String.Empty
            'get matter default find from the settings file
            sFieldName = General.gobjConfigSettings.sMatterDefaultFindField
            If sFieldName <> vbNullString Then
                CtlFindMatter.DefaultField = sFieldName
            Else
                CtlFindMatter.DefaultField = "Description"
            End If
        Catch ex As Exception

        End Try

        CtlFindMatter.ResetToDefaultField = False
        ' The matter find control is given the AccountNo column and txtSelectedClient as its extra
        ' filter pair. That text box is the same one RefreshMatters uses to build its account
        ' filter.
        CtlFindMatter.ExtraFilterField = "AccountNo"
        CtlFindMatter.ExtraFilterTextBox = txtSelectedClient
        CtlFindMatter.FindFields = New List(Of String)({"MatterNo", "Description", "OurRef", "Staff", "Type"})

        ' From here on, the combo handlers reload data on every change.
        mbInitDone = True
    End Sub
    ''' <summary>
    ''' Plain browsing, as Client › Clients opens it: the split area is out of view as in
    ''' LoadForLookup, and the client and matter buttons take the place of Select.
    ''' </summary>
    Public Function LoadForm() As Boolean
        ' Collapses the top split pane and hides the split panel, so only the client and matter
        ' grids show.
        SplitContainer2.SplitterDistance = 0
        Panel1.Visible = False
        btnSelect.Visible = False
        pnlClientControls.Visible = True
        pnlMatterControls.Visible = True
        Me.Show()
        Return True
    End Function
    ''' <summary>
    ''' Lookup mode. The calling control is remembered so that Select or a matter double-click can
    ''' write the chosen pair back to it.
    ''' </summary>
    Public Sub LoadForLookup(ByRef ctlLookupClientMatter1 As ctlLookupClientMatter, ByVal sClient As String)
        mctlLookupClientMatter1 = ctlLookupClientMatter1
        SplitContainer2.SplitterDistance = 0
        Panel1.Visible = False
        pnlMatterControls2.Visible = False
        Me.Show()
    End Sub
    ''' <summary>
    ''' Called after each binding of the split grid. The format "######0.00" always shows two
    ''' decimals and at least one integer digit: 5 becomes 5.00 and 1234.5 becomes 1234.50.
    ''' </summary>
    Private Sub FormatGrid()
        grdSplitClientMatter.Columns("Client").Width = 100
        grdSplitClientMatter.Columns("Matter").Width = 60
        grdSplitClientMatter.Columns("Amount").Width = 80

        grdSplitClientMatter.Columns("Amount").DefaultCellStyle.Format = "######0.00"
        grdSplitClientMatter.Columns("Amount").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
    Private Sub grdClient_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClient.CellClick
        'Load Matters       
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value
        End If
        ' Clears the matter search text so that a search typed for the previous client does not
        ' carry over.
        CtlFindMatter.txtFindValue.Text = ""
        RefreshMatters()
    End Sub


    Private Sub grdMatter_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdMatter.CellClick

        ' With no matter row selected this throws and the error is ignored, leaving the previous
        ' matter number in place.
        Try
            txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The order of the tests matters. Split mode must win over lookup mode because
    ''' LoadForSplitLookup also stores the lookup control, and only plain browsing opens the matter
    ''' viewer.
    ''' </summary>
    Private Sub grdMatter_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdMatter.CellDoubleClick
        If mbSplit Then
            AddLookupValueToSplitGrid()
        ElseIf mctlLookupClientMatter1 IsNot Nothing Then
            ReturnLookupValue()
            Me.Hide()
        Else
            doView()
        End If
    End Sub
    ''' <summary>
    ''' Builds "account/matter" from the first cell of the selected client row and the second cell
    ''' of the selected matter row, so it depends on column order in both grids; for example,
    ''' account C100 and matter 5 give "C100/5". With no selection the exception is swallowed and
    ''' the control is left unchanged.
    ''' </summary>
    Public Sub ReturnLookupValue()
        Try
            sLookUpValue = grdClient.SelectedRows(0).Cells(0).Value & "/" & grdMatter.SelectedRows(0).Cells(1).Value
            mctlLookupClientMatter1.ClientMatter = sLookUpValue
            ' Split is cleared so that the control treats its value as a single pair rather than
            ' as split strings.
            mctlLookupClientMatter1.Split = False
            mctlLookupClientMatter1.SetFocus()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends the selected pair with an amount of 0. The user then types the amount in the grid,
    ''' and CellEndEdit recalculates the totals. This throws if either grid has no selected row.
    ''' </summary>
    Public Sub AddLookupValueToSplitGrid()
        Dim sClientNo As String
        Dim sMatterNo As String
        Dim objrow As DataRow

        sClientNo = grdClient.SelectedRows(0).Cells(0).Value
        sMatterNo = grdMatter.SelectedRows(0).Cells(1).Value
        objrow = mobjSplitClientMatter.Tables("SplitClientMatter").Rows.Add()
        objrow.Item("Client") = sClientNo
        objrow.Item("Matter") = sMatterNo
        objrow.Item("Amount") = 0
        ' Rebinding makes the new row show in the grid.
        grdSplitClientMatter.DataSource = mobjSplitClientMatter
        grdSplitClientMatter.DataMember = "SplitClientMatter"

        FormatGrid()
        CompileSplitFields()
    End Sub
    ''' <summary>
    ''' LoadForm without an account opens an empty add form. btnClientEdit calls LoadForm with an
    ''' account to edit that client instead.
    ''' </summary>
    Private Sub btnClientAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClientAdd.Click
        objfrmClientAdd = New frmClientAdd
        objfrmClientAdd.LoadForm()
    End Sub
    Private Sub btnMatterAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMatterAdd.Click


        objfrmMatterAdd = New frmMatterAdd
        ' Adds a matter under the client currently in txtSelectedClient.
        Dim bOK As Boolean = objfrmMatterAdd.LoadForAdd(txtSelectedClient.Text)


    End Sub
    Private Sub btnClientEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClientEdit.Click
        objfrmClientAdd = New frmClientAdd
        objfrmClientAdd.LoadForm(txtSelectedClient.Text)
    End Sub
    Private Sub btnClientView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClientView.Click
        Dim objfrm As New frmClientAdd
        objfrm.LoadFormForView(txtSelectedClient.Text)
    End Sub
    ''' <summary>
    ''' A local form is used here, so this view's UpdateGrid is not handled. The account comes from
    ''' txtSelectedClient, which the CellClick raised by the first click has already set.
    ''' </summary>
    Private Sub grdClient_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClient.CellDoubleClick
        'Load client        
        Dim objfrmClientAdd As New frmClientAdd
        CtlFindMatter.txtFindValue.Text = ""
        objfrmClientAdd.LoadFormForView(txtSelectedClient.Text)

    End Sub
    Private Sub btnMatterEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMatterEdit.Click

        objfrmMatterAdd = New frmMatterAdd
        Dim bOK As Boolean = objfrmMatterAdd.LoadForEdit(txtSelectedMatter.Text)
    End Sub
    Private Sub btnMatterView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMatterView.Click
        doView()
    End Sub

    ''' <summary>
    ''' Resyncs the client box with the grid, then opens the matter held in txtSelectedMatter in
    ''' view mode.
    ''' </summary>
    Public Function doView() As Boolean
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value
        End If
        Dim objfrmMatterAdd As New frmMatterAdd
        Dim bOK As Boolean = objfrmMatterAdd.LoadForView(txtSelectedMatter.Text)
    End Function

    ''' <summary>
    ''' Split mode. The control's SplitVerifyAmount becomes the target total, and SetupSplit loads
    ''' back into the grid any split the control already holds.
    ''' </summary>
    Public Sub LoadForSplitLookup(ByRef ctlLookupClientMatter1 As ctlLookupClientMatter, ByVal sClient As String)
        Dim bInit As Boolean
        mobjSplitClientMatter = New SplitClientMatter
        mbSplit = True
        btnSelect.Visible = False
        mctlLookupClientMatter1 = ctlLookupClientMatter1
        curTotalSplitAmount.Value = mctlLookupClientMatter1.SplitVerifyAmount
        Me.Text = "Client/Matter Split"

        bInit = SetupSplit()
        Me.Show()
    End Sub
    ''' <summary>
    ''' Rebuilds the three semicolon strings and the totals from the split table. For example, rows
    ''' (C1, M1, 10) and (C2, M2, 20.5) give "C1;C2", "M1;M2", "10;20.5" and a total of 30.50; with
    ''' a target of 50, the unallocated amount is 19.50. Accept depends on this having run first.
    ''' </summary>
    Private Sub CompileSplitFields()
        Dim objMatter As clsMatter
        Dim sClients As String = ""
        Dim sMatters As String = ""
        Dim sAmounts As String = ""
        Dim dTotal As Double = 0
        For Each dr As DataRow In mobjSplitClientMatter.Tables("SplitClientMatter").Rows
            ' Detached rows no longer belong to the table, so they are skipped.
            If dr.RowState <> DataRowState.Detached Then
                If String.IsNullOrEmpty(dr("Client").ToString) Or String.IsNullOrEmpty(dr("Matter").ToString) Then
                    clsMessage.ShowWarning("Invalid client matter", "You must specify a valid Client\Matter. Invalid row will be removed.")
                    ' Only the first incomplete row is removed per call. The method leaves at once
                    ' because continuing the For Each after removing from the collection would
                    ' throw, so the strings and totals are not updated on this call.
                    mobjSplitClientMatter.Tables("SplitClientMatter").Rows.Remove(dr)
                    Exit Sub
                Else
                    ' IIf adds the separator only once the string is non-empty, so no string
                    ' starts with a semicolon.
                    sClients += IIf(sClients <> "", ";", "") & dr("Client")
                    sMatters += IIf(sMatters <> "", ";", "") & dr("Matter")
                    sAmounts += IIf(sAmounts <> "", ";", "") & dr("Amount").ToString
                    ' Val converts the amount to a Double for the running total.
                    dTotal += Val(dr("Amount"))
                End If

            End If
        Next
        txtClientSplit.Text = sClients
        txtMatterSplit.Text = sMatters
        txtAmountSplit.Text = sAmounts
        curTotal.Value = Format(dTotal, "######0.00")
        ' The amount still to be spread; it goes negative when the rows exceed the target.
        curUnAllocated.Value = curTotalSplitAmount.Value - curTotal.Value
    End Sub
    ''' <summary>
    ''' Recalculating after each cell edit keeps the totals in step with the amounts the user types.
    ''' </summary>
    Private Sub grdSplitClientMatter_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSplitClientMatter.CellEndEdit
        CompileSplitFields()
    End Sub
    Private Sub grdSplitClientMatter_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles grdSplitClientMatter.RowsRemoved
        ' Mono raises RowsRemoved for the empty grid too as the form is disposed: nothing to recompute then.
        If e.RowCount = 0 Then Exit Sub
        ' The grid is rebound before recomputing so that it reflects the table after the removal.
        grdSplitClientMatter.DataSource = mobjSplitClientMatter
        grdSplitClientMatter.DataMember = "SplitClientMatter"
        CompileSplitFields()
    End Sub
    ''' <summary>
    ''' Recompiles first so the check and the returned strings match the grid. The split is accepted
    ''' when its total equals the target, or when the target is 0; with a target of 100, 60 + 40 is
    ''' accepted but 60 + 30 gets the warning. On acceptance the three strings go to the control and
    ''' its Split flag is set.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        CompileSplitFields()
        Try
            If curTotal.Value = mctlLookupClientMatter1.SplitVerifyAmount Or mctlLookupClientMatter1.SplitVerifyAmount = 0 Then
                mctlLookupClientMatter1.SplitClient = txtClientSplit.Text
                mctlLookupClientMatter1.SplitMatter = txtMatterSplit.Text
                mctlLookupClientMatter1.SplitAmount = txtAmountSplit.Text
                mctlLookupClientMatter1.Split = True
                Me.Hide()
            Else
                clsMessage.ShowWarning("Invalid amount split", "Total of split does not match with the amount already entered on the transaction. Please recheck.")
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds split rows from the control's three semicolon strings by cutting all three at their
    ''' next semicolon together; "C1;C2", "M1;M2" and "10;20" give rows (C1, M1, 10) and (C2, M2,
    ''' 20). If the control holds no split, it returns True and the grid stays empty.
    ''' </summary>
    Private Function SetupSplit() As Boolean
        Dim objrow As DataRow
        Dim iClientSplitIndex As Integer
        Dim iMatterSplitIndex As Integer
        Dim iAmountSplitIndex As Integer
        Dim sClientSplit As String
        Dim sMatterSplit As String
        Dim sAmountSplit As String


        sClientSplit = mctlLookupClientMatter1.SplitClient
        sMatterSplit = mctlLookupClientMatter1.SplitMatter
        sAmountSplit = mctlLookupClientMatter1.SplitAmount
        If mctlLookupClientMatter1.Split = False Then Return True
        Try
            iClientSplitIndex = sClientSplit.IndexOf(";")
            iMatterSplitIndex = sMatterSplit.IndexOf(";")
            iAmountSplitIndex = sAmountSplit.IndexOf(";")
            Dim sThisClient As String
            Dim sThisMatter As String
            Dim sThisAmount As String
            ' The client string drives the loop. If the matter or amount string runs out of
            ' semicolons first, the function returns False, leaving the rows added so far in the
            ' table and the grid unbound.
            While iClientSplitIndex <> -1
                If iMatterSplitIndex <> -1 And iAmountSplitIndex <> -1 Then
                    sThisClient = sClientSplit.Substring(0, iClientSplitIndex)
                    sThisMatter = sMatterSplit.Substring(0, iMatterSplitIndex)
                    sThisAmount = sAmountSplit.Substring(0, iAmountSplitIndex)
                    objrow = mobjSplitClientMatter.Tables("SplitCLientMatter").Rows.Add()
                    objrow.Item("Client") = sThisClient
                    objrow.Item("Matter") = sThisMatter
                    objrow.Item("Amount") = sThisAmount
                    sClientSplit = sClientSplit.Substring(iClientSplitIndex + 1)
                    sMatterSplit = sMatterSplit.Substring(iMatterSplitIndex + 1)
                    sAmountSplit = sAmountSplit.Substring(iAmountSplitIndex + 1)
                    iClientSplitIndex = sClientSplit.IndexOf(";")
                    iMatterSplitIndex = sMatterSplit.IndexOf(";")
                    iAmountSplitIndex = sAmountSplit.IndexOf(";")
                Else
                    Return False
                End If
            End While
            ' The text after the last semicolon forms the final row. With no semicolon at all,
            ' each whole string goes into a single row.
            sThisClient = sClientSplit
            sThisMatter = sMatterSplit
            sThisAmount = sAmountSplit
            objrow = mobjSplitClientMatter.Tables("SplitCLientMatter").Rows.Add()
            objrow.Item("Client") = sThisClient
            objrow.Item("Matter") = sThisMatter
            objrow.Item("Amount") = sThisAmount

            ' Binding and totals happen only when parsing succeeds. An exception is logged, and
            ' the function then returns its default of False.
            grdSplitClientMatter.DataSource = mobjSplitClientMatter
            grdSplitClientMatter.DataMember = "SplitClientMatter"
            FormatGrid()
            CompileSplitFields()
            Return True
        Catch ex As Exception
            General.LogError(ex)
        End Try
    End Function
    ''' <summary>
    ''' Select acts only in lookup mode; without a lookup control it does nothing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If mctlLookupClientMatter1 IsNot Nothing Then
            ReturnLookupValue()
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' The button shows Archive for the unarchived list and Unarchive for the archived list, and is
    ''' hidden for All. The clients are then reloaded with the chosen code, and the matters for
    ''' whichever client is now selected.
    ''' </summary>
    Private Sub cboClientArchiveStatus_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboClientArchiveStatus.SelectedIndexChanged
        If mbInitDone = True Then
            Select Case cboClientArchiveStatus.SelectedValue
                Case "U"
                    btnClientArchive.Text = "Archive"
                    btnClientArchive.Visible = True
                Case "A"
                    btnClientArchive.Text = "Unarchive"
                    btnClientArchive.Visible = True
                Case Else
                    btnClientArchive.Visible = False
            End Select

            CLIENTSTableAdapter.FillByArchivedStatus(Me.ClientDataSet1.CLIENTS, cboClientArchiveStatus.SelectedValue.ToString)
            If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
                txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value
                ' This is cleared only when a client row is selected, but RefreshMatters below
                ' clears and resets it in any case.
                txtSelectedMatter.Text = ""
            End If
            CtlFindMatter.txtFindValue.Text = ""
            RefreshMatters()
        End If
    End Sub
    ''' <summary>
    ''' Works like the client combo, but for matters. The reload leaves the binding-source filter in
    ''' place, so the matters stay limited to the selected account.
    ''' </summary>
    Private Sub cboMatterArchiveStatus_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboMatterArchiveStatus.SelectedIndexChanged
        If mbInitDone = True Then
            Select Case cboMatterArchiveStatus.SelectedValue
                Case "U"
                    btnMatterArchive.Text = "Archive"
                    btnMatterArchive.Visible = True
                Case "A"
                    btnMatterArchive.Text = "Unarchive"
                    btnMatterArchive.Visible = True
                Case Else
                    btnMatterArchive.Visible = False
            End Select

            MATTERSTableAdapter.FillByArchivedStatus(Me.MatterDataSet2.MATTERS, cboMatterArchiveStatus.SelectedValue.ToString)
            txtSelectedMatter.Text = ""
            If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
                txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
            End If
        End If
    End Sub
    ''' <summary>
    ''' Archives the client when the unarchived list is shown and unarchives it when the archived
    ''' list is shown. Under All the prompt stays empty and nothing happens. On success the list is
    ''' reloaded, so the changed client leaves the current view.
    ''' </summary>
    Private Sub btnClientArchive_Click(sender As System.Object, e As System.EventArgs) Handles btnClientArchive.Click
        Dim bOK As Boolean
        Dim sPrompt As String
        Dim bArchived As Boolean

        If cboClientArchiveStatus.SelectedValue = "U" Then
            sPrompt = "Are you sure you wish to archive this client ?"
            bArchived = True
        ElseIf cboClientArchiveStatus.SelectedValue = "A" Then
            sPrompt = "Are you sure you wish to unarchive this client ?"
            bArchived = False
        Else
            sPrompt = ""
        End If
        If sPrompt = "" Then Exit Sub

        If clsMessage.ShowQuestion("Confirm action", sPrompt) Then

            bOK = DataAccess.dbClientSetArchiveStatus(txtSelectedClient.Text, bArchived)
            If bOK Then
                clsMessage.ShowInfo("Action successful", "The archive status was updated successfully")
                CLIENTSTableAdapter.FillByArchivedStatus(Me.ClientDataSet1.CLIENTS, cboClientArchiveStatus.SelectedValue.ToString)
            Else
                clsMessage.ShowWarning("Action failed", "Transaction was not completed successfully")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Mirrors btnClientArchive_Click for the matter in txtSelectedMatter, and also resyncs the
    ''' matter box after the reload.
    ''' </summary>
    Private Sub btnMatterArchive_Click(sender As System.Object, e As System.EventArgs) Handles btnMatterArchive.Click
        Dim bOK As Boolean
        Dim sPrompt As String
        Dim bArchived As Boolean
        If cboMatterArchiveStatus.SelectedValue = "U" Then
            sPrompt = "Are you sure you wish to archive this matter ?"
            bArchived = True
        ElseIf cboMatterArchiveStatus.SelectedValue = "A" Then
            sPrompt = "Are you sure you wish to unarchive this matter ?"
            bArchived = False
        Else
            sPrompt = ""
        End If
        If sPrompt = "" Then Exit Sub

        If clsMessage.ShowQuestion("Confirm action", sPrompt) Then

            bOK = DataAccess.dbMatterSetArchiveStatus(txtSelectedMatter.Text, bArchived)
            If bOK Then
                clsMessage.ShowInfo("Action successful", "The archive status was updated successfully")
                MATTERSTableAdapter.FillByArchivedStatus(Me.MatterDataSet2.MATTERS, cboMatterArchiveStatus.SelectedValue.ToString)
                txtSelectedMatter.Text = ""
                If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
                    txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
                End If
            Else
                clsMessage.ShowWarning("Action failed", "Transaction was not completed successfully")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds the ledger card for the selected client; the matter variant below also passes the
    ''' selected matter. No reference to either form is kept.
    ''' </summary>
    Private Sub btnLedgerCardClient_Click(sender As System.Object, e As System.EventArgs) Handles btnLedgerCardClient.Click
        Dim objfrmLedgerCard As New frmLedgerCard(txtSelectedClient.Text)
    End Sub
    Private Sub btnLedgerCardMatter_Click(sender As System.Object, e As System.EventArgs) Handles btnLedgerCardMatter.Click
        Dim objfrmLedgerCard As New frmLedgerCard(txtSelectedClient.Text, txtSelectedMatter.Text)
    End Sub

    ''' <summary>
    ''' Handles UpdateGrid from the client add/edit form. Given an account number, it reloads,
    ''' selects that row and scrolls it into view with up to three rows above it. Without one, it
    ''' restores the previous scroll position and selection. In both cases the text boxes and
    ''' matters are then resynced from the selected row.
    ''' </summary>
    Private Sub objfrmClientAdd_UpdateGrid(sAccountNo As String) Handles objfrmClientAdd.UpdateGrid
        Dim iFirstRow As Long
        Dim iSelectedRow As Long


        iFirstRow = grdClient.FirstDisplayedScrollingRowIndex
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            iSelectedRow = grdClient.SelectedRows(0).Index
        End If


        CLIENTSTableAdapter.FillByArchivedStatus(Me.ClientDataSet1.CLIENTS, cboClientArchiveStatus.SelectedValue.ToString)


        If sAccountNo <> vbNullString Then
            For Each drMyRow As DataGridViewRow In grdClient.Rows
                If drMyRow.Cells("AccountNo").Value = sAccountNo Then
                    grdClient.Rows(drMyRow.Index).Selected = True
                    ' For example, a match at index 10 makes row 7 the first one displayed, while
                    ' matches at index 0 to 3 scroll to the top.
                    If drMyRow.Index > 3 Then
                        grdClient.FirstDisplayedScrollingRowIndex = drMyRow.Index - 3
                    Else
                        grdClient.FirstDisplayedScrollingRowIndex = 0
                    End If
                    Exit For
                End If
            Next
            txtSelectedClient.Text = sAccountNo
            CtlFindMatter.txtFindValue.Text = ""
            RefreshMatters()
        Else
            ' Zero is skipped because it is also the value the variables keep when nothing was
            ' captured. The count check drops a saved index that lies beyond the reloaded rows,
            ' for example after a delete.
            If iFirstRow <> 0 Then
                grdClient.FirstDisplayedScrollingRowIndex = iFirstRow
            End If
            If iSelectedRow <> 0 AndAlso iSelectedRow < grdClient.Rows.Count Then
                grdClient.Rows(iSelectedRow).Selected = True
            End If
        End If

        'On delete or views of previous account the client selection is not being set again
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value

            MATTERSTableAdapter.FillByArchivedStatus(Me.MatterDataSet2.MATTERS, cboMatterArchiveStatus.SelectedValue.ToString)
            If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
                txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
            Else
                txtSelectedMatter.Text = ""
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow as the client handler, but for the matter grid and txtSelectedMatter
    ''' only.
    ''' </summary>
    Private Sub objfrmMatterAdd_UpdateGrid(sMatterNo As String) Handles objfrmMatterAdd.UpdateGrid
        Dim iFirstRow As Long
        Dim iSelectedRow As Long


        iFirstRow = grdMatter.FirstDisplayedScrollingRowIndex
        If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
            iSelectedRow = grdMatter.SelectedRows(0).Index
        End If

        MATTERSTableAdapter.FillByArchivedStatus(Me.MatterDataSet2.MATTERS, cboMatterArchiveStatus.SelectedValue.ToString)

        If sMatterNo <> vbNullString Then
            For Each drMyRow As DataGridViewRow In grdMatter.Rows
                If drMyRow.Cells("MatterNo").Value = sMatterNo Then
                    grdMatter.Rows(drMyRow.Index).Selected = True
                    If drMyRow.Index > 3 Then
                        grdMatter.FirstDisplayedScrollingRowIndex = drMyRow.Index - 3
                    Else
                        grdMatter.FirstDisplayedScrollingRowIndex = 0
                    End If
                    Exit For
                End If
            Next
            txtSelectedMatter.Text = sMatterNo
        Else
            If iFirstRow <> 0 Then
                grdMatter.FirstDisplayedScrollingRowIndex = iFirstRow
            End If
            If iSelectedRow <> 0 AndAlso iSelectedRow < grdMatter.Rows.Count Then
                grdMatter.Rows(iSelectedRow).Selected = True
            End If
        End If

        'On delete or views of previous account the matter selection is not being set again
        If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
            txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
        End If

    End Sub
    ''' <summary>
    ''' After a sort a different row can sit under the selection, so the box is read again from the
    ''' grid.
    ''' </summary>
    Private Sub grdClient_Sorted(sender As System.Object, e As System.EventArgs) Handles grdClient.Sorted
        'On delete or views of previous account the client selection is not being set again
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value
        End If
    End Sub
    Private Sub grdMatter_Sorted(sender As System.Object, e As System.EventArgs) Handles grdMatter.Sorted
        'On delete or views of previous account the matter selection is not being set again
        If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
            txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
        End If
    End Sub
    Private Sub grdClient_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClient.CellContentClick

    End Sub

    ''' <summary>
    ''' Deletes the account in txtSelectedClient after confirmation, and on success RefreshClients
    ''' reloads both grids. A False result shows no message, and an exception is only logged.
    ''' </summary>
    Private Sub btnClientDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClientDelete.Click
        Dim objClient As New clsClient
        objClient.sAccountNo = txtSelectedClient.Text
        If clsMessage.ShowDeleteQuestion("Confirm action", "Are you sure you wish to delete this client code: " & objClient.sAccountNo) Then
            Try
                Dim bOk As Boolean = DataAccess.dbClientDelete(objClient)
                If bOk Then
                    clsMessage.ShowInfo("Action successful", "Client was deleted successfully")
                    RefreshClients()
                End If
            Catch ex As Exception
                General.LogError(ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Does the same for the matter in txtSelectedMatter, reloading only the matter list.
    ''' </summary>
    Private Sub btnMatterDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMatterDelete.Click
        Dim objMatter As New clsMatter
        objMatter.sMatterNo = txtSelectedMatter.Text
        If clsMessage.ShowDeleteQuestion("Confirm action", "Are you sure you wish to delete this matter: " & objMatter.sMatterNo) Then
            Try
                Dim bOk As Boolean = DataAccess.dbMatterDelete(objMatter)
                If bOk Then
                    clsMessage.ShowInfo("Action successful", "Matter was deleted successfully")
                    MATTERSTableAdapter.FillByArchivedStatus(Me.MatterDataSet2.MATTERS, cboMatterArchiveStatus.SelectedValue.ToString)
                    txtSelectedMatter.Text = ""
                    If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
                        txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
                    End If
                End If
            Catch ex As Exception
                General.LogError(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears the client box and the matter search first. If no client row is selected afterwards,
    ''' the matter filter is built from an empty account and shows only matters with an empty
    ''' account number.
    ''' </summary>
    Private Sub RefreshClients()
        CLIENTSTableAdapter.FillByArchivedStatus(Me.ClientDataSet1.CLIENTS, cboClientArchiveStatus.SelectedValue.ToString)
        txtSelectedClient.Text = ""
        CtlFindMatter.txtFindValue.Text = ""
        If grdClient.SelectedRows IsNot Nothing AndAlso grdClient.SelectedRows.Count > 0 AndAlso grdClient.SelectedRows(0) IsNot Nothing Then
            txtSelectedClient.Text = grdClient.SelectedRows(0).Cells("AccountNo").Value
        End If
        RefreshMatters()

    End Sub
    ''' <summary>
    ''' Filters the bound matter list to the selected account, doubling single quotes so that O'NEIL
    ''' becomes AccountNo='O''NEIL'. ClearBeforeFill makes each reload replace the rows instead of
    ''' adding to them.
    ''' </summary>
    Private Sub RefreshMatters()
        txtSelectedMatter.Text = ""
        MATTERSBindingSource.Filter = "AccountNo='" & txtSelectedClient.Text.Replace("'", "''") & "'"
        MATTERSTableAdapter.ClearBeforeFill = True
        ' Until Load finishes, the matter combo has no bound value, so "U" is used.
        MATTERSTableAdapter.FillByArchivedStatus(Me.MatterDataSet2.MATTERS, If(mbInitDone, cboMatterArchiveStatus.SelectedValue.ToString, "U"))
        txtSelectedMatter.Text = ""
        If grdMatter.SelectedRows IsNot Nothing AndAlso grdMatter.SelectedRows.Count > 0 AndAlso grdMatter.SelectedRows(0) IsNot Nothing Then
            txtSelectedMatter.Text = grdMatter.SelectedRows(0).Cells("MatterNo").Value
        End If
    End Sub
    ''' <summary>
    ''' The form is hidden rather than closed, so it and its mode fields stay available for the
    ''' caller to show again.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub


    ''' <summary>
    ''' The transfer form is kept in a WithEvents field so that its UpdateGrid reloads the matters.
    ''' </summary>
    Private Sub btnTransfer_Click(sender As System.Object, e As System.EventArgs) Handles btnTransfer.Click
        objfrmMatterTransfer = New frmMatterTransfer(txtSelectedClient.Text, txtSelectedMatter.Text)
    End Sub
    Private Sub objfrmMatterTransfer_UpdateGrid() Handles objfrmMatterTransfer.UpdateGrid
        RefreshMatters()
    End Sub

    Private Sub pnlMatterControls_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Builds the cash receipts/payment form for the selected client and matter; no reference to it
    ''' is kept.
    ''' </summary>
    Private Sub btnAllocate_Click(sender As System.Object, e As System.EventArgs) Handles btnAllocate.Click
        Dim fMA As frmCashReceiptsPayment
        fMA = New frmCashReceiptsPayment(txtSelectedClient.Text, txtSelectedMatter.Text)
    End Sub

    Private Sub CtlPermissions1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtlPermissions1.Load

    End Sub

    Private Sub frmClientMatter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub


    Private Sub btnCancel1_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saves the chosen matter find column to the application's config file. The key is removed
    ''' before Add because Add on an existing AppSettings key appends to its value rather than
    ''' replacing it. RefreshSection makes later reads see the new value, and the in-memory settings
    ''' object is updated so the next Load uses it. The search text is cleared because it applied to
    ''' the old column.
    ''' </summary>
    Private Sub CtlFindMatter_GridFindFieldChanged(ByRef sColumnName As String) Handles CtlFindMatter.GridFindFieldChanged
        'save to settings
        Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(Application.StartupPath & "\RalriTec.exe")
        config.AppSettings.Settings.Remove("MatterDefaultFindField")
        config.AppSettings.Settings.Add("MatterDefaultFindField", sColumnName)
        config.Save(System.Configuration.ConfigurationSaveMode.Modified)
        System.Configuration.ConfigurationManager.RefreshSection(config.AppSettings.SectionInformation.Name)

        General.gobjConfigSettings.sMatterDefaultFindField = sColumnName

        CtlFindMatter.txtFindValue.Text = ""
    End Sub

    ''' <summary>
    ''' Does the same as the matter handler, for the client find column and its
    ''' ClientDefaultFindField key.
    ''' </summary>
    Private Sub CtlFind1_GridFindFieldChanged(ByRef sColumnName As String) Handles CtlFind1.GridFindFieldChanged
        'save to settings
        Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(Application.StartupPath & "\RalriTec.exe")
        config.AppSettings.Settings.Remove("ClientDefaultFindField")
        config.AppSettings.Settings.Add("ClientDefaultFindField", sColumnName)
        config.Save(System.Configuration.ConfigurationSaveMode.Modified)
        System.Configuration.ConfigurationManager.RefreshSection(config.AppSettings.SectionInformation.Name)


        General.gobjConfigSettings.sClientDefaultFindField = sColumnName

        CtlFind1.txtFindValue.Text = ""
    End Sub
End Class
