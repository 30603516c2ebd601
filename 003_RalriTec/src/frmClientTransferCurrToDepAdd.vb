''' <summary>
''' Moves money of one matter between its current and deposit client accounts. LoadForm(0) moves
''' current to deposit, LoadForm(1) deposit to current, and shows the form.
''' </summary>
Public Class frmClientTransferCurrToDepAdd

    Public Event OpenAgain()
    Public Event UpdateGrid()

    ''' <summary>
    ''' Set by LoadForm; 0 is current to deposit. It decides which codes fill the two boxes and is
    ''' passed to the transfer.
    ''' </summary>
    Private iDirection As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Function LoadForm(ByVal iDirection As Integer) As Boolean
        Me.iDirection = iDirection
        If iDirection = 0 Then
            ' The From box gets only the codes money leaves and the To box only the other kind, so
            ' a transfer never stays within current or within deposit.
            cboFromCorD.Items.AddRange(New Object() {"C1", "C2"})
            cboToCorD.Items.AddRange(New Object() {"D1", "D2"})
            Me.Text = "Client Transfer - Current to Deposit"
        Else
            cboFromCorD.Items.AddRange(New Object() {"D1", "D2"})
            cboToCorD.Items.AddRange(New Object() {"C1", "C2"})
            Me.Text = "Client Transfer - Deposit to Current"
        End If
        ' Both boxes start at their first code, so LoadForm(0) defaults to C1 to D1, and
        ' LoadForm(1) to D1 to C1.
        cboFromCorD.SelectedIndex = 0
        cboToCorD.SelectedIndex = 0
        Me.Show()
        ' The system transaction date is applied only when it has been set.
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupStaff.Value = gobjSystemSettings("DEFAULTFEEEARNER").StringValue
        Return True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ctlClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter of the transfer")
            Exit Sub
        End If
        If curAmount.Value <= 0 Then
            clsMessage.ShowWarning("Empty transfer is not allowed", "It is not possible to make a transfer with an amount of 0.00")
            Exit Sub
        End If
        ' The overdraw check uses the From account, the only one money leaves.
        If Not CheckOverdrawn(ctlClientMatter.Client, ctlClientMatter.Matter, cboFromCorD.Text, curAmount.Value) Then Exit Sub

        Dim objTransfer As New clsClientTransferCurrToDep
        With objTransfer
            ' The transfer object gets the direction together with the explicit From and To codes.
            .iDirection = iDirection
            .dTransDate = dteTrans.Value.Date
            .sClient = ctlClientMatter.Client
            .sMatter = ctlClientMatter.Matter
            .sStaff = lupStaff.Value
            .sRefNo = txtRefNo.Text
            .sFromCorD = cboFromCorD.Text
            .sToCorD = cboToCorD.Text
            .fAmount = curAmount.Value
            .sForeignCurr = curAmount.ForeignCurr
            .fForeignAmt = curAmount.ForeignAmt
        End With

        Dim bResult As Boolean
        Try
            bResult = objTransfer.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try
        If bResult Then
            clsMessage.ShowInfo("Action successful", "Transfer " & objTransfer.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            ' UpdateGrid comes before Close and OpenAgain after it, as in the other transfer
            ' forms.
            Me.Close()
            RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Transfer was not saved successfully")
        End If
    End Sub

    ''' <summary>
    ''' Same rule as a client payment: the account paid from must not go below zero unless the
    ''' ALLOWOVERDRAWNCLIENT setting lets the user go on.
    ''' </summary>
    Friend Shared Function CheckOverdrawn(ByVal sClient As String, ByVal sMatter As String, ByVal sCorD As String, ByVal fAmount As Double) As Boolean
        ' The method is Shared, so the other transfer forms call it without an instance. When the
        ' database reports no overdraw, it returns True without asking anything.
        If DataAccess.dbCheckClientBankOverdrawn(sClient, sMatter, sCorD, fAmount) Then
            If gobjSystemSettings("ALLOWOVERDRAWNCLIENT").BooleanValue Then
                ' With the setting on, the user's Yes or No becomes the result, so No cancels the
                ' save in the caller.
                Return clsMessage.ShowQuestion("Client account overdrawn", "This transfer will overdraw the client account of " & sClient & "/" & sMatter & ". Do you wish to continue?")
            Else
                ' With the setting off, the transfer is refused outright.
                clsMessage.ShowWarning("Client account overdrawn", "This transfer would overdraw the client account of " & sClient & "/" & sMatter & " and cannot be made")
                Return False
            End If
        End If
        Return True
    End Function

End Class
