' Wraps each user, permission, timesheet and practice-details stored procedure in a pair of
' overloads: one takes an already open SqlConnection, sets up the parameters and runs the
' procedure, and one opens its own connection with OpenDBConn, calls the first, and closes the
' connection in a Finally block. Most write operations run ExecuteScalar and count success as "the
' procedure returned a result set with at least one row". The permission loaders are different.
' They walk the hierarchy returned by spGetPermissions recursively and build a WinForms TreeView,
' issuing one query per node on a single shared connection.
Imports System.Data.SqlClient
Partial Public Class DataAccess
    ''' <summary>
    ''' Sends one time entry to spTimeSheetAdd. The "Split" fields go through as single NVarChar
    ''' strings, so any packing of several values into one string is left to the caller and the
    ''' procedure. The connection must already be open, because this overload never opens or closes
    ''' it.
    ''' </summary>
    Public Shared Function dbTimesheetAdd(ByRef objDBConn As SqlClient.SqlConnection, ByRef objTimeEntry As clsTimeEntry) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spTimeSheetAdd", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@Date", SqlDbType.DateTime)
        pInput.Value = objTimeEntry.dTrans
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Ref", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sRef
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Staff", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sStaff
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Postedby", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sPostedby
        cmd.Parameters.Add(pInput)

        ' The time-units value is bound as NVarChar, so ADO.NET converts it to text before it
        ' reaches the procedure.
        pInput = New SqlClient.SqlParameter("@ControlTimeUnits", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.fControlTimeUnits
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@ClientSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sClientSplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@MatterSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sMatterSplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@WorkTypeSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sWorkTypeSplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@RateCodeSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sRateCodeSplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@RateAmountSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sRateAmountSplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@TimeUnitsSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sTimeUnitssplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@ValueSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sValueSplit
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@DetailSplit", SqlDbType.NVarChar)
        pInput.Value = objTimeEntry.sDetailSplit
        cmd.Parameters.Add(pInput)

        ' ExecuteScalar gives Nothing only when the procedure returns no result set or no rows. A
        ' NULL in the first cell comes back as DBNull.Value, which is not Nothing.
        Dim sResult = cmd.ExecuteScalar

        ' The test here is the reverse of the other add and save methods in this class: this one
        ' returns True only when the procedure produced no scalar row.
        Return (sResult Is Nothing)
    End Function
    ''' <summary>
    ''' Wrapper function which opens & closes the database connection
    ''' </summary>
    Public Shared Function dbTimesheetAdd(ByRef objTimeEntry As clsTimeEntry) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        ' OpenDBConn may return Nothing. The failure is logged, but execution carries on. The
        ' inner call then throws because the command has no connection, and the Catch below logs
        ' that exception as well.
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        ' Any exception is logged here and control reaches End Function without a Return, so the
        ' caller gets the Boolean default of False.
        Try
            Return dbTimesheetAdd(objDBConn, objTimeEntry)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            ' Close sits in its own Try so that a failure while closing cannot replace the result
            ' already being returned. That includes a NullReferenceException when no connection
            ' was opened.
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Creates a user group by name through spUserGroupAdd. It returns True when the procedure
    ''' hands back at least one row.
    ''' </summary>
    Public Shared Function dbUserGroupAdd(ByRef objDBConn As SqlClient.SqlConnection, ByRef objUserGroup As clsUserGroup) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spUserGroupAdd", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@GroupName", SqlDbType.NVarChar)
        pInput.Value = objUserGroup.sGroupName
        cmd.Parameters.Add(pInput)

        Dim sResult = cmd.ExecuteScalar

        Return (sResult IsNot Nothing)
    End Function
    ''' <summary>
    ''' Unlike the other wrappers, this one does not check for or log a missing connection. An
    ''' Exception raised by the inner call is still logged, and the caller gets False.
    ''' </summary>
    Public Shared Function dbUserGroupAdd(ByRef objUserGroup As clsUserGroup) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()

        Try
            Return dbUserGroupAdd(objDBConn, objUserGroup)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Deletes a group by its numeric lID, bound as Int. An lID that is too large for Int32 makes
    ''' the parameter conversion throw when the command executes.
    ''' </summary>
    Public Shared Function dbUserGroupDelete(ByRef objDBConn As SqlClient.SqlConnection, ByRef objUserGroup As clsUserGroup) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spUserGroupDelete", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@GroupID", SqlDbType.Int)
        pInput.Value = objUserGroup.lID
        cmd.Parameters.Add(pInput)

        Dim sResult = cmd.ExecuteScalar

        Return (sResult IsNot Nothing)
    End Function
    ''' <summary>
    ''' Same open, call, log, close pattern as the other wrappers. It returns False after any logged
    ''' exception.
    ''' </summary>
    Public Shared Function dbUserGroupDelete(ByRef objUserGroup As clsUserGroup) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbUserGroupDelete(objDBConn, objUserGroup)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Adds a user through spUserAdd. The group can be given by ID, by name, by both or by neither.
    ''' Parameters that are left out fall back to whatever defaults the stored procedure declares.
    ''' </summary>
    Public Shared Function dbUserAdd(ByRef objDBConn As SqlClient.SqlConnection, ByRef objUser As clsUser) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spUserAdd", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = objUser.sUserID
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Password", SqlDbType.NVarChar)
        pInput.Value = objUser.sPassword
        cmd.Parameters.Add(pInput)

        ' A group ID of zero or less means "no group ID", so @GroupID is not sent at all.
        If objUser.lGroupID > 0 Then
            pInput = New SqlClient.SqlParameter("@GroupID", SqlDbType.Int)
            pInput.Value = objUser.lGroupID
            cmd.Parameters.Add(pInput)
        End If

        ' In Visual Basic, comparing a String with Nothing treats Nothing as "". Both a Nothing
        ' and an empty group name therefore skip @GroupName. For example, sGroupName = ""
        ' evaluates "" <> "" as False.
        If objUser.sGroupName <> Nothing Then
            pInput = New SqlClient.SqlParameter("@GroupName", SqlDbType.NVarChar)
            pInput.Value = objUser.sGroupName
            cmd.Parameters.Add(pInput)
        End If

        pInput = New SqlClient.SqlParameter("@Name", SqlDbType.NVarChar)
        pInput.Value = objUser.sName
        cmd.Parameters.Add(pInput)

        ' The Boolean browser flag maps directly onto a SQL bit parameter.
        pInput = New SqlClient.SqlParameter("@Browser", SqlDbType.Bit)
        pInput.Value = objUser.bBrowser
        cmd.Parameters.Add(pInput)

        ' True when the procedure returns at least one row, even if the first column holds NULL.
        Return (cmd.ExecuteScalar IsNot Nothing)
    End Function
    Public Shared Function dbUserAdd(ByRef objUser As clsUser) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbUserAdd(objDBConn, objUser)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Removes a user identified only by sUserID. No other field of objUser is read.
    ''' </summary>
    Public Shared Function dbUserDelete(ByRef objDBConn As SqlClient.SqlConnection, ByRef objUser As clsUser) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spUserDelete", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = objUser.sUserID
        cmd.Parameters.Add(pInput)

        Return (cmd.ExecuteScalar IsNot Nothing)
    End Function
    ''' <summary>
    ''' Wrapper with its own connection. A missing connection or any SQL error ends up logged and
    ''' returns False.
    ''' </summary>
    Public Shared Function dbUserDelete(ByRef objUser As clsUser) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbUserDelete(objDBConn, objUser)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Sends the user ID and the password value in sPassword to spUserSetPassword, exactly as they
    ''' are held on objUser.
    ''' </summary>
    Public Shared Function dbUserSetPassword(ByRef objDBConn As SqlClient.SqlConnection, ByRef objUser As clsUser) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spUserSetPassword", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = objUser.sUserID
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Password", SqlDbType.NVarChar)
        pInput.Value = objUser.sPassword
        cmd.Parameters.Add(pInput)

        Return (cmd.ExecuteScalar IsNot Nothing)
    End Function
    ''' <summary>
    ''' Opens and closes a dedicated connection around dbUserSetPassword. It returns False after any
    ''' logged exception.
    ''' </summary>
    Public Shared Function dbUserSetPassword(ByRef objUser As clsUser) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbUserSetPassword(objDBConn, objUser)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Fills the given TreeView with the permission tree for one user. Each top-level row becomes a
    ''' root node, and its children are loaded by the recursive overload before the node is added.
    ''' There is no Try block here, so exceptions reach the caller, and the function returns True
    ''' whenever it finishes.
    ''' </summary>
    Public Shared Function dbGetPermissions(ByRef tvw As System.Windows.Forms.TreeView, ByVal sUserID As String) As Boolean
        Dim lID As Long
        Dim bResult As Boolean
        Dim objResultNode As System.Windows.Forms.TreeNode

        ' This overload opens its own connection and passes it down the whole recursion, so every
        ' level of the tree shares it.
        Dim objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Dim cmd As New SqlClient.SqlCommand("spGetPermissions", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        ' @ParentID is left out here, while the recursive overload sets it to each node's ID. The
        ' rows returned at this level therefore depend on how the procedure handles a missing
        ' parent.
        Dim pInput As New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = sUserID
        cmd.Parameters.Add(pInput)

        Dim objResult = cmd.ExecuteReader

        While objResult.Read
            ' Rows with a NULL PermissionName are skipped completely, and so are their children,
            ' because the recursion is only reached for rows that are kept.
            If Not objResult.IsDBNull(objResult.GetOrdinal("PermissionName")) Then
                objResultNode = New System.Windows.Forms.TreeNode
                objResultNode.Text = objResult("Caption")
                lID = objResult("ID")
                objResultNode.Tag = lID
                ' The Browser flag is stored in ToolTipText as the text of a Boolean, for example
                ' "True" or "False". A NULL becomes "False".
                objResultNode.ToolTipText = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Browser")), objResult("Browser"), False)
                ' A node is checked only when Granted is non-NULL and true. AndAlso prevents the
                ' comparison from running on a DBNull value.
                If (Not objResult.IsDBNull(objResult.GetOrdinal("Granted"))) AndAlso objResult("Granted") = True Then objResultNode.Checked = True
                ' Children are fetched while this reader is still open on the same connection, one
                ' query per node. For example, a root with three children and no grandchildren
                ' costs four spGetPermissions calls in total.
                bResult = dbGetPermissions(objDBConn, objResultNode, lID, sUserID)
                ' The node is added only after its subtree has been built, so the tree never shows
                ' a partly built branch.
                tvw.Nodes.Add(objResultNode)
            End If
        End While

        ' The reader has to be closed before the connection it belongs to.
        objResult.Close()
        objResult = Nothing
        objDBConn.Close()
        objDBConn = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Recursive step: loads the children of the permission whose ID is lID and adds them under
    ''' objParentNode. Because lID is ByVal, reusing it for each child's ID does not change the
    ''' caller's value. The shared connection is left open for the caller to close.
    ''' </summary>
    Public Shared Function dbGetPermissions(ByVal objDBConn As SqlClient.SqlConnection, ByRef objParentNode As System.Windows.Forms.TreeNode, ByVal lID As Long, ByVal sUserID As String) As Boolean
        Dim bResult As Boolean

        ' Only logs. It does not stop the recursion when no connection is present.
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Dim cmd As New SqlClient.SqlCommand("spGetPermissions", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim objResultNode As System.Windows.Forms.TreeNode

        Dim pInput As New SqlClient.SqlParameter("@ParentID", SqlDbType.Int)
        pInput.Value = lID
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = sUserID
        cmd.Parameters.Add(pInput)

        Dim objResult = cmd.ExecuteReader

        While objResult.Read
            If Not objResult.IsDBNull(objResult.GetOrdinal("PermissionName")) Then
                objResultNode = New System.Windows.Forms.TreeNode
                objResultNode.Text = objResult("Caption")
                ' Each child's ID becomes that child's Tag and the @ParentID for the next level
                ' down.
                lID = objResult("ID")
                objResultNode.Tag = lID
                objResultNode.ToolTipText = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Browser")), objResult("Browser"), False)
                If (Not objResult.IsDBNull(objResult.GetOrdinal("Granted"))) AndAlso objResult("Granted") = True Then objResultNode.Checked = True
                bResult = dbGetPermissions(objDBConn, objResultNode, lID, sUserID)
                objParentNode.Nodes.Add(objResultNode)
            End If
        End While

        ' Closing this level's reader before returning frees the connection for the parent level's
        ' reader, which is still looping.
        objResult.Close()
        objResult = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Replaces or sets one user's permissions through spSetPermissions. The permission IDs travel
    ''' as a single string in sPermissionIDSplit, and the procedure interprets its layout.
    ''' </summary>
    Public Shared Function dbSetPermissions(ByRef objDBConn As SqlClient.SqlConnection, ByVal sUserID As String, ByVal sPermissionIDSplit As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spSetPermissions", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = sUserID
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@PermissionIDSplit", SqlDbType.NVarChar)
        pInput.Value = sPermissionIDSplit
        cmd.Parameters.Add(pInput)

        Return (cmd.ExecuteScalar IsNot Nothing)
    End Function
    ''' <summary>
    ''' Wrapper with its own connection. It returns False after any logged exception.
    ''' </summary>
    Public Shared Function dbSetPermissions(ByVal sUserID As String, ByVal sPermissionIDSplit As String) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbSetPermissions(objDBConn, sUserID, sPermissionIDSplit)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Looks up a user by sUserID and fills sName, sPermissions and bBrowser on the same object.
    ''' sUserID is the input key and is not changed.
    ''' </summary>
    Public Shared Function dbUserLoad(ByRef objDBConn As SqlClient.SqlConnection, ByRef objUser As clsUser) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spUserLoad", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        pInput.Value = objUser.sUserID
        cmd.Parameters.Add(pInput)

        Dim objResult = cmd.ExecuteReader

        ' Every returned row overwrites the fields, so the last row wins. If no row comes back,
        ' objUser is left as it was and the method still returns True.
        While objResult.Read
            objUser.sName = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Name")), objResult("Name"), Nothing)
            objUser.sPermissions = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Permissions")), objResult("Permissions"), Nothing)
            ' A NULL Browser column becomes False, and NULL Name or Permissions become Nothing.
            objUser.bBrowser = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Browser")), objResult("Browser"), False)
        End While

        objResult.Close()
        objResult = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Opens and closes a connection around dbUserLoad. An exception is logged and returns False.
    ''' </summary>
    Public Shared Function dbUserLoad(ByRef objUser As clsUser) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbUserLoad(objDBConn, objUser)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Runs spNominalCheck with no parameters. The result is True whenever the procedure returns at
    ''' least one row, whatever that row holds.
    ''' </summary>
    Public Shared Function dbNominalCheck(ByRef objDBConn As SqlClient.SqlConnection) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spNominalCheck", objDBConn)

        'Are all the Nominal codes set-up
        cmd.CommandType = CommandType.StoredProcedure

        Return (cmd.ExecuteScalar IsNot Nothing)
    End Function
    ''' <summary>
    ''' Checks the nominal codes using a dedicated connection.
    ''' </summary>
    Public Shared Function dbNominalCheck() As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        'Are all the Nominal codes set-up
        Try
            ' An exception from the check is caught without being logged, and the function falls
            ' through to return False.
            Return dbNominalCheck(objDBConn)
        Catch ex As Exception
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Reads the single practice-details record into objPracticeDetails. It returns True only when
    ''' a row exists.
    ''' </summary>
    Public Shared Function dbPracticeDetailsLoad(ByRef objDBConn As SqlClient.SqlConnection, ByRef objPracticeDetails As clsPracticeDetails) As Boolean
        Dim bResult As Boolean

        Dim cmd As New SqlClient.SqlCommand("spPracticeDetailsLoad", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim objResult = cmd.ExecuteReader

        ' Only the first row is read. When there is no row, the object keeps its earlier values
        ' and bResult stays False.
        If objResult.Read Then
            objPracticeDetails.sName = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Name")), objResult("Name"), Nothing)
            objPracticeDetails.sAddress1 = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Address1")), objResult("Address1"), Nothing)
            objPracticeDetails.sAddress2 = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Address2")), objResult("Address2"), Nothing)
            objPracticeDetails.sAddress3 = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Address3")), objResult("Address3"), Nothing)
            objPracticeDetails.sAddress4 = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("Address4")), objResult("Address4"), Nothing)
            objPracticeDetails.sVatNo = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("VatNo")), objResult("VatNo"), Nothing)
            ' The column name is SupPaid, while the property is sSuppPaid. The same column name is
            ' used when saving.
            objPracticeDetails.sSuppPaid = IIf(Not objResult.IsDBNull(objResult.GetOrdinal("SupPaid")), objResult("SupPaid"), Nothing)

            bResult = True
        End If

        objResult.Close()
        objResult = Nothing
        ' bResult is False unless the Read above succeeded.
        Return bResult
    End Function
    Public Shared Function dbPracticeDetailsLoad(ByRef objPracticeDetails As clsPracticeDetails) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbPracticeDetailsLoad(objDBConn, objPracticeDetails)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Writes every practice-details field to spPracticeDetailsSave as NVarChar. It returns True
    ''' when the procedure returns at least one row.
    ''' </summary>
    Public Shared Function dbPracticeDetailsSave(ByRef objDBConn As SqlClient.SqlConnection, ByRef objPracticeDetails As clsPracticeDetails) As Boolean
        Dim cmd As New SqlClient.SqlCommand("spPracticeDetailsSave", objDBConn)

        cmd.CommandType = CommandType.StoredProcedure

        Dim pInput As New SqlClient.SqlParameter("@Name", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sName
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Address1", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sAddress1
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Address2", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sAddress2
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Address3", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sAddress3
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@Address4", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sAddress4
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@VatNo", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sVatNo
        cmd.Parameters.Add(pInput)

        pInput = New SqlClient.SqlParameter("@SupPaid", SqlDbType.NVarChar)
        pInput.Value = objPracticeDetails.sSuppPaid
        cmd.Parameters.Add(pInput)

        ' A NULL first column still counts as success here, because DBNull.Value is not Nothing.
        Dim sResult = cmd.ExecuteScalar

        Return (sResult IsNot Nothing)
    End Function
    ''' <summary>
    ''' Opens and closes a connection around the save. An exception is logged and returns False.
    ''' </summary>
    Public Shared Function dbPracticeDetailsSave(ByRef objPracticeDetails As clsPracticeDetails) As Boolean
        Dim objDBConn As SqlClient.SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            Call General.LogError("Database connection not available")
        End If

        Try
            Return dbPracticeDetailsSave(objDBConn, objPracticeDetails)
        Catch ex As Exception
            Call General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'Ignore Errors
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

End Class
