''' <summary>
''' Posts one receipt or payment split over several client matters at once. The clients, matters
''' and amounts come from the split lookup of the client/matter box and must add up to the total.
''' The caller shows the form.
''' </summary>
Public Class frmClientTransactionMultAdd

    ''' <summary>
    ''' Raised once after the whole split posting is saved.
    ''' </summary>
    Public Event UpdateGrid()

    ''' <summary>
    ''' The constructor does not show the form, unlike frmClientTransactionAdd.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        ' The first account in the list is the default for every matter of the split.
        cboCorD.SelectedIndex = 0
        ' The plain lookup button opens the split lookup too.
        ctlClientMatter.ForceSplit = True
        ' EnableSplit is switched on together with ForceSplit, so the split lookup can be opened.
        ctlClientMatter.EnableSplit = True
    End Sub

    Private Sub frmClientTransactionMultAdd_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The default fee earner is set only once the form is shown.
        lupStaff.Value = gobjSystemSettings("DEFAULTFEEEARNER").StringValue
    End Sub

    Private Sub curTotalAmount_BoxLostFocus() Handles curTotalAmount.BoxLostFocus
        ' The split lookup checks its rows against this amount.
        ctlClientMatter.SplitVerifyAmount = curTotalAmount.Value
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any type other than R or P, including an empty one, is refused.
        If lupType.Value <> "R" And lupType.Value <> "P" Then
            clsMessage.ShowWarning("Invalid type", "Please select Receipt or Payment")
            Exit Sub
        End If
        ' This check comes before the split, so the split is never compared with a zero total.
        If curTotalAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Exit Sub
        End If
        ' A split with no clients is treated the same as no split at all.
        If Not ctlClientMatter.Split OrElse ctlClientMatter.SplitClient = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please split the total over the clients and matters")
            Exit Sub
        End If

        ' The three arrays are read as parallel: index i gives one client, its matter and its
        ' amount.
        Dim asClient() As String = ctlClientMatter.SplitClient.Split(";"c)
        Dim asMatter() As String = ctlClientMatter.SplitMatter.Split(";"c)
        Dim asAmount() As String = ctlClientMatter.SplitAmount.Split(";"c)
        Dim fTotal As Double
        ' Val turns each part into a number, and text it cannot read counts as 0.
        For i As Integer = 0 To asAmount.Length - 1
            fTotal += Val(asAmount(i))
        Next
        ' Rounding to two places ignores differences under about half a cent; for example, parts
        ' "60;40" pass a total of 100 but fail 100.01.
        If Math.Round(fTotal - curTotalAmount.Value, 2) <> 0 Then
            clsMessage.ShowWarning("Invalid amount split", "Total of split does not match with the amount already entered on the transaction. Please recheck.")
            Exit Sub
        End If

        ' Each matter paid from is checked as a single payment would be.
        If lupType.Value = "P" Then
            ' Every matter uses the one account chosen in cboCorD.
            For i As Integer = 0 To asClient.Length - 1
                ' Each row's amount is checked on its own against its matter.
                If DataAccess.dbCheckClientBankOverdrawn(asClient(i), asMatter(i), cboCorD.Text, Val(asAmount(i))) Then
                    If gobjSystemSettings("ALLOWOVERDRAWNCLIENT").BooleanValue Then
                        ' A No for any matter stops the whole posting, so nothing is saved.
                        If Not clsMessage.ShowQuestion("Client account overdrawn", "This payment will overdraw the client account of " & asClient(i) & "/" & asMatter(i) & ". Do you wish to continue?") Then Exit Sub
                    Else
                        clsMessage.ShowWarning("Client account overdrawn", "This payment would overdraw the client account of " & asClient(i) & "/" & asMatter(i) & " and cannot be posted")
                        Exit Sub
                    End If
                End If
            Next
        End If

        ' A single object carries the whole split; Save receives the ";"-joined lists as they are.
        Dim objClientTran As New clsClientTran
        With objClientTran
            ' Tells Save to use the split lists and fTotalAmount instead of the single-account
            ' amounts.
            .bIsSplit = True
            .dTransDate = dteTrans.Value.Date
            .sType = lupType.Value
            .sRefNo = txtRefNo.Text
            .sCorD = cboCorD.Text
            .sClientSplit = ctlClientMatter.SplitClient
            .sMatterSplit = ctlClientMatter.SplitMatter
            .sAmountSplit = ctlClientMatter.SplitAmount
            .fTotalAmount = curTotalAmount.Value
            .sStaff = lupStaff.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sTPRCode = lupThirdParty.Value
            .bIncludeInReturn = chkIncludeInReturn.Checked
        End With

        Dim bResult As Boolean
        Try
            ' An exception is logged and handled as a failed save, so the form stays open for
            ' another try.
            bResult = objClientTran.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            ' Only after a successful save does the list refresh and the form close.
            clsMessage.ShowInfo("Action successful", "The transactions were saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not saved successfully")
        End If
    End Sub

End Class
