''' <summary>
''' Shows the MATTERS table in a grid and hands a chosen client and matter back to a
''' ctlLookupClientMatter control, in one of two modes. In plain lookup mode, LoadForLookup keeps a
''' reference to the control, and Select or a double-click writes the client/matter and reference
''' into it, then hides the form. In split mode, LoadForSplitLookup parses the control's
''' semicolon-separated split strings into rows of a SplitClientMatter table, and each Select adds
''' another row. Every addition, edit or removal reruns CompileSplitFields, which rebuilds the
''' joined strings and totals. Accept writes those strings back only when the total matches the
''' control's verify amount or that amount is zero.
''' </summary>
Public Class frmMatter

    Private mbInitDone As Boolean
    ''' <summary>
    ''' Chooses the Select behaviour: when True, Select adds a split row instead of returning a
    ''' single lookup value.
    ''' </summary>
    Private mbSplit As Boolean
    ''' <summary>
    ''' The control that receives the result in either mode; it is set by both Load methods, so one
    ''' of them must be called before Select or Accept.
    ''' </summary>
    Private mctlLookupClientMatter1 As ctlLookupClientMatter
    ''' <summary>
    ''' Holds the SplitClientMatter table behind the split grid; it is created only by
    ''' LoadForSplitLookup, so split-mode routines depend on that call having run first.
    ''' </summary>
    Private mobjSplitClientMatter As SplitClientMatter

    Private WithEvents objfrmClientAdd As frmClientAdd
    Private WithEvents objfrmMatterAdd As frmMatterAdd
    Private WithEvents objfrmMatterTransfer As frmMatterTransfer
    Private WithEvents objfrmMatterAllocate As frmMatterAllocations
    Public sLookUpValue As String

    Private Sub frmMatter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Constraints are switched off before the fill, so rows that break the dataset's keys or
        ' non-null rules do not make Fill throw.
        MatterDataSet1.EnforceConstraints = False
        Me.MATTERSTableAdapter.Fill(Me.MatterDataSet1.MATTERS)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMatterAdd.Show()


    End Sub
    Public Sub LoadForLookup(ByRef ctlLookupClientMatter1 As ctlLookupClientMatter, ByVal sClient As String)

        mctlLookupClientMatter1 = ctlLookupClientMatter1
        Me.Width = 704
        MyBase.Show()
    End Sub
    ''' <summary>
    ''' The order matters: the table object must exist before SetupSplit adds rows to it and before
    ''' CompileSplitFields reads it.
    ''' </summary>
    Public Sub LoadForSplitLookup(ByRef ctlLookupClientMatter1 As ctlLookupClientMatter, ByVal sClient As String)
        mobjSplitClientMatter = New Ralritec.SplitClientMatter
        mbSplit = True
        btnSelect.Visible = False
        mctlLookupClientMatter1 = ctlLookupClientMatter1
        ' This is the target total that CompileSplitFields subtracts from to show the unallocated
        ' amount.
        curTotalSplitAmount.Value = mctlLookupClientMatter1.SplitVerifyAmount
        Me.Text = "Client/Matter Split"
        pnlSplit.Visible = True
        Dim bDoSplit As Boolean
        bDoSplit = SetupSplit()
        Call CompileSplitFields()
        MyBase.Show()

    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If mbSplit Then

            Call AddLookupValueToSplitGrid()
        Else
            If mctlLookupClientMatter1 IsNot Nothing Then
                Call ReturnLookupValue()
                MyBase.Hide()
            End If
        End If
    End Sub
    Public Sub ReturnLookupValue()
        ' Joins the account and matter of the first selected row with a slash, e.g. account 1234
        ' and matter 5 give "1234/5".
        Dim sCliMat As String = grdMatter.SelectedRows(0).Cells("AccountNo").Value & "/" & grdMatter.SelectedRows(0).Cells("MatterNo").Value
        Try
            mctlLookupClientMatter1.ClientMatter = sCliMat
            mctlLookupClientMatter1.Ref = grdMatter.SelectedRows(0).Cells("OurRefDataGridViewTextBoxColumn").Value
            ' Marks the result as a single client/matter, so a later split lookup's SetupSplit
            ' skips parsing.
            mctlLookupClientMatter1.Split = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdMatter_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMatter.DoubleClick
        btnSelect_Click(sender, e)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        MyBase.Hide()
    End Sub
    Sub AddLookupValueToSplitGrid()
        ' Reads the client and matter by column position (1 and 2), not by column name.
        Dim sClient As String = grdMatter.SelectedRows(0).Cells(1).Value
        Dim sMatter As String = grdMatter.SelectedRows(0).Cells(2).Value
        Dim row As DataRow

        row = mobjSplitClientMatter.Tables("SplitClientMatter").Rows.Add()
        row.Item("Client") = sClient
        row.Item("Matter") = sMatter
        ' A new row starts at zero, and the user types the amount in the grid; CellEndEdit then
        ' recomputes the totals.
        row.Item("Amount") = 0
        grdSplitClientMatter.DataSource = mobjSplitClientMatter
        grdSplitClientMatter.DataMember = "SplitClientMatter"
        Call FormatGrid()
        Call CompileSplitFields()
    End Sub
    Private Sub FormatGrid()
        grdSplitClientMatter.Columns("Client").Width = 100
        grdSplitClientMatter.Columns("Matter").Width = 60
        grdSplitClientMatter.Columns("Amount").Width = 80
        ' Shows two decimals with no group separators, e.g. 12.5 appears as 12.50.
        grdSplitClientMatter.Columns("Amount").DefaultCellStyle.Format = "######0.00"
        grdSplitClientMatter.Columns("Amount").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Private Sub CompileSplitFields()
        Dim row As DataRow
        Dim sClient As String = ""
        Dim sMatter As String = ""
        Dim sAmount As String = ""
        Dim dTotal As Double = 0
        For Each row In mobjSplitClientMatter.Tables("SplitClientMatter").Rows
            If row.RowState <> DataRowState.Detached Then
                ' A row missing a client or matter is removed, and the method exits at once,
                ' before the loop moves on or the text fields are rebuilt.
                If String.IsNullOrEmpty(row("Client").ToString) Or String.IsNullOrEmpty(row("Matter").ToString) Then
                    Call clsMessage.ShowWarning("Invalid client matter", "You must specify a valid Client\Matter. Invalid row will be removed.")
                    mobjSplitClientMatter.Tables("SplitClientMatter").Rows.Remove(row)
                    Exit Sub
                Else
                    ' Builds semicolon-joined lists in row order, e.g. rows (A,1,10) and (B,2,5.5)
                    ' give "A;B", "1;2", "10;5.5" and a total of 15.50.
                    sClient += IIf(sClient <> "", ";", "") & row("Client")
                    sMatter += IIf(sMatter <> "", ";", "") & row("Matter")
                    sAmount += IIf(sAmount <> "", ";", "") & row("Amount").ToString
                    dTotal += Val(row("Amount"))
                End If
            End If
        Next
        txtClientSplit.Text = sClient
        txtMatterSplit.Text = sMatter
        txtAmountSplit.Text = sAmount
        curTotal.Value = Format(dTotal, "######0.00")
        ' With a target of 20 and the 15.50 total above, 4.50 is shown as unallocated.
        curUnAllocated.Value = curTotalSplitAmount.Value - curTotal.Value
    End Sub
    Private Function SetupSplit() As Boolean
        Dim bReturn As Boolean
        Dim row As DataRow
        Dim sClient As String = mctlLookupClientMatter1.SplitClient
        Dim sMatter As String = mctlLookupClientMatter1.SplitMatter
        Dim sAmount As String = mctlLookupClientMatter1.SplitAmount
        Dim iClient As Integer
        Dim iMatter As Integer
        Dim iAmount As Integer

        ' A control holding a single client/matter has no split strings to parse, so the grid
        ' starts empty and setup counts as successful.
        If mctlLookupClientMatter1.Split = False Then Return True
        Try
            iClient = sClient.IndexOf(";")

            iMatter = sMatter.IndexOf(";")
            iAmount = sAmount.IndexOf(";")
            ' Each pass cuts off the text before the next semicolon in all three strings, so the
            ' n-th client, matter and amount form one row; e.g. "A;B", "1;2", "10;5" give (A,1,10)
            ' in the loop and (B,2,5) after it.
            Do Until (iClient = -1)
                ' Returns False when the matter or amount string has fewer separators than the
                ' client string.
                If Not (iMatter <> -1 And iAmount <> -1) Then Return False
                Dim sCli As String = sClient.Substring(0, iClient)
                Dim sMat As String = sMatter.Substring(0, iMatter)
                Dim sAmt As String = sAmount.Substring(0, iAmount)
                row = mobjSplitClientMatter.Tables("SplitCLientMatter").Rows.Add()
                row.Item("Client") = sCli
                row.Item("Matter") = sMat
                row.Item("Amount") = sAmt
                sClient = sClient.Substring(iClient + 1)
                sMatter = sMatter.Substring(iMatter + 1)
                sAmount = sAmount.Substring(iAmount + 1)
                iClient = sClient.IndexOf(";")
                iMatter = sMatter.IndexOf(";")
                iAmount = sAmount.IndexOf(";")
            Loop
            ' Whatever is left after the last semicolon is always added as the final row, even
            ' when no semicolon was found at all.
            Dim sCliX As String = sClient
            Dim sMatX As String = sMatter
            Dim sAmtX As String = sAmount
            row = mobjSplitClientMatter.Tables("SplitCLientMatter").Rows.Add()
            row.Item("Client") = sCliX
            row.Item("Matter") = sMatX
            row.Item("Amount") = sAmtX
            grdSplitClientMatter.DataSource = mobjSplitClientMatter
            grdSplitClientMatter.DataMember = "SplitClientMatter"
            Call FormatGrid()
            Call CompileSplitFields()
            bReturn = True
        Catch ex As Exception
            ' On an exception the error is logged, and bReturn keeps its default of False.
            General.LogError(ex)
        End Try
        Return bReturn
    End Function


    Private Sub grdSplitClientMatter_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSplitClientMatter.CellEndEdit
        Call CompileSplitFields()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Call CompileSplitFields()
        Try
            ' A verify amount of zero accepts any total; otherwise the compiled total must match
            ' it exactly.
            If curTotal.Value = mctlLookupClientMatter1.SplitVerifyAmount Or mctlLookupClientMatter1.SplitVerifyAmount = 0 Then
                mctlLookupClientMatter1.SplitClient = txtClientSplit.Text
                mctlLookupClientMatter1.SplitMatter = txtMatterSplit.Text
                mctlLookupClientMatter1.SplitAmount = txtAmountSplit.Text
                ' Only now does the control switch to split mode, so closing without Accept leaves
                ' its earlier values unchanged.
                mctlLookupClientMatter1.Split = True
                Me.Hide()
            Else
                Call clsMessage.ShowWarning("Invalid amount split", "Total of split does not match with the amount already entered on the transaction. Please recheck.")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdSplitClientMatter_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles grdSplitClientMatter.RowsRemoved
        ' Mono raises RowsRemoved for the empty grid too as the form is disposed: nothing to recompute then.
        If e.RowCount = 0 Then Exit Sub
        ' Commits any pending cell edit first, so the recomputed strings and totals read the
        ' current cell values.
        grdSplitClientMatter.CommitEdit(DataGridViewDataErrorContexts.RowDeletion)
        Call CompileSplitFields()
    End Sub
End Class
