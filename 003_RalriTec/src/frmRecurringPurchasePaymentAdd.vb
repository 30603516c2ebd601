''' <summary>
''' Adds a recurring supplier payment: the payment, the first date, the months between payments
''' and how many are posted. The constructor shows the form.
''' </summary>
Public Class frmRecurringPurchasePaymentAdd

    Public Event UpdateGrid()

    ''' <summary>
    ''' Created once in the constructor and filled from the controls when OK is pressed.
    ''' </summary>
    Private objRecurringPurchasePayment As clsRecurringPurchasePayment

    Public Sub New()
        InitializeComponent()
        objRecurringPurchasePayment = New clsRecurringPurchasePayment
        Me.Show()
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteStart.Value = gobjSystemSettings.dTransactionDate
        ' The default bank comes from the shared frmPurchasePaymentAdd.DefaultBank, so this form
        ' and that one start from the same bank.
        lupBank.Value = frmPurchasePaymentAdd.DefaultBank()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The description, supplier and bank must be filled in and the amount must not be zero,
        ' and the first failure stops the save with its own warning.
        If txtDescription.Text.Trim = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the description of the recurring payment")
            Exit Sub
        End If
        If lupSupplier.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the supplier")
            Exit Sub
        End If
        If lupBank.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the bank")
            Exit Sub
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Exit Sub
        End If

        ' The description is trimmed, while the reference and the five detail lines are stored as
        ' typed.
        With objRecurringPurchasePayment
            .sDescription = txtDescription.Text.Trim
            .sRefNo = txtRefNo.Text
            .sSuppCode = lupSupplier.Value
            .sBankCode = lupBank.Value
            ' Date removes the time, so the start is midnight of the chosen day.
            .dStart = dteStart.Value.Date
            .iInterval = CInt(nudInterval.Value)
            .iIterations = CInt(nudIterations.Value)
            .fAmount = curAmount.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sDetail3 = txtDetail3.Text
            .sDetail4 = txtDetail4.Text
            .sDetail5 = txtDetail5.Text
        End With

        ' The grid is told to refresh only after a successful save, and on failure the entered
        ' values stay on screen.
        If objRecurringPurchasePayment.Save() Then
            clsMessage.ShowInfo("Action successful", "The recurring purchase payment was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The recurring purchase payment was not saved successfully")
        End If
    End Sub

End Class
