''' <summary>
''' Posts a nominal journal, or edits or views one. Each grid line debits or credits one nominal
''' code; the debits must equal the credits. The constructors show the form.
''' </summary>
Public Class frmJournalAdd

    Public Event UpdateGrid()

    Private objJournal As clsJournalTransaction
    ''' <summary>
    ''' Set only by the edit constructor, after an edit request may already have been turned into a
    ''' view; it chooses SaveEdit over Save.
    ''' </summary>
    Private bEdit As Boolean

#Region "Constructors"
    Public Sub New()
        InitializeComponent()
        objJournal = New clsJournalTransaction
        Me.Text = "Add Journal"
        Me.Show()
        ' gobjSystemSettings is checked for Nothing before its transaction date is read.
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
    End Sub

    Public Sub New(ByVal lTransID As Long, ByVal bView As Boolean)
        InitializeComponent()
        Me.Show()
        ' The stored journal is loaded, and its entries are put in the grid with the totals shown
        ' before any edit check is made.
        objJournal = New clsJournalTransaction(lTransID)
        If objJournal.dTransDate <> Nothing Then dteTrans.Value = objJournal.dTransDate
        ShowEntries(grdEntries, objJournal.colDrEntries, objJournal.colCrEntries)
        UpdateTotals()
        ' A journal that CanEdit refuses is shown read-only instead, so bEdit below must be set
        ' after this downgrade.
        If Not bView AndAlso Not objJournal.CanEdit() Then
            clsMessage.ShowWarning("Edit not allowed", "Journal " & lTransID & " cannot be edited. It is shown for viewing only.")
            bView = True
        End If
        bEdit = Not bView
        If bView Then
            Me.Text = "Journal " & lTransID & " (View)"
            LockControls()
        Else
            Me.Text = "Journal " & lTransID & " (Edit)"
        End If
    End Sub
#End Region

