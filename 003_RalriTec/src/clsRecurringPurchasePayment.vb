''' <summary>
''' Template of a payment to supplier sSuppCode from bank sBankCode repeated every iInterval
''' months from dStart, iIterations times. Save writes the new ID back to lID.
''' </summary>
Public Class clsRecurringPurchasePayment

#Region "Variables"
    Public lID As Long
    Public sDescription As String
    Public sRefNo As String
    Public sSuppCode As String
    Public sBankCode As String
    Public dStart As Date
    Public iInterval As Integer
    Public iIterations As Integer
    Public fAmount As Double
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
#End Region

#Region "Methods"
    Function Save() As Boolean
        Return DataAccess.dbRecurringPurchasePaymentAdd(Me)
    End Function
#End Region

End Class
