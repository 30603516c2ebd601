''' <summary>
''' Describes a transfer between two client and matter pairs, each with its own sCorD value. Save
''' passes the object to DataAccess.dbClientTransferMattToMattAdd and returns its Boolean,
''' validating nothing here.
''' </summary>
Public Class clsClientTransferMattToMatt

    Public lTransNo As Long
    Public dTransDate As DateTime
    Public sFromClient As String
    Public sFromMatter As String
    Public sFromCorD As String
    Public sToClient As String
    Public sToMatter As String
    Public sToCorD As String
    Public sRefNo As String
    Public fAmount As Double
    Public sStaff As String
    Public sForeignCurr As String
    Public fForeignAmt As Double

    Function Save() As Boolean
        Return DataAccess.dbClientTransferMattToMattAdd(Me)
    End Function

End Class
