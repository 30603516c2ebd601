Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' A list item of kind "BANK", built from a bank code and a description.
''' </summary>
Public Class clsClientBankAcc
    Inherits clsListItem

    Sub New(ByVal sCode As String, ByVal sDescription As String)
        MyBase.New("BANK", sCode, sDescription)
    End Sub


End Class