#Region "Entries grid (also used by frmRecurringJournalAdd)"
    ''' <summary>
    ''' Debit entries are listed first, then credits. Each row holds code, detail, debit and credit
    ''' cells, with the unused side left blank and amounts shown to two decimals; ReadEntries reads
    ''' the same cell order back.
    ''' </summary>
    Friend Shared Sub ShowEntries(ByVal grd As DataGridView, ByVal colDr As List(Of clsJournalEntry), ByVal colCr As List(Of clsJournalEntry))
        For Each objEntry As clsJournalEntry In colDr
            grd.Rows.Add(objEntry.sNominalCode, objEntry.sDetail, Format(objEntry.fAmount, "0.00"), "")
        Next
        For Each objEntry As clsJournalEntry In colCr
            grd.Rows.Add(objEntry.sNominalCode, objEntry.sDetail, "", Format(objEntry.fAmount, "0.00"))
        Next
    End Sub

    ''' <summary>
    ''' Reads the grid lines into the debit and credit lists; blank lines are skipped. Shows the
    ''' warning and returns False at the first line that is not a valid entry, or when the
    ''' journal does not balance.
    ''' </summary>
    Friend Shared Function ReadEntries(ByVal grd As DataGridView, ByVal colDr As List(Of clsJournalEntry), ByVal colCr As List(Of clsJournalEntry)) As Boolean
        Dim fDr As Double = 0
        Dim fCr As Double = 0
        ' The lists are emptied first so that entries from an earlier failed attempt do not carry
        ' over.
        colDr.Clear()
        colCr.Clear()
        For Each oRow As DataGridViewRow In grd.Rows
            ' The grid's blank add-row is not treated as a line.
            If oRow.IsNewRow Then Continue For
            Dim sCode As String = CStr(IIf(oRow.Cells(0).Value Is Nothing, "", oRow.Cells(0).Value)).Trim
            Dim sDetail As String = CStr(IIf(oRow.Cells(1).Value Is Nothing, "", oRow.Cells(1).Value))
            ' Val reads the leading number of the cell text, so an empty or non-numeric cell
            ' becomes 0.
            Dim fDebit As Double = Val(CStr(IIf(oRow.Cells(2).Value Is Nothing, "", oRow.Cells(2).Value)))
            Dim fCredit As Double = Val(CStr(IIf(oRow.Cells(3).Value Is Nothing, "", oRow.Cells(3).Value)))
            ' A line with no code, detail or amount is skipped, so blank rows inside the grid do
            ' not cause a failure.
            If sCode = "" And fDebit = 0 And fCredit = 0 And sDetail = "" Then Continue For
            ' Line numbers in the warnings are the 1-based grid row, counting any skipped rows.
            If sCode = "" OrElse Not DataAccess.dbValidateNominalCode(sCode) Then
                clsMessage.ShowWarning("Invalid nominal code", "Line " & (oRow.Index + 1) & ": '" & sCode & "' is not a nominal code")
                Return False
            End If
            ' Exactly one side must be non-zero, so a line with a debit of 50 and a credit of 50,
            ' or with neither, stops the read.
            If (fDebit <> 0 And fCredit <> 0) Or (fDebit = 0 And fCredit = 0) Then
                clsMessage.ShowWarning("Invalid amount", "Line " & (oRow.Index + 1) & ": enter either a debit or a credit amount")
                Return False
            End If
            If fDebit <> 0 Then
                colDr.Add(New clsJournalEntry(sCode, sDetail, "D", fDebit))
                fDr += fDebit
            Else
                colCr.Add(New clsJournalEntry(sCode, sDetail, "C", fCredit))
                fCr += fCredit
            End If
        Next
        ' Both lists must have an entry, so a journal of only debits fails even when every line is
        ' valid.
        If colDr.Count = 0 Or colCr.Count = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "A journal needs at least one debit and one credit")
            Return False
        End If
        ' Rounding to pennies absorbs floating-point error: debits of 100.00 and 60.00 against a
        ' credit of 160.00 give 0 and pass, while a debit of 100.00 against a credit of 99.99
        ' gives 0.01 and fails.
        If Math.Round(fDr - fCr, 2) <> 0 Then
            clsMessage.ShowWarning("Journal does not balance", "Debits " & Format(fDr, "0.00") & " and credits " & Format(fCr, "0.00") & " must be equal")
            Return False
        End If
        Return True
    End Function

    Friend Shared Function TotalsText(ByVal grd As DataGridView) As String
        Dim fDr As Double = 0
        Dim fCr As Double = 0
        ' The totals add every line's amounts without the checks ReadEntries applies, so they only
        ' guide the user.
        For Each oRow As DataGridViewRow In grd.Rows
            If oRow.IsNewRow Then Continue For
            fDr += Val(CStr(IIf(oRow.Cells(2).Value Is Nothing, "", oRow.Cells(2).Value)))
            fCr += Val(CStr(IIf(oRow.Cells(3).Value Is Nothing, "", oRow.Cells(3).Value)))
        Next
        Return "Debits " & Format(fDr, "0.00") & "   Credits " & Format(fCr, "0.00")
    End Function

    Private Sub UpdateTotals()
        lblTotals.Text = TotalsText(grdEntries)
    End Sub

    ''' <summary>
    ''' The totals are refreshed after each finished cell edit.
    ''' </summary>
    Private Sub grdEntries_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEntries.CellEndEdit
        UpdateTotals()
    End Sub
#End Region

#Region "Form"
    Private Sub LockControls()
        dteTrans.Enabled = False
        grdEntries.ReadOnly = True
        grdEntries.AllowUserToAddRows = False
        grdEntries.AllowUserToDeleteRows = False
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Commits the cell still being edited, so its value is in the grid when the totals and
        ' entries are read.
        grdEntries.EndEdit()
        UpdateTotals()
        ' The entries are read straight into the journal's own lists; on failure the form stays
        ' open.
        If Not ReadEntries(grdEntries, objJournal.colDrEntries, objJournal.colCrEntries) Then Exit Sub
        objJournal.dTransDate = dteTrans.Value.Date

        Dim bResult As Boolean
        If bEdit Then
            bResult = objJournal.SaveEdit()
        Else
            bResult = objJournal.Save()
        End If

        If bResult Then
            clsMessage.ShowInfo("Action successful", "The journal was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The journal was not saved successfully")
        End If
    End Sub
#End Region

End Class
