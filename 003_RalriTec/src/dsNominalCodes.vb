Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Class dsNominalCodes


End Class
