' Wraps SQL Server stored procedures for several jobs: the client and matter extra-detail fields,
' archive flags, settings lookups and two report figures. Most operations come as a pair of
' overloads. One overload takes an already open SqlConnection and does the command work. The other
' opens a connection with OpenDBConn, calls the first, logs exceptions with LogError and closes
' the connection in a Finally block. The connection-taking overloads never close what they are
' given, so a caller can run several of them on one open connection, provided each data reader is
' closed first. On a logged failure a wrapper returns its type's default: False, Nothing or 0.
Partial Public Class DataAccess

    'Jan 2011
    Public Shared Function dbReportLoad(ByRef objReportParameters As clsReportParameters) As Boolean
        'Loads the report settings info (ReportSettings table) from the id given, 
        'from within objReportParameters.lReportSettingsID
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        ' A Nothing connection is only logged here and execution carries on into the Try, so
        ' whatever the delegated call does with it is caught and logged, and the function then
        ' returns False.
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            ' Assigning to the function name sets the return value; if the call throws, the
            ' assignment never happens and the default False is returned after the Catch logs.
            dbReportLoad = dbReportLoad(myConnection, objReportParameters)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                ' Close sits in its own Try so that a failure here cannot escape the Finally,
                ' including the NullReferenceException raised when OpenDBConn gave Nothing.
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Runs the client or matter field-add procedure on the caller's open connection; any
    ''' enumFORMTYPE value other than enumFORMTYPE_CLIENT selects the matter procedure.
    ''' </summary>
    Public Shared Function dbExtraDetailFieldAdd(ByRef objDBConn As SqlClient.SqlConnection, _
                                            Whichtable As frmExtraDetailAdd.enumFORMTYPE, sFieldType As String, sCaption As String) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        If Whichtable = frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT Then
            objSQLCommand = New SqlClient.SqlCommand("spClientExtraDetailFieldAdd", objDBConn)
        Else
            objSQLCommand = New SqlClient.SqlCommand("spMatterExtraDetailFieldAdd", objDBConn)
        End If
        objSQLCommand.CommandType = CommandType.StoredProcedure

        ' The NVarChar parameters are given no size, so the provider sizes each from the string it
        ' carries.
        objSQLParameter = New SqlClient.SqlParameter("@FieldType", SqlDbType.NVarChar)
        objSQLParameter.Value = sFieldType
        objSQLCommand.Parameters.Add(objSQLParameter)

        objSQLParameter = New SqlClient.SqlParameter("@Caption", SqlDbType.NVarChar)
        objSQLParameter.Value = sCaption
        objSQLCommand.Parameters.Add(objSQLParameter)
        ' ExecuteScalar returns Nothing only when the procedure produces no result row. A row
        ' whose first column is NULL comes back as DBNull, which is not Nothing, so True is still
        ' returned. The result reports whether any row came back, not whether a value did.
        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function

    Public Shared Function dbExtraDetailFieldAdd(Whichtable As frmExtraDetailAdd.enumFORMTYPE, sType As String, sCaption As String) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        ' With a Nothing connection the command is built without one, ExecuteScalar throws
        ' InvalidOperationException, the Catch logs it and the function returns False.
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbExtraDetailFieldAdd = dbExtraDetailFieldAdd(myConnection, Whichtable, sType, sCaption)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Looks up one setting by key on the caller's connection and converts the first column of the
    ''' first row to Boolean.
    ''' </summary>
    Public Shared Function dbGetSettingBoolean(ByRef objDBConn As SqlClient.SqlConnection, sKey As String) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spGetSetting_Boolean", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@Key", SqlDbType.NVarChar)
        objSQLParameter.Value = sKey
        objSQLCommand.Parameters.Add(objSQLParameter)
        ' The conversion is late-bound. Nothing from an empty result becomes False, and a bit or
        ' number converts by value, so 0 gives False and 1 gives True. A DBNull throws
        ' InvalidCastException, which the wrapper logs before returning False.
        Return (objSQLCommand.ExecuteScalar())
    End Function
    Public Shared Function dbGetSettingBoolean(sKey As String) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            ' A missing key and a failed lookup both end as False, so callers cannot tell them
            ' apart from the result alone.
            dbGetSettingBoolean = dbGetSettingBoolean(myConnection, sKey)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Same lookup as the Boolean version but against the string setting procedure.
    ''' </summary>
    Public Shared Function dbGetSettingString(ByRef objDBConn As SqlClient.SqlConnection, sKey As String) As String

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spGetSetting_String", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@Key", SqlDbType.NVarChar)
        objSQLParameter.Value = sKey
        objSQLCommand.Parameters.Add(objSQLParameter)
        ' An empty result returns Nothing, so callers should expect Nothing for a key with no row
        ' as well as for a logged failure.
        Return (objSQLCommand.ExecuteScalar())
    End Function
    Public Shared Function dbGetSettingString(sKey As String) As String
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbGetSettingString = dbGetSettingString(myConnection, sKey)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Builds a new list of field definitions for the chosen table, one entry per row, in the order
    ''' the reader returns them. An empty result gives an empty list, while a failure caught by the
    ''' wrapper gives Nothing.
    ''' </summary>
    Public Shared Function dbGetExtraDetailFields(ByRef objDBConn As SqlClient.SqlConnection, _
                                           Whichtable As frmExtraDetailAdd.enumFORMTYPE) As List(Of clsExtraDetailField)


        Dim objDataReader As SqlClient.SqlDataReader
        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objExtraDetailField As clsExtraDetailField
        Dim objExtraDetailFields As List(Of clsExtraDetailField)

        If Whichtable = frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT Then
            objSQLCommand = New SqlClient.SqlCommand("spGetClientExtraDetailFields", objDBConn)
        Else
            objSQLCommand = New SqlClient.SqlCommand("spGetMatterExtraDetailFields", objDBConn)
        End If
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objExtraDetailFields = New List(Of clsExtraDetailField)
        objDataReader = objSQLCommand.ExecuteReader()
        Do While objDataReader.Read()
            objExtraDetailField = New clsExtraDetailField


            ' IIf evaluates both branches, so Item is read even for a NULL column; that read just
            ' yields DBNull. Nothing is assigned in its place, which becomes the default of the
            ' field's type.
            objExtraDetailField.lID = IIf(
                objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) = False, _
                objDataReader.Item("ID"), Nothing)

            ' This overload reads a column named FieldType into sFieldType. GetOrdinal throws
            ' IndexOutOfRangeException when the result set has no column of that name, and the
            ' wrapper logs that and returns Nothing.
            objExtraDetailField.sFieldType = IIf(
               objDataReader.IsDBNull(objDataReader.GetOrdinal("FieldType")) = False, _
               objDataReader.Item("FieldType"), Nothing)

            objExtraDetailField.sCaption = IIf(
               objDataReader.IsDBNull(objDataReader.GetOrdinal("Caption")) = False, _
               objDataReader.Item("Caption"), Nothing)

            objExtraDetailFields.Add(objExtraDetailField)
        Loop

        ' The reader must be closed before another command can run on the same connection, which
        ' matters when a caller reuses the connection it passed in.
        objDataReader.Close()
        objDataReader = Nothing

        Return (objExtraDetailFields)
    End Function
    Public Shared Function dbGetExtraDetailFields(Whichtable As frmExtraDetailAdd.enumFORMTYPE) As List(Of clsExtraDetailField)
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        ' The Nothing check only logs; the later ExecuteReader on a connectionless command throws,
        ' and that is logged too.
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbGetExtraDetailFields = dbGetExtraDetailFields(myConnection, Whichtable)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try

    End Function
    ''' <summary>
    ''' Runs the same procedures and loop as dbGetExtraDetailFields. The two differ only in which
    ''' column and field carry the field's type.
    ''' </summary>
    Public Shared Function dbExtraFieldsLoad(ByRef objDBConn As SqlClient.SqlConnection, _
                                             Whichtable As frmExtraDetailAdd.enumFORMTYPE) As List(Of clsExtraDetailField)


        Dim objDataReader As SqlClient.SqlDataReader
        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objExtraDetailField As clsExtraDetailField
        Dim objExtraDetailFields As List(Of clsExtraDetailField)

        If Whichtable = frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT Then
            objSQLCommand = New SqlClient.SqlCommand("spGetClientExtraDetailFields", objDBConn)
        Else
            objSQLCommand = New SqlClient.SqlCommand("spGetMatterExtraDetailFields", objDBConn)
        End If
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objExtraDetailFields = New List(Of clsExtraDetailField)
        objDataReader = objSQLCommand.ExecuteReader()
        Do While objDataReader.Read()
            objExtraDetailField = New clsExtraDetailField


            objExtraDetailField.lID = IIf(
                objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) = False, _
                objDataReader.Item("ID"), Nothing)

            ' This overload reads a column named Type into sType, whereas dbGetExtraDetailFields
            ' reads FieldType into sFieldType. A result set without a Type column makes GetOrdinal
            ' throw, and the wrapper logs that and returns Nothing.
            objExtraDetailField.sType = IIf(
               objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) = False, _
               objDataReader.Item("Type"), Nothing)

            objExtraDetailField.sCaption = IIf(
               objDataReader.IsDBNull(objDataReader.GetOrdinal("Caption")) = False, _
               objDataReader.Item("Caption"), Nothing)

            objExtraDetailFields.Add(objExtraDetailField)
        Loop

        ' Closing here frees the caller's connection for its next command.
        objDataReader.Close()
        objDataReader = Nothing

        Return (objExtraDetailFields)
    End Function
    Public Shared Function dbExtraFieldsLoad(Whichtable As frmExtraDetailAdd.enumFORMTYPE) As List(Of clsExtraDetailField)
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbExtraFieldsLoad = dbExtraFieldsLoad(myConnection, Whichtable)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try

    End Function
    ''' <summary>
    ''' Sends the client key and the wanted archive flag as a Bit. ByRef sClient is never assigned,
    ''' so the caller's variable is unchanged.
    ''' </summary>
    Public Shared Function dbClientSetArchiveStatus(ByRef objDBConn As SqlClient.SqlConnection, _
                                            ByRef sClient As String, bArchiveStatus As Boolean) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spClientSetArchiveStatus", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@Client", SqlDbType.NVarChar)
        objSQLParameter.Value = sClient
        objSQLCommand.Parameters.Add(objSQLParameter)

        objSQLParameter = New SqlClient.SqlParameter("@SetArchiveStatus", SqlDbType.Bit)
        objSQLParameter.Value = bArchiveStatus
        objSQLCommand.Parameters.Add(objSQLParameter)

        ' As with the field add, True means the procedure returned at least one row, whatever that
        ' row holds.
        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function
    ''' <summary>
    ''' Opens its own connection for a single archive update and closes it afterwards; a failure is
    ''' logged and gives False.
    ''' </summary>
    Public Shared Function dbClientSetArchiveStatus(ByRef sClient As String, bArchiveStatus As Boolean) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbClientSetArchiveStatus = dbClientSetArchiveStatus(myConnection, sClient, bArchiveStatus)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function
    Public Shared Function dbMatterSetArchiveStatus(ByRef objDBConn As SqlClient.SqlConnection, _
                                                    ByRef sMatter As String, bArchiveStatus As Boolean) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spMatterSetArchiveStatus", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@Matter", SqlDbType.NVarChar)
        objSQLParameter.Value = sMatter
        objSQLCommand.Parameters.Add(objSQLParameter)

        objSQLParameter = New SqlClient.SqlParameter("@SetArchiveStatus", SqlDbType.Bit)
        objSQLParameter.Value = bArchiveStatus
        objSQLCommand.Parameters.Add(objSQLParameter)

        ' True means the procedure returned at least one row.
        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function
    Public Shared Function dbMatterSetArchiveStatus(ByRef sMatter As String, bArchiveStatus As Boolean) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbMatterSetArchiveStatus = dbMatterSetArchiveStatus(myConnection, sMatter, bArchiveStatus)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Asks the procedure to add the extra-details record for one client; the result follows the
    ''' same row rule as the other ExecuteScalar methods.
    ''' </summary>
    Public Shared Function dbClientExtraDetailsRecAdd(ByRef objDBConn As SqlClient.SqlConnection, _
                                                ByRef sClient As String) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spClientExtraDetailsRecAdd", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@Client", SqlDbType.NVarChar)
        objSQLParameter.Value = sClient
        objSQLCommand.Parameters.Add(objSQLParameter)

        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function
    ''' <summary>
    ''' The wrapper keeps the ByRef signature, but sClient is only passed along and never
    ''' reassigned.
    ''' </summary>
    Public Shared Function dbClientExtraDetailsRecAdd(ByRef sClient As String) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbClientExtraDetailsRecAdd = dbClientExtraDetailsRecAdd(myConnection, sClient)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Deletes one client field definition by its identifier.
    ''' </summary>
    Public Shared Function dbClientExtraDetailFieldDelete(ByRef objDBConn As SqlClient.SqlConnection, _
                                                      ByRef lID As Long) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spClientExtraDetailFieldDelete", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        ' The Long is sent as a SQL Int, so it must lie within the 32-bit range. A larger value
        ' fails when the command executes, and the wrapper logs it and returns False.
        objSQLParameter = New SqlClient.SqlParameter("@ID", SqlDbType.Int)
        objSQLParameter.Value = lID
        objSQLCommand.Parameters.Add(objSQLParameter)

        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function
    ''' <summary>
    ''' ByRef lID is only read, so the caller's value is not changed.
    ''' </summary>
    Public Shared Function dbClientExtraDetailFieldDelete(ByRef lID As Long) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbClientExtraDetailFieldDelete = dbClientExtraDetailFieldDelete(myConnection, lID)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' The matter counterpart of dbClientExtraDetailsRecAdd.
    ''' </summary>
    Public Shared Function dbMatterExtraDetailsRecAdd(ByRef objDBConn As SqlClient.SqlConnection, _
                                                ByRef sMatter As String) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spMatterExtraDetailsRecAdd", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@Matter", SqlDbType.NVarChar)
        objSQLParameter.Value = sMatter
        objSQLCommand.Parameters.Add(objSQLParameter)

        ' True means at least one row came back.
        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function
    Public Shared Function dbMatterExtraDetailsRecAdd(ByRef sMatter As String) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbMatterExtraDetailsRecAdd = dbMatterExtraDetailsRecAdd(myConnection, sMatter)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Deletes one matter field definition by identifier; the same 32-bit limit applies to lID
    ''' because the parameter is Int.
    ''' </summary>
    Public Shared Function dbMatterExtraDetailFieldDelete(ByRef objDBConn As SqlClient.SqlConnection, _
                                                            ByRef lID As Long) As Boolean

        Dim objSQLCommand As SqlClient.SqlCommand
        Dim objSQLParameter As SqlClient.SqlParameter

        objSQLCommand = New SqlClient.SqlCommand("spMatterExtraDetailFieldDelete", objDBConn)
        objSQLCommand.CommandType = CommandType.StoredProcedure

        objSQLParameter = New SqlClient.SqlParameter("@ID", SqlDbType.Int)
        objSQLParameter.Value = lID
        objSQLCommand.Parameters.Add(objSQLParameter)

        If objSQLCommand.ExecuteScalar() Is Nothing Then
            Return (False)
        Else
            Return (True)
        End If
    End Function
    ''' <summary>
    ''' A failure, including an out-of-range identifier, is logged and gives False.
    ''' </summary>
    Public Shared Function dbMatterExtraDetailFieldDelete(ByRef lID As Long) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            dbMatterExtraDetailFieldDelete = dbMatterExtraDetailFieldDelete(myConnection, lID)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Returns one figure from the ledger card procedure. Filters are added only when supplied, so
    ''' the procedure uses its own defaults for the rest.
    ''' </summary>
    Public Shared Function dbLedgerCard(ByRef objDBConn As SqlClient.SqlConnection, _
                                        sClient As String, _
                                        sMatter As String, _
                                        sOurRef As String, _
                                        dAsAt As DateTime, _
                                        bSuppressAllocated As Boolean) As Long
        Dim objReports As SqlClient.SqlCommand
        Dim sqlParam As SqlClient.SqlParameter

        objReports = New SqlClient.SqlCommand("dbo.spLedgerCard", objDBConn)
        objReports.CommandType = CommandType.StoredProcedure
        'allow timeout to be unlimited as reports when printing whole firm takes longer than 30 seconds
        objReports.CommandTimeout = 0

        ' In Visual Basic, comparing a String with Nothing treats Nothing and the empty string as
        ' equal, so both omit the client filter. For example, "" and Nothing behave alike.
        If sClient <> Nothing Then
            sqlParam = New SqlClient.SqlParameter("@Client", SqlDbType.NVarChar)
            sqlParam.Value = sClient
            objReports.Parameters.Add(sqlParam)
        End If

        If sMatter <> Nothing Then
            sqlParam = New SqlClient.SqlParameter("@Matter", SqlDbType.NVarChar)
            sqlParam.Value = sMatter
            objReports.Parameters.Add(sqlParam)
        End If

        ' The reference goes to the procedure as @POurRef, not as @OurRef.
        If sOurRef <> Nothing Then
            sqlParam = New SqlClient.SqlParameter("@POurRef", SqlDbType.NVarChar)
            sqlParam.Value = sOurRef
            objReports.Parameters.Add(sqlParam)
        End If

        ' False is never sent. The parameter is added only when suppression is wanted, and
        ' otherwise the procedure's default applies.
        If bSuppressAllocated = True Then
            sqlParam = New SqlClient.SqlParameter("@SuppressAllocated", SqlDbType.Bit)
            sqlParam.Value = bSuppressAllocated
            objReports.Parameters.Add(sqlParam)
        End If

        ' The as-at value is the only parameter that is always sent.
        sqlParam = New SqlClient.SqlParameter("@dAsAt", SqlDbType.DateTime)
        sqlParam.Value = dAsAt
        objReports.Parameters.Add(sqlParam)

        ' The scalar converts to Long, so Nothing from an empty result becomes 0. A value that
        ' cannot convert throws InvalidCastException.
        dbLedgerCard = (objReports.ExecuteScalar())

    End Function
    ''' <summary>
    ''' This wrapper has no Catch. Any exception reaches the caller unlogged, including the one raised
    ''' when OpenDBConn returns Nothing, and Close is always attempted.
    ''' </summary>
    Public Shared Function dbLedgerCard(sClient As String, sMatter As String, sOurRef As String, dAsAt As DateTime, bSuppressAllocated As Boolean) As Long
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            ' Any exception from the delegated call passes through the Finally, so callers must
            ' handle it themselves.
            dbLedgerCard = dbLedgerCard(myConnection, sClient, sMatter, sOurRef, dAsAt, bSuppressAllocated)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Returns one figure from the client bank ledger procedure. No CommandTimeout is set, so the
    ''' default 30 seconds applies here, whereas dbLedgerCard sets it to 0.
    ''' </summary>
    Public Shared Function dbClientBankLedger(ByRef objDBConn As SqlClient.SqlConnection, _
                                        sClient As String, _
                                        sMatter As String, _
                                        sDateFrom As String, _
                                        dTo As Date) As Long
        Dim objReports As SqlClient.SqlCommand
        Dim sqlParam As SqlClient.SqlParameter
        Dim dFrom As Date

        objReports = New SqlClient.SqlCommand("spClientBankLedger", objDBConn)
        objReports.CommandType = CommandType.StoredProcedure

        ' An empty or Nothing client or matter omits that filter, under the same String-to-Nothing
        ' rule as dbLedgerCard.
        If sClient <> Nothing Then
            sqlParam = New SqlClient.SqlParameter("@Client", SqlDbType.NVarChar)
            sqlParam.Value = sClient
            objReports.Parameters.Add(sqlParam)
        End If

        If sMatter <> Nothing Then
            sqlParam = New SqlClient.SqlParameter("@Matter", SqlDbType.NVarChar)
            sqlParam.Value = sMatter
            objReports.Parameters.Add(sqlParam)
        End If

        If sDateFrom <> Nothing Then
            ' CDate parses the text with the current culture's date rules, so the same string can
            ' give different dates on machines with different regional settings.
            dFrom = CDate(sDateFrom)
            sqlParam = New SqlClient.SqlParameter("@dFrom", SqlDbType.DateTime)
            sqlParam.Value = dFrom
            objReports.Parameters.Add(sqlParam)
        End If

        ' The end point is always sent, even when no start is given.
        sqlParam = New SqlClient.SqlParameter("@dTo", SqlDbType.DateTime)
        sqlParam.Value = dTo
        objReports.Parameters.Add(sqlParam)

        ' Nothing from an empty result converts to 0. A NULL first column raises
        ' InvalidCastException, which the wrapper logs and returns 0.
        dbClientBankLedger = (objReports.ExecuteScalar())
    End Function
    ''' <summary>
    ''' Any failure, including an unparseable sDateFrom, is logged and the
    ''' function returns 0.
    ''' </summary>
    Public Shared Function dbClientBankLedger(sClient As String, sMatter As String, sDateFrom As String, dTo As Date) As Long
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            ' Callers receive 0 both for a genuine zero figure and for any logged failure.
            dbClientBankLedger = dbClientBankLedger(myConnection, sClient, sMatter, sDateFrom, dTo)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' This has the same shape as dbReportLoad: failures are logged and the function
    ''' returns False.
    ''' </summary>
    Public Shared Function dbReportPrep(objReportParameters As clsReportParameters) As Boolean
        Dim myConnection As SqlClient.SqlConnection = OpenDBConn()
        If myConnection Is Nothing Then LogError("Database connection not available")
        Try
            ' Delegates to the connection-taking dbReportPrep overload; the connection is closed
            ' afterwards whether that call succeeds or not.
            dbReportPrep = dbReportPrep(myConnection, objReportParameters)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try
                myConnection.Close()
            Catch ex As Exception
            Finally
                myConnection = Nothing
            End Try
        End Try

    End Function

End Class
