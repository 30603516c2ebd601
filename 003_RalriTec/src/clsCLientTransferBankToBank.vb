Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' Holds one transfer from the sFromBank account to the sToBank account, with a foreign currency
''' code and amount. Save passes it to dbClientTransferBankToBankAdd and returns that routine's
''' result.
''' </summary>
Public Class clsClientTransferBankToBank
    Public lTransNo As Long
    Public dTransDate As Date
    Public sRefNo As String
    Public fAmount As Double
    Public sStaff As String
    Public sDetail As String
    Public sFromBank As String
    Public sToBank As String
    Public sForeignCurr As String
    Public fForeignAmt As Double

    Sub New()

    End Sub

    Function Save() As Boolean
        Return dbClientTransferBankToBankAdd(Me)
    End Function


End Class
