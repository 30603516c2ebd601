''' <summary>
''' Holds one transfer's direction, number, date, client, matter, staff, bank, reference, sCorD and
''' local and foreign amounts as public fields. Save passes the whole object to
''' DataAccess.dbClientTransferClntToOffAdd and returns its Boolean unchanged.
''' </summary>
Public Class clsClientTransferClntToOff

    Public iDirection As Integer
    Public lTransNo As Long
    Public dTransDate As DateTime
    Public sClient As String
    Public sMatter As String
    Public sStaff As String
    Public sOfficeBank As String
    Public sRefNo As String
    Public sCorD As String
    Public fAmount As Double
    Public sForeignCurr As String
    Public fForeignAmt As Double

    Function Save() As Boolean
        Return DataAccess.dbClientTransferClntToOffAdd(Me)
    End Function

End Class
