''' <summary>
''' Bank reconciliation of a client bank (CLIENT) or an office bank (OFFICE). The opening balance
''' and date come from the last reconciliation of the bank; the user enters the statement date and
''' balance, ticks the items that appear on the statement, and saves when the opening balance plus
''' the ticked items equals the statement balance. The constructor shows the form.
''' </summary>
Public Class Reconciliation

    Public Enum enumRECONCILIATIONTYPE
        OFFICE
        CLIENT
    End Enum

    Private iType As enumRECONCILIATIONTYPE
    Private bLoadingItems As Boolean
    Private sLoadedBank As String

    Public Sub New(ByVal iType As enumRECONCILIATIONTYPE)
        InitializeComponent()
        Me.iType = iType
        ' The lookup binds its list when it loads, so the group is set before the form shows.
        If iType = enumRECONCILIATIONTYPE.CLIENT Then
            lupBankCode.LookupGroup = ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
            Me.Text = "Client Bank Reconciliation"
        Else
            lupBankCode.LookupGroup = ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
            Me.Text = "Office Bank Reconciliation"
        End If
        Me.Show()
        If iType = enumRECONCILIATIONTYPE.CLIENT Then
            lupBankCode.Value = gobjSystemSettings("CLIENTBANKAC").StringValue
        ElseIf gobjSystemSettings("DEFAULTOFFICEBANK").StringValue <> "" Then
            lupBankCode.Value = gobjSystemSettings("DEFAULTOFFICEBANK").StringValue
        Else
            lupBankCode.Value = gsBank
        End If
        dteClosing.Value = Today
        LoadLastReconciliation()
    End Sub

    ''' <summary>
    ''' The reconciliations of each bank follow one another, so the type letter and the bank code
    ''' together name the series.
    ''' </summary>
    Private Function RecType() As String
        Return IIf(iType = enumRECONCILIATIONTYPE.CLIENT, "C", "O") & lupBankCode.Value
    End Function

    Private Sub LoadLastReconciliation()
        sLoadedBank = lupBankCode.Value
        grdItems.Rows.Clear()
        Dim objLast As clsReconciliation = Nothing
        If lupBankCode.Value <> "" Then objLast = dbGetLastReconciliation(RecType())
        If objLast Is Nothing Then
            ' A first reconciliation starts from the balance the user gives.
            dteOpening.Enabled = True
            curOpeningBal.Enabled = True
            curOpeningBal.Value = 0
        Else
            dteOpening.Value = objLast.dClosing
            curOpeningBal.Value = objLast.fClosingBal
            dteOpening.Enabled = False
            curOpeningBal.Enabled = False
        End If
        CalculateTotals()
    End Sub

    Private Sub lupBankCode_BoxLostFocus() Handles lupBankCode.BoxLostFocus
        ' Another bank starts from its own last reconciliation.
        If lupBankCode.Value <> sLoadedBank Then LoadLastReconciliation()
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        If lupBankCode.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the bank to reconcile")
            Exit Sub
        End If
        Dim colItems As List(Of clsReconciliationItem)
        If iType = enumRECONCILIATIONTYPE.CLIENT Then
            colItems = dbGetClientReconciliationItems(lupBankCode.Value, dteOpening.Value.Date, dteClosing.Value.Date)
        Else
            colItems = dbGetOfficeReconciliationItems(lupBankCode.Value, dteOpening.Value.Date, dteClosing.Value.Date)
        End If
        bLoadingItems = True
        grdItems.Rows.Clear()
        If colItems IsNot Nothing Then
            For Each objItem As clsReconciliationItem In colItems
                grdItems.Rows.Add(False, objItem.lTransNo, objItem.dTransDate.ToShortDateString, objItem.sRefNo, objItem.sDetail, objItem.sPayee, objItem.sType, SignedAmount(objItem))
            Next
        End If
        bLoadingItems = False
        CalculateTotals()
    End Sub

    ''' <summary>
    ''' Money paid out (type P) lowers the bank balance.
    ''' </summary>
    Private Function SignedAmount(ByVal objItem As clsReconciliationItem) As Double
        Return IIf(objItem.sType = "P", -objItem.fAmount, objItem.fAmount)
    End Function

    Private Function TickedTotal() As Double
        Dim fTotal As Double
        For Each r As DataGridViewRow In grdItems.Rows
            If CBool(r.Cells("colTicked").Value) Then fTotal += CDbl(r.Cells("colAmount").Value)
        Next
        Return fTotal
    End Function

    Private Function CurrentReconciliation() As clsReconciliation
        Dim objReconciliation As New clsReconciliation
        With objReconciliation
            .sRecType = RecType()
            .dOpening = dteOpening.Value.Date
            .fOpeningBal = curOpeningBal.Value
            .dClosing = dteClosing.Value.Date
            .fClosingBal = curClosingBal.Value
            .sTransNoSplit = ""
            .sDateSplit = ""
            For Each r As DataGridViewRow In grdItems.Rows
                If CBool(r.Cells("colTicked").Value) Then
                    ' Each ticked item is cleared on the statement date, written as yyyy-MM-dd.
                    .sTransNoSplit += IIf(.sTransNoSplit <> "", ";", "") & r.Cells("colTransNo").Value
                    .sDateSplit += IIf(.sDateSplit <> "", ";", "") & Format(.dClosing, "yyyy-MM-dd")
                End If
            Next
        End With
        Return objReconciliation
    End Function

    Private Sub CalculateTotals()
        Dim fTicked As Double = TickedTotal()
        curTickedTotal.Value = fTicked
        curCalculatedBal.Value = curOpeningBal.Value + fTicked
        curDifference.Value = CurrentReconciliation().Difference(fTicked)
    End Sub

    Private Sub grdItems_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItems.CurrentCellDirtyStateChanged, grdItems.CellContentClick
        ' A tick is committed at once so the totals follow it.
        If TypeOf grdItems.CurrentCell Is DataGridViewCheckBoxCell Then
            grdItems.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub grdItems_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItems.CellValueChanged
        If Not bLoadingItems Then CalculateTotals()
    End Sub

    Private Sub Balances_Changed() Handles curOpeningBal.BoxLostFocus, curClosingBal.BoxLostFocus
        CalculateTotals()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If lupBankCode.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the bank to reconcile")
            Exit Sub
        End If
        If dteClosing.Value.Date < dteOpening.Value.Date Then
            clsMessage.ShowWarning("Invalid date", "The statement date must not be before the opening date")
            Exit Sub
        End If
        Dim fTicked As Double = TickedTotal()
        Dim objReconciliation As clsReconciliation = CurrentReconciliation()
        If objReconciliation.Difference(fTicked) <> 0 Then
            clsMessage.ShowWarning("Reconciliation does not balance", "The opening balance plus the ticked items must equal the statement balance. The difference is " & Format(objReconciliation.Difference(fTicked), "0.00"))
            Exit Sub
        End If
        If Not clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to save this reconciliation?") Then Exit Sub

        If objReconciliation.Save() Then
            clsMessage.ShowInfo("Action successful", "The reconciliation was saved")
            LoadLastReconciliation()
        Else
            clsMessage.ShowWarning("Action failed", "Reconciliation was not saved successfully")
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim objfrmReport As frmReports
        If iType = enumRECONCILIATIONTYPE.CLIENT Then
            objfrmReport = New frmReports(REPORT_RECONCILIATION_CLIENT)
        Else
            objfrmReport = New frmReports(REPORT_RECONCILIATION_OFFICE)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
