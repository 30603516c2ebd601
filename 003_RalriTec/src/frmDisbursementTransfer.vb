''' <summary>
''' Moves a disbursement, or part of it, from its client and matter to another matter. The
''' constructor shows the form.
''' </summary>
Public Class frmDisbursementTransfer

    Public Event UpdateGrid()

    Private objDisbTransfer As clsDisbTransfer

    Public Sub New(ByVal lTransNo As Long)
        InitializeComponent()
        objDisbTransfer = New clsDisbTransfer
        objDisbTransfer.lTransNo = lTransNo
        ' The sFromClient and sFromMatter fields are passed to this lookup; they are then shown on
        ' the form and compared with the destination in btnOK_Click.
        DataAccess.dbGetDisbClientMatter(lTransNo, objDisbTransfer.sFromClient, objDisbTransfer.sFromMatter)
        ' The disbursement is loaded only to prefill its full amount; entering a smaller amount
        ' moves just part of it.
        Dim objDisbursement As New clsDisbursement(lTransNo)
        Me.Show()
        txtTransNo.Text = lTransNo
        txtFromClientMatter.Text = objDisbTransfer.sFromClient & "/" & objDisbTransfer.sFromMatter
        curAmount.Value = objDisbursement.fAmount
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTransfer.Value = gobjSystemSettings.dTransactionDate
        txtDetail1.Text = "Transfer of disbursement " & lTransNo
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ctlToClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter to transfer to")
            Exit Sub
        End If
        ' A destination is rejected only when both the client and the matter match, so a move to
        ' another matter of the same client is allowed.
        If ctlToClientMatter.Client = objDisbTransfer.sFromClient AndAlso ctlToClientMatter.Matter = objDisbTransfer.sFromMatter Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "The disbursement is already on this client and matter")
            Exit Sub
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Exit Sub
        End If

        With objDisbTransfer
            .sToClient = ctlToClientMatter.Client
            .sToMatter = ctlToClientMatter.Matter
            ' Only the date part is kept, so any time from the picker is dropped.
            .dteTransfer = dteTransfer.Value.Date
            .fAmount = curAmount.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sDetail3 = txtDetail3.Text
            .sDetail4 = txtDetail4.Text
            .sDetail5 = txtDetail5.Text
        End With

        Dim bResult As Boolean
        Try
            ' Save errors are logged and reported as a failed transfer, and the form stays open.
            bResult = objDisbTransfer.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Disbursement " & objDisbTransfer.lTransNo & " was transferred to " & objDisbTransfer.sToClient & "/" & objDisbTransfer.sToMatter)
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The transfer was not saved. The amount cannot exceed the disbursement.")
        End If
    End Sub

End Class
