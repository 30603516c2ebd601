''' <summary>
''' Posts one client receipt or payment on a matter, or edits or views one (also a transfer line).
''' The amount goes into one of the four client accounts of the matter: Current 1, Current 2,
''' Deposit 1 or Deposit 2. The constructors show the form.
''' </summary>
Public Class frmClientTransactionAdd

    ''' <summary>
    ''' Raised only after a new transaction is saved, so the caller can open a fresh form for the
    ''' next one.
    ''' </summary>
    Public Event OpenAgain()
    Public Event UpdateGrid()

    Private objClientTran As clsClientTran
    Private bEdit As Boolean
    ''' <summary>
    ''' Kept alongside bEdit; in this class the two are always opposites when loading an existing
    ''' transaction, and both stay False for a new one.
    ''' </summary>
    Private bView As Boolean

#Region "Constructors"
    ''' <summary>
    ''' A new transaction skips LoadControls, so all four amount boxes stay enabled and the type and
    ''' client/matter stay open.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        objClientTran = New clsClientTran
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        ' The staff member defaults to the DEFAULTFEEEARNER setting.
        lupStaff.Value = gobjSystemSettings("DEFAULTFEEEARNER").StringValue
    End Sub

    ''' <summary>
    ''' bView True opens the transaction read-only; False opens it for editing.
    ''' </summary>
    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        Me.bEdit = Not bView
        Me.bView = bView
        ' The form is shown before its controls are filled from the loaded transaction.
        Me.Show()
        ' Loads the transaction by number; LoadControls then copies its fields into the form.
        objClientTran = New clsClientTran(lTransNo)
        LoadControls()
        If bView Then
            Me.Text = "Client Transaction " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Client Transaction " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    Private Sub LoadControls()
        With objClientTran
            dteTrans.Value = .dTransDate
            lupType.Value = .sType
            txtRefNo.Text = .sRefNo
            ' A transaction with no client leaves the client/matter box empty rather than showing
            ' "/".
            If .sClient <> "" Then
                ctlClientMatter.ClientMatter = .sClient & "/" & .sMatter
            End If
            lupStaff.Value = .sStaff
            txtDetail1.Text = .sDetail1
            txtDetail2.Text = .sDetail2
            curAmountC1.Value = .fAmountC1
            curAmountC2.Value = .fAmountC2
            curAmountD1.Value = .fAmountD1
            curAmountD2.Value = .fAmountD2
            lupThirdParty.Value = .sTPRCode
            chkIncludeInReturn.Checked = .bIncludeInReturn
        End With

        ' Only the amount of the account the entry was posted to can be changed.
        curAmountC1.Enabled = (AccountOf(objClientTran.sCorD) = "C1")
        ' With AccountOf, exactly one of the four amount boxes is enabled; for example an sCorD of
        ' "D1" leaves only curAmountD1 editable, and an empty or unknown code leaves only
        ' curAmountC1.
        curAmountC2.Enabled = (AccountOf(objClientTran.sCorD) = "C2")
        curAmountD1.Enabled = (AccountOf(objClientTran.sCorD) = "D1")
        curAmountD2.Enabled = (AccountOf(objClientTran.sCorD) = "D2")
        ' For a transfer line, ValidateForm also accepts an empty client when the saved line had
        ' none.
        If objClientTran.bIsTransfer Then
            ' A transfer line keeps its type and matter; the other side follows the amount.
            lupType.IsLocked = True
            ctlClientMatter.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disables every top-level control except Cancel; controls inside a disabled container cannot
    ''' be used either.
    ''' </summary>
    Private Sub LockControls()
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        ' OK is hidden, so btnOK_Click cannot run in view mode.
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    ''' <summary>
    ''' The account code the load uses for the amount: any other code means C1.
    ''' </summary>
    Private Function AccountOf(ByVal sCorD As String) As String
        ' For example "D2" stays "D2", while "", "C1" or any other text gives "C1".
        Select Case sCorD
            Case "C2", "D1", "D2"
                Return sCorD
            Case Else
                Return "C1"
        End Select
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ValidateForm fills sCorD and fAmount with the one account that holds an amount.
        Dim sCorD As String = ""
        Dim fAmount As Double

        If Not ValidateForm(sCorD, fAmount) Then Exit Sub

        ' All four amounts are copied; ValidateForm has already made sure only one is non-zero.
        With objClientTran
            .dTransDate = dteTrans.Value.Date
            .sType = lupType.Value
            .sRefNo = txtRefNo.Text
            .sClient = ctlClientMatter.Client
            .sMatter = ctlClientMatter.Matter
            .sStaff = lupStaff.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sTPRCode = lupThirdParty.Value
            .bIncludeInReturn = chkIncludeInReturn.Checked
            .fAmountC1 = curAmountC1.Value
            .fAmountC2 = curAmountC2.Value
            .fAmountD1 = curAmountD1.Value
            .fAmountD2 = curAmountD2.Value
            .sC1ForeignCurr = curAmountC1.ForeignCurr
            .sC2ForeignCurr = curAmountC2.ForeignCurr
            .sD1ForeignCurr = curAmountD1.ForeignCurr
            .sD2ForeignCurr = curAmountD2.ForeignCurr
            .fC1ForeignAmt = curAmountC1.ForeignAmt
            .fC2ForeignAmt = curAmountC2.ForeignAmt
            .fD1ForeignAmt = curAmountD1.ForeignAmt
            .fD2ForeignAmt = curAmountD2.ForeignAmt
        End With

        ' This check runs after the copy because it reads the type, client and matter from
        ' objClientTran, not from the controls.
        If Not CheckOverdrawn(sCorD, fAmount) Then Exit Sub

        Dim bResult As Boolean
        Try
            If bEdit Then
                bResult = objClientTran.SaveEdit()
            Else
                ' Marks a single-matter posting; the multiple-matter form sets this flag True
                ' instead.
                objClientTran.bIsSplit = False
                bResult = objClientTran.Save()
            End If
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Transaction " & objClientTran.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
            ' OpenAgain is raised after Close, so the next new-transaction form opens once this
            ' one is gone.
            If Not bEdit Then RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not saved successfully")
        End If
    End Sub

    ''' <summary>
    ''' Checks the entries and returns the account and amount posted.
    ''' </summary>
    Private Function ValidateForm(ByRef sCorD As String, ByRef fAmount As Double) As Boolean
        ' A transfer between two client banks has no client or matter.
        If ctlClientMatter.Client = "" AndAlso Not (objClientTran.bIsTransfer AndAlso objClientTran.sClient_save = "") Then
            ' The only exception is a transfer line whose saved client is empty.
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter of the transaction")
            Return False
        End If
        ' Any type other than R or P, including an empty one, is refused.
        If lupType.Value <> "R" And lupType.Value <> "P" Then
            clsMessage.ShowWarning("Invalid type", "Please select Receipt or Payment")
            Return False
        End If

        ' Counts the non-zero amounts, negatives included; with one match, sCorD and fAmount hold
        ' that account and amount. For example C1 = 0 and D1 = 250 gives iCount 1, sCorD "D1" and
        ' fAmount 250.
        Dim iCount As Integer
        If curAmountC1.Value <> 0 Then iCount += 1 : sCorD = "C1" : fAmount = curAmountC1.Value
        If curAmountC2.Value <> 0 Then iCount += 1 : sCorD = "C2" : fAmount = curAmountC2.Value
        If curAmountD1.Value <> 0 Then iCount += 1 : sCorD = "D1" : fAmount = curAmountD1.Value
        If curAmountD2.Value <> 0 Then iCount += 1 : sCorD = "D2" : fAmount = curAmountD2.Value
        If iCount = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Return False
        End If
        ' With two or more amounts the last one would win in sCorD, so the entry is refused
        ' instead.
        If iCount > 1 Then
            clsMessage.ShowWarning("Invalid amount", "Enter the amount in one account only")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A payment that takes the matter's account below zero is refused, or with the
    ''' ALLOWOVERDRAWNCLIENT setting posted after the user agrees. On an edit only the increase of
    ''' money paid out is checked.
    ''' </summary>
    Private Function CheckOverdrawn(ByVal sCorD As String, ByVal fAmount As Double) As Boolean
        ' fOut is the money leaving the account: a payment of 100 gives 100, and a receipt of 100
        ' gives -100.
        Dim fOut As Double = IIf(objClientTran.sType = "P", fAmount, -fAmount)
        ' On an edit of the same client and matter, the old effect is taken off, so only the
        ' change is checked; after a change of client or matter the full amount is checked.
        If bEdit AndAlso objClientTran.sClient = objClientTran.sClient_save AndAlso objClientTran.sMatter = objClientTran.sMatter_save Then
            Dim fOld As Double
            Select Case sCorD
                Case "C1" : fOld = objClientTran.fAmountC1_save
                Case "C2" : fOld = objClientTran.fAmountC2_save
                Case "D1" : fOld = objClientTran.fAmountD1_save
                Case "D2" : fOld = objClientTran.fAmountD2_save
            End Select
            ' For example, an old payment of 100 edited to 150 gives 150 - 100 = 50 to check, and
            ' an old receipt of 100 edited to a payment of 30 gives 30 - (-100) = 130.
            fOut -= IIf(objClientTran.sType_save = "P", fOld, -fOld)
        End If
        ' A receipt, or an edit that lowers the payment, cannot overdraw the account; neither can
        ' a line with no client.
        If fOut <= 0 OrElse objClientTran.sClient = "" Then Return True

        ' A True result is treated as meaning fOut would take this account of the matter below
        ' zero.
        If DataAccess.dbCheckClientBankOverdrawn(objClientTran.sClient, objClientTran.sMatter, sCorD, fOut) Then
            If gobjSystemSettings("ALLOWOVERDRAWNCLIENT").BooleanValue Then
                ' The user's answer decides: No stops the save.
                Return clsMessage.ShowQuestion("Client account overdrawn", "This payment will overdraw the client account of " & objClientTran.sClient & "/" & objClientTran.sMatter & ". Do you wish to continue?")
            Else
                clsMessage.ShowWarning("Client account overdrawn", "This payment would overdraw the client account of " & objClientTran.sClient & "/" & objClientTran.sMatter & " and cannot be posted")
                Return False
            End If
        End If
        Return True
    End Function
#End Region

End Class
