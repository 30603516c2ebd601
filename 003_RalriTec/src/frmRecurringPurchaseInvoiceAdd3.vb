Imports PribetiaAddin

Namespace RalriTecClasses

    ''' <summary>
    ''' Adds a recurring purchase invoice: the invoice, the first date, the months between
    ''' invoices and how many are posted. The constructor shows the form.
    ''' </summary>
    Public Class frmRecurringPurchaseInvoiceAdd3

        Public Event UpdateGrid()

        ''' <summary>
        ''' Created once in the constructor and filled from the controls on each OK press.
        ''' </summary>
        Private objRecurringPurchaseInvoice As clsRecurringPurchaseInvoice

        Public Sub New()
            InitializeComponent()
            objRecurringPurchaseInvoice = New clsRecurringPurchaseInvoice
            Me.Show()
            If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteStart.Value = gobjSystemSettings.dTransactionDate
        End Sub

        ''' <summary>
        ''' A supplier's VAT and analysis codes are offered when none is chosen yet.
        ''' </summary>
        Private Sub lupSupplier_BoxLostFocus() Handles lupSupplier.BoxLostFocus
            ' With no supplier chosen, nothing is looked up.
            If lupSupplier.Value = "" Then Exit Sub
            ' The supplier is loaded again from its code each time focus leaves the lookup.
            Dim objSupplier As New clsSupplier(lupSupplier.Value)
            ' And evaluates both sides, and neither has side effects. A code is copied only into
            ' an empty field, so a VAT or analysis code the user already chose is kept.
            If lupVatCode.Value = "" And objSupplier.sVatCode <> "" Then lupVatCode.Value = objSupplier.sVatCode
            If lupAnalysis.Value = "" And objSupplier.sAnalysisCode <> "" Then lupAnalysis.Value = objSupplier.sAnalysisCode
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.Close()
        End Sub

        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            ' The checks run in screen order, and the first failure shows its warning and stops.
            ' The VAT code and details are not checked, so they may be saved empty.
            If txtDescription.Text.Trim = "" Then
                clsMessage.ShowWarning("Required field", "Please enter the description of the recurring invoice")
                Exit Sub
            End If
            If lupSupplier.Value = "" Then
                clsMessage.ShowWarning("Required field", "Please select the supplier")
                Exit Sub
            End If
            If lupAnalysis.Value = "" Then
                clsMessage.ShowWarning("Required field", "Please select the analysis code")
                Exit Sub
            End If
            ' Only an exact zero is refused, so a negative amount passes.
            If curAmount.Value = 0 Then
                clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
                Exit Sub
            End If

            With objRecurringPurchaseInvoice
                ' The description is stored trimmed, while the reference and detail lines are
                ' stored exactly as typed.
                .sDescription = txtDescription.Text.Trim
                .sRefNo = txtRefNo.Text
                .sSuppCode = lupSupplier.Value
                ' Date strips the time, so the first invoice falls at midnight of the chosen day.
                .dStart = dteStart.Value.Date
                .iInterval = CInt(nudInterval.Value)
                .iIterations = CInt(nudIterations.Value)
                .sAnalysisCode = lupAnalysis.Value
                .fAmount = curAmount.Value
                .sVatCode = lupVatCode.Value
                .sDetail1 = txtDetail1.Text
                .sDetail2 = txtDetail2.Text
                .sDetail3 = txtDetail3.Text
                .sDetail4 = txtDetail4.Text
                .sDetail5 = txtDetail5.Text
            End With

            ' UpdateGrid is raised only on success, and a failed save leaves the form open for
            ' another try.
            If objRecurringPurchaseInvoice.Save() Then
                clsMessage.ShowInfo("Action successful", "The recurring purchase invoice was saved")
                RaiseEvent UpdateGrid()
                Me.Close()
            Else
                clsMessage.ShowWarning("Action failed", "The recurring purchase invoice was not saved successfully")
            End If
        End Sub

    End Class

End Namespace
