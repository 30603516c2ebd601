''' <summary>
''' Moves money between a matter's client account and an office bank. LoadForm(0) is client to
''' office, LoadForm(1) office to client; it shows the form.
''' </summary>
Public Class frmClientTransferClntToOffAdd

    ''' <summary>
    ''' Carries the direction of the saved transfer, so that the listener can reopen the same kind
    ''' of form.
    ''' </summary>
    Public Event OpenAgain(ByVal iDirection As Integer)
    Public Event UpdateGrid()

    ''' <summary>
    ''' Set by LoadForm and read by btnOK. 0 means client to office, and the title treats any other
    ''' value as office to client.
    ''' </summary>
    Private iDirection As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Function LoadForm(ByVal iDirection As Integer) As Boolean
        Me.iDirection = iDirection
        Me.Text = IIf(iDirection = 0, "Client Transfer - Client to Office", "Client Transfer - Office to Client")
        ' The first client account code is preselected, so the overdraw check and the save always
        ' have a code.
        cboCorD.SelectedIndex = 0
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupStaff.Value = gobjSystemSettings("DEFAULTFEEEARNER").StringValue
        ' When DEFAULTOFFICEBANK is empty, the office bank falls back to gsBank.
        If gobjSystemSettings("DEFAULTOFFICEBANK").StringValue <> "" Then
            lupOfficeBank.Value = gobjSystemSettings("DEFAULTOFFICEBANK").StringValue
        Else
            lupOfficeBank.Value = gsBank
        End If
        ' Always returns True.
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
        If lupOfficeBank.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the office bank")
            Exit Sub
        End If
        If curAmount.Value <= 0 Then
            clsMessage.ShowWarning("Empty transfer is not allowed", "It is not possible to make a transfer with an amount of 0.00")
            Exit Sub
        End If
        ' Only money leaving the client account can overdraw it.
        If iDirection = 0 Then
            ' The check runs against the account chosen in cboCorD. It returns False when
            ' overdrawing is not allowed or the user declines, and then nothing is saved.
            If Not frmClientTransferCurrToDepAdd.CheckOverdrawn(ctlClientMatter.Client, ctlClientMatter.Matter, cboCorD.Text, curAmount.Value) Then Exit Sub
        End If

        Dim objTransfer As New clsClientTransferClntToOff
        With objTransfer
            ' The direction is passed to the transfer object, so one class saves both kinds.
            .iDirection = iDirection
            .dTransDate = dteTrans.Value.Date
            .sClient = ctlClientMatter.Client
            .sMatter = ctlClientMatter.Matter
            .sCorD = cboCorD.Text
            .sOfficeBank = lupOfficeBank.Value
            .sStaff = lupStaff.Value
            .sRefNo = txtRefNo.Text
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
            Me.Close()
            ' Reopens with the same direction that was just saved.
            RaiseEvent OpenAgain(iDirection)
        Else
            clsMessage.ShowWarning("Action failed", "Transfer was not saved successfully")
        End If
    End Sub

End Class
