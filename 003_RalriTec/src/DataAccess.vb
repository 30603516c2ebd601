' Checks a login, a client, a matter or one of many lookup codes against SQL Server stored
' procedures, with each check returning a Boolean. Every check comes as a pair of overloads. One
' runs the procedure on a connection the caller has already opened and leaves that connection
' open. The other opens its own connection through OpenDBConn, delegates to the first, logs any
' exception through General.LogError and closes the connection in a Finally block. The only shared
' state is the configuration held in General, which OpenDBConn loads on first use to get the
' connection string.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Partial Public Class DataAccess
#Region " Methods "

    'This Opens the Database Connection
    Public Shared Function OpenDBConn() As SqlConnection
        ' Configuration is loaded from the application's startup folder the first time a
        ' connection is needed, so callers need not initialise General beforehand; once it is set,
        ' later calls reuse the same settings object.
        If General.gobjConfigSettings Is Nothing Then General.Initialize(Application.StartupPath())
        Dim sConnectionString As String = General.gobjConfigSettings.sConnectionString

        Try
            ' The SqlConnection constructor parses the connection string, so a malformed string
            ' fails here and reaches the same Catch as a failed Open.
            Dim objDBConn As New SqlConnection(sConnectionString)
            ' The result is assigned before Open, and the Catch resets it to Nothing if Open
            ' throws, so callers get either an open connection or Nothing.
            OpenDBConn = objDBConn
            objDBConn.Open()

        Catch ex As Exception
            ' A failure shows an error dialog with the full exception text instead of logging, and
            ' the exception is swallowed; callers can only detect it by testing the result for
            ' Nothing. The caller owns any connection returned and must close it.
            clsMessage.ShowError("An unexpected error has occurred", ex.ToString())
            OpenDBConn = Nothing
        End Try
    End Function

    'Validate Username and Password
    Public Overloads Shared Function dbValidateLogin(ByRef objDBConn As SqlConnection, ByVal sUserID As String, ByVal sPassword As String) As Boolean
        ' Uses the caller's open connection and leaves it open. The result depends only on whether
        ' the procedure returns a row: ExecuteScalar gives Nothing when there are no rows, and any
        ' row counts as a match. That includes a row whose first column is NULL, because
        ' DBNull.Value is not Nothing.
        Dim objDBCommand As New SqlCommand("spValidateLogin", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@UserID", SqlDbType.NVarChar)).Value = sUserID
        objDBCommand.Parameters.Add(New SqlParameter("@Password", SqlDbType.NVarChar)).Value = sPassword

        Dim obj As Object = objDBCommand.ExecuteScalar
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Opens and closes its own connection for a single check. Any failure returns False and is
    ''' logged.
    ''' </summary>
    Public Overloads Shared Function dbValidateLogin(ByVal sUsername As String, ByVal sPassword As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' Logging does not stop execution, so the Try below still runs with no connection; the
        ' inner call then throws, that exception is logged too, and the function keeps its default
        ' result.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' If the inner call throws, this assignment never happens, so the function returns
            ' False, the Boolean default.
            dbValidateLogin = dbValidateLogin(objDBConn, sUsername, sPassword)
        Catch e As Exception
            General.LogError(e)
        Finally
            ' Close has its own Try so that an error during cleanup cannot escape the Finally and
            ' replace the result. This includes the NullReferenceException raised when OpenDBConn
            ' returned Nothing.
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate ClientMatter
    Public Overloads Shared Function dbValidateClientMatter(ByRef objDBConn As SqlConnection, ByRef sClient As String, ByRef sMatter As String, ByRef sClientMatter As String) As Boolean
        ' sClient and sMatter are both inputs and outputs: they are sent as parameters, then
        ' overwritten from the first row. sClientMatter is output only. Unlike the scalar checks,
        ' this reads columns by name, so the result set must include Client, Matter and
        ' ClientMatter, or GetOrdinal throws and the method returns False.
        Dim objDBCommand As New SqlCommand("spValidateClientMatter", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar)).Value = sClient
        objDBCommand.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar)).Value = sMatter
        ' ExecuteReader is outside the Try, so a failure to run the procedure is not caught here.
        ' It propagates to the caller, which the wrapper overload then logs.
        Dim reader As SqlDataReader = objDBCommand.ExecuteReader

        Try
            If reader.Read Then
                ' A NULL column becomes Nothing. IIf evaluates both branches, but reader.Item on a
                ' NULL column only yields DBNull.Value, so nothing throws; the chosen Object is
                ' then converted to String for the ByRef argument.
                sClient = IIf(Not reader.IsDBNull(reader.GetOrdinal("Client")), reader.Item("Client"), Nothing)
                sMatter = IIf(Not reader.IsDBNull(reader.GetOrdinal("Matter")), reader.Item("Matter"), Nothing)
                sClientMatter = IIf(Not reader.IsDBNull(reader.GetOrdinal("ClientMatter")), reader.Item("ClientMatter"), Nothing)
                ' Comparing a String with Nothing treats Nothing and the empty string alike. The
                ' pair therefore passes only when both Client and Matter come back non-empty,
                ' while ClientMatter may be NULL. Example: a row ("A1", "", NULL) returns False
                ' but still writes "A1" into sClient.
                Return IIf(sClient <> Nothing And sMatter <> Nothing, True, False)
            Else
                ' When no row is found, all three outputs are cleared, so the caller's input
                ' values do not survive a failed lookup.
                sClient = Nothing
                sMatter = Nothing
                sClientMatter = Nothing
                Return False
            End If
        Catch ex As Exception
            ' The reader is closed and cleared here so that the Finally skips a second Close. A
            ' read error ends in False without logging, and the ByRef arguments may be only partly
            ' updated, since they are assigned one at a time.
            reader.Close()
            reader = Nothing
            Return False
        Finally
            If Not reader Is Nothing Then reader.Close()
        End Try
    End Function
    Public Overloads Shared Function dbValidateClientMatter(ByRef sClient As String, ByRef sMatter As String, ByRef sClientMatter As String) As Boolean
        ' The three ByRef strings pass straight through to the connection overload. If that
        ' overload throws before reading a row, the caller's strings keep their input values.
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateClientMatter = dbValidateClientMatter(objDBConn, sClient, sMatter, sClientMatter)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Client
    Public Overloads Shared Function dbValidateClient(ByRef objDBConn As SqlConnection, ByVal sClient As String, ByRef sClientName As String) As Boolean
        ' ExecuteScalar's Object is converted to String. No row gives Nothing, and the test below
        ' treats Nothing and an empty name alike. Either one returns False; a non-empty name
        ' returns True and is passed back through sClientName.
        Dim objDBCommand As New SqlCommand("spValidateClient", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar)).Value = sClient
        sClientName = objDBCommand.ExecuteScalar()
        If sClientName <> Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateClient(ByVal sClient As String, ByRef sClientName As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' sClientName is written only by the inner call, so if that call throws, the caller's
            ' variable keeps whatever it held before.
            dbValidateClient = dbValidateClient(objDBConn, sClient, sClientName)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Matter
    Public Overloads Shared Function dbValidateMatter(ByRef objDBConn As SqlConnection, ByVal sMatter As String, ByRef sClientCode As String) As Boolean
        ' The first column of the procedure's result is passed back through sClientCode. As in
        ' dbValidateClient, the check passes only when that value is a non-empty string.
        Dim objDBCommand As New SqlCommand("spValidateMatter", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar)).Value = sMatter
        sClientCode = objDBCommand.ExecuteScalar
        If sClientCode <> Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateMatter(ByVal smatter As String, ByRef sClientcode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' smatter and sClientcode differ from the connection overload's names only in case,
            ' which Visual Basic ignores.
            dbValidateMatter = dbValidateMatter(objDBConn, smatter, sClientcode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Check Client Code is Unique
    Public Overloads Shared Function dbCheckClientCodeUnique(ByRef objDBConn As SqlConnection, ByVal sAccountNo As String) As Boolean
        ' Here the answer is the returned value itself, not whether a row exists. CBool turns a
        ' non-zero number or true bit into True and a zero into False, and no row at all gives
        ' Nothing, which CBool also turns into False.
        Dim objDBCommand As New SqlCommand("SPCHECKCLIENTCODEUNIQUE", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = sAccountNo
        Return CBool(objDBCommand.ExecuteScalar)
    End Function
    Public Overloads Shared Function dbCheckClientCodeUnique(ByVal sAccountNo As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' Failures here are logged and return False, the same as a code that is not
            ' unique.
            dbCheckClientCodeUnique = dbCheckClientCodeUnique(objDBConn, sAccountNo)

        Catch e As Exception
            General.LogError(e)
        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Client Type
    Public Overloads Shared Function dbValidateClientType(ByRef objDBConn As SqlConnection, ByVal sClientType As String) As Boolean
        ' From here through dbValidateDepartment, each lookup sends its value as @Code and treats
        ' any returned row as success, the same rule as the login check.
        Dim objDBCommand As New SqlCommand("spValidateClientType", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        ' NVarChar is given no size, so SqlClient sizes it from the string. A Nothing code leaves
        ' Value null, which SqlClient sends as no value, so the procedure's own default or
        ' missing-parameter error applies.
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sClientType

        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateClientType(ByVal sClientType As String) As Boolean
        ' Each call through this overload opens and closes a connection. Checking several codes
        ' this way costs one connection per code, whereas the overload above lets a caller run
        ' them all on one open connection.
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateClientType = dbValidateClientType(objDBConn, sClientType)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Matter Type
    Public Overloads Shared Function dbValidateMatterType(ByRef objDBConn As SqlConnection, ByVal sMatterType As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateMatterType", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sMatterType

        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateMatterType(ByVal sMatterType As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateMatterType = dbValidateMatterType(objDBConn, sMatterType)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Matter Sub Type
    Public Overloads Shared Function dbValidateMatterSubType(ByRef objDBConn As SqlConnection, ByVal sMatterSubType As String) As Boolean
        ' Only the code is sent, with no matter type, so any rule linking a sub-type to its matter
        ' type must live in the procedure or the caller.
        Dim objDBCommand As New SqlCommand("spValidateMatterSubType", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sMatterSubType

        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateMatterSubType(ByVal sMatterSubType As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateMatterSubType = dbValidateMatterSubType(objDBConn, sMatterSubType)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate FeeEarner
    Public Overloads Shared Function dbValidateFeeEarner(ByRef objDBConn As SqlConnection, ByVal sFeeEarner As String) As Boolean
        ' The procedure's result is used only to test whether a row came back; its contents are
        ' discarded.
        Dim objDBCommand As New SqlCommand("spValidateFeeEarner", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sFeeEarner

        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateFeeEarner(ByVal sFeeEarner As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateFeeEarner = dbValidateFeeEarner(objDBConn, sFeeEarner)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate ClientBank
    Public Overloads Shared Function dbValidateClientBank(ByRef objDBConn As SqlConnection, ByVal sClientBank As String) As Boolean
        ' Like the other code lookups, this cannot tell a missing code from a NULL first column;
        ' both depend only on whether a row exists.
        Dim objDBCommand As New SqlCommand("spValidateClientBank", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sClientBank

        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateClientBank(ByVal sClientBank As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateClientBank = dbValidateClientBank(objDBConn, sClientBank)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Nominal Code
    Public Overloads Shared Function dbValidateNominalCode(ByRef objDBConn As SqlConnection, ByVal sNominalCode As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateNominalCode", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sNominalCode
        ' Same single-parameter, row-existence check as the lookups above, with only the procedure
        ' name changed.
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Overloads Shared Function dbValidateNominalCode(ByVal sNominalCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateNominalCode = dbValidateNominalCode(objDBConn, sNominalCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Supplier
    Public Overloads Shared Function dbValidateSupplier(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateSupplier", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode
        ' The returned value is not passed back, so callers learn only that the supplier code
        ' exists, not any detail about it.
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Overloads Shared Function dbValidateSupplier(ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateSupplier = dbValidateSupplier(objDBConn, sCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate OutlayAnal
    Public Overloads Shared Function dbValidateOutlayAnal(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateOutlayAnal", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode
        ' The code is passed unchanged, with no trimming or case change, so any normalisation must
        ' happen in the caller or the procedure.
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateOutlayAnal(ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateOutlayAnal = dbValidateOutlayAnal(objDBConn, sCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate VatCode
    Public Overloads Shared Function dbValidateVatCode(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateVatCode", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode
        ' Same rule as the other lookups: any row means the VAT code is accepted.
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Overloads Shared Function dbValidateVatCode(ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateVatCode = dbValidateVatCode(objDBConn, sCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate WorkType
    Public Overloads Shared Function dbValidateWorkType(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateWorkType", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode
        ' Same rule as the other lookups: any row means the work type is accepted.
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateWorkType(ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateWorkType = dbValidateWorkType(objDBConn, sCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate ThirdParty
    Public Overloads Shared Function dbValidateThirdParty(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        Dim objDBCommand As New SqlCommand("spValidateThirdParty", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode
        ' Same rule as the other lookups: any row means the third-party code is accepted.
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateThirdParty(ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateThirdParty = dbValidateThirdParty(objDBConn, sCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Validate Department
    Public Overloads Shared Function dbValidateDepartment(ByVal sCode As String) As Boolean
        ' This overload is declared before its connection overload. Resolution is by signature, so
        ' the call below still binds to the SqlConnection version declared after it.
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbValidateDepartment = dbValidateDepartment(objDBConn, sCode)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    Public Overloads Shared Function dbValidateDepartment(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        ' Runs on the caller's connection and leaves it open, like every connection overload here.
        Dim objDBCommand As New SqlCommand("spValidateDepartment", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    'Validate User
    Public Overloads Shared Function dbValidateUser(ByRef objDBConn As SqlConnection, ByVal sUserID As String) As Boolean
        ' Unlike the code lookups, the parameter is named @User. Unlike dbValidateLogin, no
        ' password is sent, so this only confirms that a row exists for the user ID.
        Dim objDBCommand As New SqlCommand("spValidateUser", objDBConn)
        objDBCommand.CommandType = CommandType.StoredProcedure
        objDBCommand.Parameters.Add(New SqlParameter("@User", SqlDbType.NVarChar)).Value = sUserID
        Dim obj As Object = objDBCommand.ExecuteScalar()
        If Not obj Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Overloads Shared Function dbValidateUser(ByVal sUserID As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' A False result here cannot distinguish an unknown user from a failed connection or
            ' procedure call, since both end with the default value.
            dbValidateUser = dbValidateUser(objDBConn, sUserID)

        Catch e As Exception
            General.LogError(e)

        Finally
            Try
                objDBConn.Close()
            Catch ee As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

#End Region
End Class
