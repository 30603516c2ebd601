''' <summary>
''' One bank reconciliation: the opening and closing statement balances with their dates, and the
''' ticked transactions as ";"-joined lists of numbers and tick dates. Save passes it to DataAccess.
''' </summary>
Public Class clsReconciliation

    Public sRecType As String
    Public dOpening As Date
    Public dClosing As Date
    Public fOpeningBal As Double
    Public fClosingBal As Double
    Public sTransNoSplit As String
    Public sDateSplit As String

    Sub New()

    End Sub

    Function Save() As Boolean
        Return dbReconciliationAdd(Me)
    End Function

    ''' <summary>
    ''' What is left of the statement's closing balance after the opening balance and the ticked
    ''' items (money in positive, money out negative). A reconciliation balances at 0.00.
    ''' </summary>
    Function Difference(ByVal fTickedTotal As Double) As Double
        Return Math.Round(fClosingBal - (fOpeningBal + fTickedTotal), 2)
    End Function

End Class
