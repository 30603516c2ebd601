Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' A list item of kind "CBCATEGORY", built from a code and a description.
''' </summary>
Public Class clsCBCategory
    Inherits clsListItem

    Sub New(ByVal sCode As String, ByVal sDescription As String)
        MyBase.New("CBCATEGORY", sCode, sDescription)
    End Sub

End Class
