Imports System.Data.SqlClient

'The tests' own SQL, sent through the program's connection (DataAccess.OpenDBConn): values go in as @p0, @p1, ...
Public Module Database

    Private Function Command(ByVal sSQL As String, ByVal aValues() As Object) As SqlCommand
        Dim objCmd As New SqlCommand(sSQL, DataAccess.OpenDBConn())
        For i As Integer = 0 To aValues.Length - 1
            objCmd.Parameters.AddWithValue("@p" & i, aValues(i))
        Next
        Return objCmd
    End Function

    Public Sub Exec(ByVal sSQL As String, ByVal ParamArray aValues() As Object)
        Using objCmd As SqlCommand = Command(sSQL, aValues)
            objCmd.ExecuteNonQuery()
            ' Disposing the command does not close its connection, so the connection is closed
            ' before the Using block ends.
            objCmd.Connection.Close()
        End Using
    End Sub

    Public Function Scalar(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Object
        Using objCmd As SqlCommand = Command(sSQL, aValues)
            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' comes back.
            Dim o As Object = objCmd.ExecuteScalar()
            objCmd.Connection.Close()
            Return o
        End Using
    End Function

End Module
