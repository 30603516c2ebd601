' Reads and records start-up updates in the SQL Server database through stored procedures. Each
' public operation has two overloads: one works on a connection the caller already holds, and the
' other opens its own connection with OpenDBConn, delegates, and closes it in a Finally block.
' Loading fills a clsStartUpUpdateList with one clsStartUpUpdate per returned row, each marked not
' applied. Recording later writes back only the entries whose bApplied flag has been set in
' between.
Imports System.Data.SqlClient
Imports System.Xml
Public Class DataAccess

    ''' <summary>
    ''' Returns an open connection that the caller owns and must close. If building or opening it
    ''' fails, the error text is shown and Nothing is returned, so every caller has to test for
    ''' Nothing.
    ''' </summary>
    Public Shared Function OpenDBConn() As SqlConnection
        ' Creates the settings from the startup folder if General.Initialize has not run yet.
        If (gobjConfigSettings Is Nothing) Then
            gobjConfigSettings = New clsConfigSettings(Application.StartupPath)
        End If

        Dim cn As SqlConnection
        Dim strConnection As String = gobjConfigSettings.sConnectionString

        Try
            cn = New SqlClient.SqlConnection(strConnection)
            cn.Open()
            Return cn

        Catch ex As Exception
            MsgBox("An unexpected error has occurred" & vbNewLine & ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Runs spStartUpUpdatesLoad for this version, deployment type, operation mode and host, and
    ''' appends one entry per row to allStartUpUpdates; entries already in the list are kept. Errors
    ''' from the command are not caught here and reach the caller. Once reading has begun, the
    ''' Finally block still closes the reader. Returns True whenever every row was read.
    ''' </summary>
    Public Shared Function dbStartUpUpdateLoad(ByRef objDBConn As SqlConnection, _
                                        ByVal fVersionNumber As Double, _
                                        ByVal sDeploymentType As String, _
                                        ByVal sOperationMode As String, _
                                        ByVal sHostName As String, _
                                        ByRef objStartUpUpdateList As clsStartUpUpdateList) As Boolean

        Dim dr As SqlDataReader
        Dim sc As New SqlCommand("spStartUpUpdatesLoad", objDBConn)
        sc.CommandType = CommandType.StoredProcedure

        sc.Parameters.Add(New SqlParameter("@VersionNumber", SqlDbType.Float)).Value = fVersionNumber
        sc.Parameters.Add(New SqlParameter("@DeploymentType", SqlDbType.NVarChar)).Value = sDeploymentType
        sc.Parameters.Add(New SqlParameter("@OperationMode", SqlDbType.NVarChar)).Value = sOperationMode
        sc.Parameters.Add(New SqlParameter("@HostName", SqlDbType.NVarChar)).Value = sHostName

        dr = sc.ExecuteReader()
        Try

        ' Each column is read by name. A NULL becomes an empty string, zero or False, so later
        ' code never sees DBNull. A column missing from the result set makes GetOrdinal throw.
        Do While dr.Read()

            Dim objStartUpUpdate As New clsStartUpUpdate

            If Not dr.IsDBNull(dr.GetOrdinal("ID")) Then
                objStartUpUpdate.lID = dr("ID")
            Else
                objStartUpUpdate.lID = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("VERSIONNUMBER")) Then
                objStartUpUpdate.fVersionNumber = dr("VERSIONNUMBER")
            Else
                objStartUpUpdate.fVersionNumber = 0
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("DEPLOYMENTTYPE")) Then
                objStartUpUpdate.sDeploymentType = dr("DEPLOYMENTTYPE")
            Else
                objStartUpUpdate.sDeploymentType = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("OPERATIONMODE")) Then
                objStartUpUpdate.sOperationMode = dr("OPERATIONMODE")
            Else
                objStartUpUpdate.sOperationMode = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("COMMAND")) Then
                objStartUpUpdate.sCommand = dr("COMMAND")
            Else
                objStartUpUpdate.sCommand = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("PATH")) Then
                objStartUpUpdate.sPath = dr("PATH")
            Else
                objStartUpUpdate.sPath = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("UPDATENAME")) Then
                objStartUpUpdate.sUpdateName = dr("UPDATENAME")
            Else
                objStartUpUpdate.sUpdateName = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("USERPROMBT")) Then
                objStartUpUpdate.sMsg = dr("USERPROMBT")
            Else
                objStartUpUpdate.sMsg = ""
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("REQUIRERESTART")) Then
                objStartUpUpdate.bRestartRequired = dr("REQUIRERESTART")
            Else
                objStartUpUpdate.bRestartRequired = False
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("SHOWPROGRESS")) Then
                objStartUpUpdate.bShowProgress = dr("SHOWPROGRESS")
            Else
                objStartUpUpdate.bShowProgress = False
            End If

            If Not dr.IsDBNull(dr.GetOrdinal("SHOWPROGRESSWIDTH")) Then
                objStartUpUpdate.lShowProgressWidth = dr("SHOWPROGRESSWIDTH")
            Else
                objStartUpUpdate.lShowProgressWidth = 0
            End If

            ' New entries start unapplied; only entries set to True later are written back by
            ' dbStartUpUpdateInstalledAdd.
            objStartUpUpdate.bApplied = False

            ' When INSTALLCHECKS is NULL, DeSerialize is skipped and the entry keeps whatever
            ' install-check state its constructor gives it.
            If Not dr.IsDBNull(dr.GetOrdinal("INSTALLCHECKS")) Then
                Dim xmlSerializer As New XmlDocument
                ' Without a resolver, LoadXml does not fetch external DTDs or entities referenced
                ' by the stored XML.
                xmlSerializer.XmlResolver = Nothing
                xmlSerializer.LoadXml(dr("INSTALLCHECKS"))
                objStartUpUpdate.DeSerialize(xmlSerializer)
            End If

            objStartUpUpdateList.allStartUpUpdates.Add(objStartUpUpdate)

        Loop
        Finally
            dr.Close()
        End Try
        dr = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Opens a connection, delegates to the overload above, and closes the connection in Finally
    ''' even when the load throws. Returns False, after a message, only when no connection could be
    ''' opened.
    ''' </summary>
    Public Shared Function dbStartUpUpdateLoad(ByVal fVersionNumber As Double, _
                                        ByVal sDeploymentType As String, _
                                        ByVal sOperationMode As String, _
                                        ByVal sHostName As String, _
                                        ByRef objStartUpUpdateList As clsStartUpUpdateList) As Boolean
        Dim cn As SqlConnection = OpenDBConn()
        If cn Is Nothing Then
            General.MsgBox("Database connection not available")
            Return False
        End If
        Try
            Return dbStartUpUpdateLoad(cn, _
                                        fVersionNumber, _
                                        sDeploymentType, _
                                        sOperationMode, _
                                        sHostName, _
                                       objStartUpUpdateList)
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Calls spStartUpUpdateInstalledAdd once per applied entry, pairing the update ID with the
    ''' host name; any result rows are closed unread. No transaction wraps the loop, so if a call
    ''' throws midway, the earlier entries stay recorded and the exception reaches the caller.
    ''' </summary>
    Public Shared Function dbStartUpUpdateInstalledAdd(ByRef objDBConn As SqlConnection, _
                                                ByVal sHostName As String, _
                                                ByVal objStartUpUpdateList As clsStartUpUpdateList) As Boolean
        Dim objStartUpUpdate As New clsStartUpUpdate
        Dim dr As SqlDataReader
        Dim sc As SqlCommand

        For Each objStartUpUpdate In objStartUpUpdateList.allStartUpUpdates
            If objStartUpUpdate.bApplied Then
                sc = New SqlCommand("spStartUpUpdateInstalledAdd", objDBConn)
                sc.CommandType = CommandType.StoredProcedure
                sc.Parameters.Add(New SqlParameter("@UPDATEID", SqlDbType.NVarChar)).Value = objStartUpUpdate.lID
                sc.Parameters.Add(New SqlParameter("@HostName", SqlDbType.NVarChar)).Value = sHostName
                dr = sc.ExecuteReader()
                dr.Close()
                dr = Nothing
            End If
        Next
        Return True
    End Function


    ''' <summary>
    ''' Opens, delegates and closes the same way as the loading overload; False means only that no
    ''' connection was available.
    ''' </summary>
    Public Shared Function dbStartUpUpdateInstalledAdd(ByVal sHostName As String, ByVal objStartUpUpdateList As clsStartUpUpdateList) As Boolean
        Dim cn As SqlConnection = OpenDBConn()
        If cn Is Nothing Then
            General.MsgBox("Database connection not available")
            Return False
        End If
        Try
            Return dbStartUpUpdateInstalledAdd(cn, sHostName, objStartUpUpdateList)
        Finally
            cn.Close()
        End Try
    End Function

End Class
