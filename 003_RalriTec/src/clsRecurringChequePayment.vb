''' <summary>
''' Template of a cheque payment repeated every iInterval months from dStart, iIterations times.
''' Save passes it to DataAccess, which writes the new ID back to lID.
''' </summary>
Public Class clsRecurringChequePayment

    Public lID As Long
    Public sDescription As String
    Public sRefNo As String
    Public sPayee As String
    Public sDetail As String
    Public fAmount As Double
    Public s3rdParty As String
    Public bIncludeInReturn As Boolean
    Public sLogCode As String
    Public sNomCode As String
    Public dStart As Date
    Public iInterval As Integer
    Public iIterations As Integer

    Sub New()

    End Sub

    Function Save() As Boolean
        Return dbRecurringBankPaymentAdd(Me)
    End Function

End Class
