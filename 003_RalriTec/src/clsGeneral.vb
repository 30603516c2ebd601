''' <summary>
''' clsGeneral has no members. clsGlobalFunctions offers a key handler that reacts to F10 and a
''' helper that converts text to title case.
''' </summary>
Public Class clsGeneral

End Class

Public Class clsGlobalFunctions


    Public Sub KeyDownEv(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F10 Then
            ' F10 creates a frmLedgerCard instance, and F12 has no action.
            Dim frmLedCar As New frmLedgerCard
        End If
        If e.KeyCode = Keys.F12 Then
        End If
    End Sub

    Function ToProperCase(ByVal SOURCE As String) As String
        ' Lowering first matters because ToTitleCase leaves all-capital words as they are; "JOHN
        ' SMITH" becomes "John Smith".
        SOURCE = SOURCE.ToLower
        SOURCE = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(SOURCE)
        Return SOURCE
    End Function

End Class
