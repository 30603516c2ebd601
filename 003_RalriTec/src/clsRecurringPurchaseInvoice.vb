Namespace Global.PribetiaAddin

    ''' <summary>
    ''' Template of a purchase invoice from supplier sSuppCode repeated every iInterval months
    ''' from dStart, iIterations times. Save writes the new ID back to lID.
    ''' </summary>
    Public Class clsRecurringPurchaseInvoice

#Region "Variables"
        Public lID As Long
        Public sRefNo As String
        Public sDescription As String
        Public sSuppCode As String
        Public dStart As Date
        Public iInterval As Integer
        Public iIterations As Integer
        Public sAnalysisCode As String
        Public fAmount As Double
        Public sVatCode As String
        Public sDetail1 As String
        Public sDetail2 As String
        Public sDetail3 As String
        Public sDetail4 As String
        Public sDetail5 As String
#End Region

#Region "Methods"
        Function Save() As Boolean
            Return RalriTec.DataAccess.dbRecurringPurchaseInvoiceAdd(Me)
        End Function
#End Region

    End Class

End Namespace
