' Reads and writes application settings and a report tree through SQL Server stored procedures.
' Saving walks the settings collection and sends only entries flagged as updated to
' spSaveSystemSetting, one call per entry, stopping at the first failure. Report loading opens one
' connection, reads spGetReports, and for each named row recursively queries that row's children
' on the same connection, building TreeNodes depth first. Each public entry point opens and closes
' its own connection, while the connection-taking overloads leave it open for the caller.
Imports RalriTec.General
Imports System.Data.SqlClient

Partial Public Class DataAccess

#Region " - All systemsetting "

    ''' <summary>
    ''' Returns False as soon as one setting fails to save, and settings saved before that stay
    ''' saved. An empty collection, or one with no updated entries, returns True.
    ''' </summary>
    Public Shared Function dbSaveAllSystemSettings(ByRef objDBConn As SqlClient.SqlConnection, objAllSystemSettings As RalriTec.clsAllSystemSettings) As Boolean
        Dim bSuccess As Boolean
        For Each objSystemSetting As clsSystemSetting In objAllSystemSettings.colSystemSettings
            If objSystemSetting.Updated Then
                bSuccess = dbSaveSystemSetting(objDBConn, objSystemSetting)
                If bSuccess = False Then
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    Public Shared Function dbSaveAllSystemSettings(objAllSystemSettings As RalriTec.clsAllSystemSettings) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try
            ' If this throws, the error is logged and the function ends without a Return, so it
            ' yields False.
            Return dbSaveAllSystemSettings(objDBConn, objAllSystemSettings)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                ' Close errors are swallowed so the result or the logged exception is not
                ' replaced.
                objDBConn.Close()
            Catch
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    Public Shared Function dbSaveSystemSetting(ByRef objDBConn As SqlClient.SqlConnection, objSystemSetting As RalriTec.clsSystemSetting) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spSaveSystemSetting", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim pmKey As SqlParameter = New SqlParameter("@Key", SqlDbType.NVarChar)
        pmKey.Value = objSystemSetting.sKey
        objCmd.Parameters.Add(pmKey)

        Dim pmValue As SqlParameter = New SqlParameter("@Value", SqlDbType.NVarChar)
        pmValue.Value = objSystemSetting.sCurrentValue
        objCmd.Parameters.Add(pmValue)

        ' The first column of the procedure's first row is converted to Boolean; no rows gives
        ' Nothing, which CBool turns into False.
        Return CBool(objCmd.ExecuteScalar())
    End Function

#End Region

#Region " - Reports "

    Public Shared Function dbGetReports(ByRef tvw As TreeView) As Boolean
        Dim objReportNode As TreeNode
        Dim bSuccess As Boolean
        Dim lID As Long
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If
        ' No @ParentID is sent here, and each row returned becomes a top-level node of the tree
        ' view.
        Dim objCmd As New SqlClient.SqlCommand("spGetReports", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objDR As SqlDataReader = Nothing
        Try
            objDR = objCmd.ExecuteReader()

            While objDR.Read
                ' Rows with a null ReportName are skipped, and so are any children they have.
                If objDR.IsDBNull(objDR.GetOrdinal("ReportName")) = False Then
                    objReportNode = New TreeNode()
                    objReportNode.Text = CStr(objDR("ReportName"))
                    lID = CType(objDR("ID"), Long)
                    objReportNode.Tag = lID
                    ' Children are loaded into the node before it is added to the tree view; this
                    ' call opens another reader on the connection while objDR is still open.
                    bSuccess = dbGetReports(objDBConn, objReportNode, lID)
                    tvw.Nodes.Add(objReportNode)
                End If
            End While
        Finally
            If objDR IsNot Nothing Then objDR.Close()
            objDR = Nothing
            objDBConn.Close()
            objDBConn = Nothing
        End Try

        Return True
    End Function

    ''' <summary>
    ''' lID is ByVal, so reusing it for each child's ID does not change the caller's value.
    ''' </summary>
    Public Shared Function dbGetReports(ByVal objDBConn As SqlClient.SqlConnection, ByRef objParentNode As TreeNode, ByVal lID As Long) As Boolean
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Dim objReportNode As TreeNode
        Dim bSuccess As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spGetReports", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim pmParentID As SqlParameter = New SqlParameter("@ParentID", SqlDbType.Int)
        pmParentID.Value = lID
        objCmd.Parameters.Add(pmParentID)

        ' Recursion stops at a node whose query returns no named rows.
        Dim objDR As SqlDataReader = objCmd.ExecuteReader()
        While objDR.Read
            If objDR.IsDBNull(objDR.GetOrdinal("ReportName")) = False Then
                objReportNode = New TreeNode()
                objReportNode.Text = CStr(objDR("ReportName"))
                lID = CType(objDR("ID"), Long)
                objReportNode.Tag = lID
                bSuccess = dbGetReports(objDBConn, objReportNode, lID)
                objParentNode.Nodes.Add(objReportNode)
            End If
        End While
        ' The reader is closed only on normal completion; after an exception it stays open until
        ' the top-level call's Finally closes the connection.
        objDR.Close()
        objDR = Nothing

        Return True
    End Function

#End Region

End Class
