''' <summary>
''' Moves client money from one matter to another, of the same client or another one. The
''' constructor shows the form.
''' </summary>
Public Class frmClientTransferMattToMattAdd

    Public Event OpenAgain()
    Public Event UpdateGrid()

    Public Sub New()
        InitializeComponent()
        ' Both account boxes start at their first code, so by default both sides use the same
        ' code.
        cboFromCorD.SelectedIndex = 0
        cboToCorD.SelectedIndex = 0
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupStaff.Value = gobjSystemSettings("DEFAULTFEEEARNER").StringValue
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Or evaluates both sides; a missing client on either side stops the transfer.
        If ctlFromClientMatter.Client = "" Or ctlToClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select both the client/matter paid from and the one paid to")
            Exit Sub
        End If
        ' A transfer is refused only when client, matter and account code all match. Moving C1 to
        ' C2 within one matter is therefore allowed.
        If ctlFromClientMatter.Client = ctlToClientMatter.Client And ctlFromClientMatter.Matter = ctlToClientMatter.Matter And cboFromCorD.Text = cboToCorD.Text Then
            clsMessage.ShowWarning("Invalid transfer", "The transfer must be made between two different accounts")
            Exit Sub
        End If
        If curAmount.Value <= 0 Then
            clsMessage.ShowWarning("Empty transfer is not allowed", "It is not possible to make a transfer with an amount of 0.00")
            Exit Sub
        End If
        ' Only the paying side is checked for overdraw, using its own client, matter and code.
        If Not frmClientTransferCurrToDepAdd.CheckOverdrawn(ctlFromClientMatter.Client, ctlFromClientMatter.Matter, cboFromCorD.Text, curAmount.Value) Then Exit Sub

        Dim objTransfer As New clsClientTransferMattToMatt
        With objTransfer
            .dTransDate = dteTrans.Value.Date
            ' The From and To client, matter and account code are all stored, so a transfer can
            ' move money between two different clients.
            .sFromClient = ctlFromClientMatter.Client
            .sFromMatter = ctlFromClientMatter.Matter
            .sFromCorD = cboFromCorD.Text
            .sToClient = ctlToClientMatter.Client
            .sToMatter = ctlToClientMatter.Matter
            .sToCorD = cboToCorD.Text
            .sRefNo = txtRefNo.Text
            .fAmount = curAmount.Value
            .sStaff = lupStaff.Value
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
            ' UpdateGrid is raised before Close and OpenAgain after it, so the list refreshes
            ' before a new form opens.
            RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Transfer was not saved successfully")
        End If
    End Sub

End Class
