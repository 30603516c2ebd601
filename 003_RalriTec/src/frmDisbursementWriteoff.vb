''' <summary>
''' Writes a disbursement off to a nominal account (the DEFAULTWRITEOFF setting unless another is
''' picked). The constructor shows the form.
''' </summary>
Public Class frmDisbursementWriteoff

    Public Event UpdateGrid()

    Private objDisbWriteoff As clsDisbWriteoff

    Public Sub New(ByVal lTransNo As Long)
        InitializeComponent()
        objDisbWriteoff = New clsDisbWriteoff
        objDisbWriteoff.lTransNo = lTransNo
        Me.Show()
        txtTransNo.Text = lTransNo
        ' The write-off account starts at the DEFAULTWRITEOFF setting; if it is cleared,
        ' btnOK_Click refuses to continue.
        lupWriteoffAcc.Value = gobjSystemSettings("DEFAULTWRITEOFF").StringValue
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteWriteoff.Value = gobjSystemSettings.dTransactionDate
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lupWriteoffAcc.Value = "" Then
            clsMessage.ShowWarning("Invalid write off account", "Please select the nominal account to write the disbursement off to")
            Exit Sub
        End If
        objDisbWriteoff.sWriteoffAcc = lupWriteoffAcc.Value
        ' Only the date part is kept, so any time from the picker is dropped.
        objDisbWriteoff.dWriteoff = dteWriteoff.Value.Date

        ' The account and date are stored before the confirmation; declining just leaves the form
        ' open, and the next OK overwrites them.
        If Not clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to write off disbursement " & objDisbWriteoff.lTransNo & "?") Then Exit Sub

        Dim bResult As Boolean
        Try
            ' Exceptions are logged and treated as a failed write-off, so the form stays open.
            bResult = objDisbWriteoff.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Disbursement " & objDisbWriteoff.lTransNo & " was written off")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Disbursement was not written off")
        End If
    End Sub

End Class
