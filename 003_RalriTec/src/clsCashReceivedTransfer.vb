''' <summary>
''' Holds a transfer of cash received from one client and matter to another, with a date, five
''' detail lines and an amount. Save hands it to dbCashReceivedTransfer and returns that routine's
''' result.
''' </summary>
Public Class clsCashReceivedTransfer
    Public lTransNo As Long
    Public sFromClient As String
    Public sFromMatter As String
    Public dteTransfer As Date
    Public sToClient As String
    Public sToMatter As String
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public fAmount As Double

    Sub New()

    End Sub

    Function Save() As Boolean
        Return dbCashReceivedTransfer(Me)
    End Function

    Function Load() As Boolean


    End Function
End Class
