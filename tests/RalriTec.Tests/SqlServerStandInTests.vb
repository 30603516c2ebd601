Imports System.Data.SqlClient
Imports System.IO
Imports RalriTec
Imports Xunit

'The SQL Server stand-in (stubs/SqlServer, TDS in front of MariaDB) reached through Mono's
'System.Data.SqlClient the way the program uses it: procedures by name, the TableAdapters'
'parameterized T-SQL, ExecuteScalar, readers nested on one connection (MARS), the column types the
'callers read with NULLs, MariaDB errors as SqlException, and the BACKUP DATABASE the SMO stand-in sends.
Public Class SqlServerStandInTests

    Private ReadOnly sKey As String = "S" & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()

    <Fact>
    Public Sub StoredProcedureWithParametersReturnsItsRow()
        Using objConn As SqlConnection = DataAccess.OpenDBConn()
            Dim objCmd As New SqlCommand("spUserLoad", objConn)
            objCmd.CommandType = CommandType.StoredProcedure
            objCmd.Parameters.Add(New SqlParameter("@UserID", SqlDbType.NVarChar)).Value = "admin"
            Using objDR As SqlDataReader = objCmd.ExecuteReader()
                Assert.True(objDR.Read())
                Assert.Equal("Administrator", objDR("Name"))
                Assert.False(objDR.Read())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteScalarReturnsTheCountOfTheProgramsQuery()
        Using objConn As SqlConnection = DataAccess.OpenDBConn()
            Exec(objConn, "INSERT INTO USERS (UserId, Browser, Name) VALUES (@p0, 1, 'Browser user')", sKey)
            Try
                Dim lAll As Long = DataAccess.dbGetUserCount(objConn, False)
                Dim lBrowsers As Long = DataAccess.dbGetUserCount(objConn, True)
                Assert.Equal(CLng(Scalar(objConn, "SELECT COUNT(*) FROM USERS")), lAll)
                Assert.Equal(CLng(Scalar(objConn, "SELECT COUNT(*) FROM USERS WHERE Browser = 1")), lBrowsers)
                Assert.True(lBrowsers >= 1 AndAlso lBrowsers < lAll)
            Finally
                Exec(objConn, "DELETE FROM USERS WHERE UserId = @p0", sKey)
            End Try
        End Using
    End Sub

    ' The CLIENTADDRESS TableAdapter's InsertCommand: INSERT; SELECT ... WHERE ID = SCOPE_IDENTITY()
    ' refreshes the new row's identity; the UPDATE and DELETE report one row affected.
    <Fact>
    Public Sub ParameterizedInsertReturnsTheNewIdentity()
        Using objConn As SqlConnection = DataAccess.OpenDBConn()
            Dim objInsert As New SqlCommand("INSERT INTO [dbo].[CLIENTADDRESS] ([AccountNo], [Surname], [Forename]) VALUES (@AccountNo, @Surname, @Forename);" &
                                            vbCrLf & "SELECT ID, AccountNo, Surname, Forename FROM CLIENTADDRESS WHERE (ID = SCOPE_IDENTITY())", objConn)
            For Each sColumn As String In {"AccountNo", "Surname", "Forename"}
                objInsert.Parameters.Add(New SqlParameter("@" & sColumn, SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, sColumn, DataRowVersion.Current, False, Nothing, "", "", ""))
            Next
            Dim objTable As New DataTable()
            objTable.Columns.Add("ID", GetType(Integer)).AutoIncrementSeed = -1
            objTable.Columns("ID").AutoIncrement = True
            objTable.Columns("ID").AutoIncrementStep = -1
            objTable.Columns.Add("AccountNo")
            objTable.Columns.Add("Surname")
            objTable.Columns.Add("Forename")
            Dim objRow As DataRow = objTable.Rows.Add(Nothing, sKey, "O'Brien", "Seán")
            Try
                Dim objAdapter As New SqlDataAdapter()
                objAdapter.InsertCommand = objInsert
                Assert.Equal(1, objAdapter.Update(objTable))
                Dim lID As Integer = CInt(objRow("ID"))
                Assert.True(lID > 0)
                Assert.Equal("O'Brien", Scalar(objConn, "SELECT Surname FROM dbo.CLIENTADDRESS WHERE ID = @p0", lID))
                Assert.Equal(1, Exec(objConn, "UPDATE [dbo].[CLIENTADDRESS] SET [Forename] = @p1 WHERE ([ID] = @p0)", lID, "John"))
                Assert.Equal("John", Scalar(objConn, "SELECT [Forename] FROM CLIENTADDRESS WHERE ID = @p0", lID))
            Finally
                Assert.Equal(1, Exec(objConn, "DELETE FROM [dbo].[CLIENTADDRESS] WHERE [AccountNo] = @p0", sKey))
            End Try
        End Using
    End Sub

    ' As dbGetReports does: a procedure run for each row while the outer reader is still open.
    <Fact>
    Public Sub ReadersNestOnOneConnection()
        Using objConn As SqlConnection = DataAccess.OpenDBConn()
            Dim objOuter As New SqlCommand("spGetUsers", objConn)
            objOuter.CommandType = CommandType.StoredProcedure
            Dim iRows As Integer = 0
            Using objDR As SqlDataReader = objOuter.ExecuteReader()
                While objDR.Read()
                    Dim objInner As New SqlCommand("spUserLoad", objConn)
                    objInner.CommandType = CommandType.StoredProcedure
                    objInner.Parameters.Add(New SqlParameter("@UserID", SqlDbType.NVarChar)).Value = objDR("UserID")
                    Using objInnerDR As SqlDataReader = objInner.ExecuteReader()
                        Assert.True(objInnerDR.Read())
                        Assert.Equal(objDR("Name"), objInnerDR("Name"))
                    End Using
                    iRows += 1
                End While
            End Using
            Assert.Equal(CInt(Scalar(objConn, "SELECT COUNT(*) FROM USERS")), iRows)
        End Using
    End Sub

    <Fact>
    Public Sub ColumnTypesAndNullsReachTheCaller()
        Using objConn As SqlConnection = DataAccess.OpenDBConn()
            Dim sComments As String = New String("x"c, 5000) & " ü"
            Exec(objConn, "INSERT INTO CLIENTS (AccountNo, Surname, CreateDate, Comments, Archived) VALUES (@p0, 'Types', @p1, @p2, @p3)",
                 sKey, New DateTime(2024, 2, 29, 13, 45, 10), sComments, True)
            Exec(objConn, "INSERT INTO CLIENTS (AccountNo) VALUES (@p0)", sKey & "N")
            Exec(objConn, "INSERT INTO CLIENTBANK (AccNo, Amount, ForeignAmt, Ticked, Name) VALUES (@p0, @p1, @p2, @p3, 'Bank row')", sKey, 1234.5678D, 0.125, True)
            Exec(objConn, "INSERT INTO CLIENTBANK (AccNo, Ticked) VALUES (@p0, NULL)", sKey & "N")
            Exec(objConn, "INSERT INTO VATRATES (Code, Rate) VALUES ('~', 12.5)")
            Try
                Dim sSQL As String = "SELECT c.Surname, c.CreateDate, c.Comments, c.Archived, b.Number, b.Amount, b.ForeignAmt, b.Ticked, " &
                    "(SELECT COUNT(*) FROM CLIENTS) AS Clients, (SELECT Rate FROM VATRATES WHERE Code = '~') AS Rate, b.TransID " &
                    "FROM dbo.CLIENTS c LEFT OUTER JOIN dbo.CLIENTBANK b ON b.AccNo = c.AccountNo WHERE c.AccountNo = @p0"
                Using objCmd As New SqlCommand(sSQL, objConn)
                    objCmd.Parameters.AddWithValue("@p0", sKey)
                    Using objDR As SqlDataReader = objCmd.ExecuteReader()
                        Assert.True(objDR.Read())
                        Assert.Equal("Types", objDR.GetString(0))
                        Assert.Equal(New DateTime(2024, 2, 29, 13, 45, 10), objDR.GetDateTime(1))
                        Assert.Equal(sComments, objDR.GetString(2))
                        Assert.True(objDR.GetBoolean(3))
                        Assert.True(objDR.GetInt32(4) > 0)
                        Assert.Equal(1234.5678D, objDR.GetDecimal(5))
                        Assert.Equal(0.125, objDR.GetDouble(6))
                        Assert.True(objDR.GetBoolean(7))
                        Assert.True(objDR.GetInt64(8) >= 2)
                        Assert.Equal(12.5F, objDR.GetFloat(9))
                    End Using
                    objCmd.Parameters("@p0").Value = sKey & "N"
                    Using objDR As SqlDataReader = objCmd.ExecuteReader()
                        Assert.True(objDR.Read())
                        For Each i As Integer In {0, 1, 2, 5, 6, 7, 10}
                            Assert.True(objDR.IsDBNull(i), objDR.GetName(i))
                        Next
                    End Using
                End Using
            Finally
                Exec(objConn, "DELETE FROM CLIENTBANK WHERE AccNo IN (@p0, @p1)", sKey, sKey & "N")
                Exec(objConn, "DELETE FROM CLIENTS WHERE AccountNo IN (@p0, @p1)", sKey, sKey & "N")
                Exec(objConn, "DELETE FROM VATRATES WHERE Code = '~'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DatabaseErrorsReachTheCodeAsSqlException()
        Using objConn As SqlConnection = DataAccess.OpenDBConn()
            Dim objCmd As New SqlCommand("spNoSuchProcedure", objConn)
            objCmd.CommandType = CommandType.StoredProcedure
            Assert.Equal(2812, Assert.Throws(Of SqlException)(Sub() objCmd.ExecuteScalar()).Number)
            Exec(objConn, "INSERT INTO CLIENTS (AccountNo) VALUES (@p0)", sKey)
            Try
                Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() Exec(objConn, "INSERT INTO CLIENTS (AccountNo) VALUES (@p0)", sKey))
                Assert.Contains(sKey, ex.Message)
                ' The connection goes on working after an error.
                Assert.Equal(1, CInt(Scalar(objConn, "SELECT COUNT(*) FROM CLIENTS WHERE AccountNo = @p0", sKey)))
            Finally
                Exec(objConn, "DELETE FROM CLIENTS WHERE AccountNo = @p0", sKey)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BackupDatabaseWritesADumpToTheFile()
        Dim sFile As String = Path.Combine(Path.GetTempPath(), sKey & ".bak")
        Try
            Using objConn As SqlConnection = DataAccess.OpenDBConn()
                Dim objCmd As New SqlCommand("BACKUP DATABASE [" & objConn.Database & "] TO DISK = N'" & sFile & "' WITH NOFORMAT, NOINIT, STATS = 10", objConn)
                objCmd.ExecuteNonQuery()
            End Using
            Dim sDump As String = File.ReadAllText(sFile)
            Assert.Contains("CREATE TABLE `clients`", sDump)
            Assert.Contains("spUserLoad", sDump)
        Finally
            If File.Exists(sFile) Then File.Delete(sFile)
        End Try
    End Sub

#Region "Helpers"
    Private Shared Function Command(ByVal objConn As SqlConnection, ByVal sSQL As String, ByVal aValues() As Object) As SqlCommand
        Dim objCmd As New SqlCommand(sSQL, objConn)
        For i As Integer = 0 To aValues.Length - 1
            objCmd.Parameters.AddWithValue("@p" & i, aValues(i))
        Next
        Return objCmd
    End Function

    Private Shared Function Exec(ByVal objConn As SqlConnection, ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Integer
        Using objCmd As SqlCommand = Command(objConn, sSQL, aValues)
            Return objCmd.ExecuteNonQuery()
        End Using
    End Function

    Private Shared Function Scalar(ByVal objConn As SqlConnection, ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Object
        Using objCmd As SqlCommand = Command(objConn, sSQL, aValues)
            Return objCmd.ExecuteScalar()
        End Using
    End Function
#End Region

End Class
