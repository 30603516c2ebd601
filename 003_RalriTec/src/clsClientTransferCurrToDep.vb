''' <summary>
''' Carries one transfer with both a from and a to sCorD value plus local and foreign amounts. Save
''' hands the object to DataAccess.dbClientTransferCurrToDepAdd and returns that Boolean, checking
''' no field itself.
''' </summary>
Public Class clsClientTransferCurrToDep
    Public iDirection As Integer
    Public lTransNo As Long
    Public dTransDate As DateTime
    Public sClient As String
    Public sMatter As String
    Public sStaff As String
    Public sRefNo As String
    Public sFromCorD As String
    Public sToCorD As String
    Public fAmount As Double
    Public sForeignCurr As String
    Public fForeignAmt As Double

    Function Save() As Boolean
        Return DataAccess.dbClientTransferCurrToDepAdd(Me)
    End Function


End Class
