''' <summary>
''' One unreconciled bank transaction as listed by dbGetClientReconciliationItems or
''' dbGetOfficeReconciliationItems. sType is R for money in and P for money out.
''' </summary>
Public Class clsReconciliationItem

    Public lTransNo As Long
    Public dTransDate As Date
    Public sRefNo As String
    Public sDetail As String
    Public sPayee As String
    Public fAmount As Double
    Public sAnalysisCode As String
    Public sType As String

    Sub New()

    End Sub

End Class
