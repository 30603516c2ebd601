''' <summary>
''' Moves client money from one client bank account to another. No matter is involved. The
''' constructor shows the form.
''' </summary>
Public Class frmClientTransferBankToBankAdd

    ''' <summary>
    ''' Raised after a successful save, once the form has closed, so that the listener can open a
    ''' fresh form for the next transfer.
    ''' </summary>
    Public Event OpenAgain()
    ''' <summary>
    ''' Raised after a successful save and before the form closes, so that the listener can refresh
    ''' its list.
    ''' </summary>
    Public Event UpdateGrid()

    Public Sub New()
        InitializeComponent()
        ' The form is shown before its defaults are set. The system transaction date replaces the
        ' picker's value only when a date has been set.
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupStaff.Value = gobjSystemSettings("DEFAULTFEEEARNER").StringValue
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each check shows a warning and returns with the form still open. Nothing is saved until
        ' every check passes.
        If lupFromBank.Value = "" Or lupToBank.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the client bank paid from and the one paid to")
            Exit Sub
        End If
        If lupFromBank.Value = lupToBank.Value Then
            clsMessage.ShowWarning("Invalid transfer", "The transfer must be made between two different banks")
            Exit Sub
        End If
        ' Negative amounts are rejected as well as zero.
        If curAmount.Value <= 0 Then
            clsMessage.ShowWarning("Empty transfer is not allowed", "It is not possible to make a transfer with an amount of 0.00")
            Exit Sub
        End If

        Dim objTransfer As New clsClientTransferBankToBank
        With objTransfer
            ' Only the date part is kept, so any time of day in the picker is dropped.
            .dTransDate = dteTrans.Value.Date
            .sFromBank = lupFromBank.Value
            .sToBank = lupToBank.Value
            .sRefNo = txtRefNo.Text
            .sDetail = txtDetail.Text
            .fAmount = curAmount.Value
            .sStaff = lupStaff.Value
            .sForeignCurr = curAmount.ForeignCurr
            .fForeignAmt = curAmount.ForeignAmt
        End With

        Dim bResult As Boolean
        Try
            bResult = objTransfer.Save()
        Catch ex As Exception
            ' An exception from Save is logged and treated as a failed save, so the user sees the
            ' same warning as for a False result.
            LogError(ex)
            bResult = False
        End Try
        If bResult Then
            ' The transfer number is read from the object after Save has returned True.
            clsMessage.ShowInfo("Action successful", "Transfer " & objTransfer.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            ' The order is UpdateGrid, then Close, then OpenAgain, so the list is refreshed before
            ' a new form can open.
            Me.Close()
            RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Transfer was not saved successfully")
        End If
    End Sub

End Class
