' SMO stand-in (Microsoft.SqlServer.Management.Common): the connection SMO works through - here the
' program's own SqlConnection, reaching the SQL Server stand-in that hands statements to MariaDB.
Imports System.Data.SqlClient

Namespace Microsoft.SqlServer.Management.Common

    Public Class ServerConnection

        Private ReadOnly _connection As SqlConnection

        Public Sub New(ByVal sqlConnection As SqlConnection)
            _connection = sqlConnection
        End Sub

        Public ReadOnly Property SqlConnectionObject() As SqlConnection
            Get
                Return _connection
            End Get
        End Property

    End Class

End Namespace
