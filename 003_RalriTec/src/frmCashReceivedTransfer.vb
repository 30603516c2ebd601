''' <summary>
''' Moves cash received, or part of it, from its client and matter to another matter. New only
''' builds the form; LoadForm loads the receipt and shows it.
''' </summary>
Public Class frmCashReceivedTransfer

    Public Event UpdateGrid()

    Private objCashReceivedTransfer As clsCashReceivedTransfer

    Public Sub New()
        InitializeComponent()
        objCashReceivedTransfer = New clsCashReceivedTransfer
    End Sub

    ''' <summary>
    ''' False (and the form stays hidden) when the receipt cannot be found.
    ''' </summary>
    Public Function LoadForm(ByVal lTransNo As Long) As Boolean
        ' fAmount receives the receipt's amount through the ByRef call below; the client and
        ' matter go straight into the transfer object.
        Dim fAmount As Double
        With objCashReceivedTransfer
            .lTransNo = lTransNo
            ' The same call fills sFromClient and sFromMatter, which btnOK_Click later compares
            ' with the destination.
            DataAccess.dbGetCashReceivedClientMatterAndAmount(lTransNo, .sFromClient, .sFromMatter, fAmount)
            ' An empty client after the lookup is taken to mean there is no such receipt; the form
            ' is never shown in that case.
            If .sFromClient = "" Then
                clsMessage.ShowWarning("Invalid cash received", "Cash received " & lTransNo & " was not found")
                Return False
            End If
            txtTransNo.Text = lTransNo
            txtFromClientMatter.Text = .sFromClient & "/" & .sFromMatter
        End With
        ' The form is shown before the amount, date and detail are filled in.
        Me.Show()
        ' The whole receipt amount is the default; the user may lower it to move only part of it.
        curAmount.Value = fAmount
        ' A Date compared with Nothing is compared with its default value, so the saved
        ' transaction date is used only once one has been set.
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTransfer.Value = gobjSystemSettings.dTransactionDate
        txtDetail1.Text = "Transfer of cash received " & lTransNo
        Return True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An empty client means no destination has been chosen.
        If ctlToClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter to transfer to")
            Exit Sub
        End If
        ' Only the same client and the same matter together are refused; another matter of the
        ' same client is allowed.
        If ctlToClientMatter.Client = objCashReceivedTransfer.sFromClient AndAlso ctlToClientMatter.Matter = objCashReceivedTransfer.sFromMatter Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "The cash received is already on this client and matter")
            Exit Sub
        End If
        ' Only a zero amount is stopped here; any other value goes on to Save.
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Exit Sub
        End If

        With objCashReceivedTransfer
            .sToClient = ctlToClientMatter.Client
            .sToMatter = ctlToClientMatter.Matter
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
            ' An exception from Save is logged and handled as a failed save, so the warning below
            ' is shown and the form stays open.
            bResult = objCashReceivedTransfer.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Cash received " & objCashReceivedTransfer.lTransNo & " was transferred to " & objCashReceivedTransfer.sToClient & "/" & objCashReceivedTransfer.sToMatter)
            ' The event is raised before Close so the listening list can refresh while this form
            ' still exists.
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The transfer was not saved. The amount cannot exceed the unallocated part of the receipt.")
        End If
    End Sub

End Class
