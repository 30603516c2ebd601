' Wraps stored procedures and ad hoc SQL on the application database in shared functions of the
' DataAccess partial class. It covers cancelling and processing recurring transactions, storing
' the licence and registration, web users, generic query helpers, a split VAT total, and lists of
' sale invoices and receipts for allocation. Most operations come as a pair: one overload runs a
' single command on a connection the caller has already opened, and a second gets its own
' connection from OpenDBConn and passes it to the first. Some of the connection-creating overloads
' close that connection in a Finally block and log failures through General.LogError, while others
' return straight from the delegated call. Scalar results reach the caller through implicit
' conversion to the declared return type, and reader-based methods map each row into
' clsSaleInvoice or clsSaleRecipt objects, replacing database nulls with fixed defaults.
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common

Partial Public Class DataAccess

    ''' <summary>
    ''' Gets a connection from OpenDBConn and returns whatever the overload taking a connection and
    ''' an ID returns, with no Try block, so exceptions from that call reach the caller.
    ''' </summary>
    Public Shared Function dbRecurringJournalTransactionCancel(lID As Long) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbRecurringJournalTransactionCancel(objDBConn, lID)
    End Function
    ''' <summary>
    ''' Runs the parameterless procedure on the caller's open connection. ExecuteScalar yields the
    ''' first column of the first row, which is converted to Boolean on return: a non-zero number
    ''' gives True, zero gives False, and no rows at all (Nothing) gives False.
    ''' </summary>
    Public Shared Function dbApplyRecurringChequePaymentsDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim objCommand As SqlCommand

        objCommand = New SqlCommand("spApplyRecurringChequePaymentsDue", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Owns its connection for the whole call: it opens one, delegates to the overload above, and
    ''' closes it in Finally whether or not the call succeeded.
    ''' </summary>
    Public Shared Function dbApplyRecurringChequePaymentsDue() As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            ' Assigning to the function name sets the result while still letting Finally run; if
            ' the call throws, the name is never assigned and the function returns its default,
            ' False, after the exception is logged.
            dbApplyRecurringChequePaymentsDue = dbApplyRecurringChequePaymentsDue(objDBConn)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                ' Errors raised while closing are swallowed, so they cannot replace the result or
                ' the exception already logged.
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Same shape as dbApplyRecurringChequePaymentsDue but runs spCalcRecurringChequePaymentsDue;
    ''' the scalar result converts to Boolean the same way, so zero or no row gives False.
    ''' </summary>
    Public Shared Function dbCalcRecurringChequePaymentsDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim objCommand As SqlCommand

        objCommand = New SqlCommand("spCalcRecurringChequePaymentsDue", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Opens, delegates and closes like the apply wrapper; an exception is logged and leaves the
    ''' result False.
    ''' </summary>
    Public Shared Function dbCalcRecurringChequePaymentsDue() As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbCalcRecurringChequePaymentsDue = dbCalcRecurringChequePaymentsDue(objDBConn)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Cancels one recurring cheque payment transaction by ID on the caller's connection and
    ''' converts the procedure's scalar result to Boolean.
    ''' </summary>
    Public Shared Function dbRecurringChequePaymentTransactionCancel(ByRef objDBConn As SqlConnection, lID As Long) As Boolean
        Dim objCommand As SqlCommand
        Dim ParameterID As SqlParameter

        objCommand = New SqlCommand("spRecurringChequePaymentTransactionCancel", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        ' The ID is sent as a 32-bit SQL int, so lID must lie within the Int32 range even though
        ' it is declared Long; 42 is sent as 42, while 2147483648 cannot be converted when the
        ' command executes.
        ParameterID = New SqlParameter("@ID", SqlDbType.Int)
        ParameterID.Value = lID
        objCommand.Parameters.Add(ParameterID)

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Returns the connection-taking overload's result directly, with no Try block, so exceptions
    ''' reach the caller.
    ''' </summary>
    Public Shared Function dbRecurringChequePaymentTransactionCancel(lID As Long) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbRecurringChequePaymentTransactionCancel(objDBConn, lID)
    End Function
    ''' <summary>
    ''' Cancels one recurring purchase transaction by ID, following the same steps as the
    ''' cheque-payment cancel.
    ''' </summary>
    Public Shared Function dbRecurringPurchaseTransactionCancel(ByRef objDBConn As SqlConnection, lID As Long) As Boolean
        Dim objCommand As SqlCommand
        Dim ParameterID As SqlParameter

        objCommand = New SqlCommand("spRecurringPurchaseTransactionCancel", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        ' The same Int32 range rule applies to lID here.
        ParameterID = New SqlParameter("@ID", SqlDbType.Int)
        ParameterID.Value = lID
        objCommand.Parameters.Add(ParameterID)

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Gets a connection from OpenDBConn and returns the overload's result directly.
    ''' </summary>
    Public Shared Function dbRecurringPurchaseTransactionCancel(lID As Long) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbRecurringPurchaseTransactionCancel(objDBConn, lID)
    End Function
    ''' <summary>
    ''' Reads the stored licence as one serialized string, parses it as XML, and lets objLicence
    ''' populate itself from that document; the Boolean returned is whatever clsLicence.DeSerialize
    ''' reports.
    ''' </summary>
    Public Shared Function dbLicenceLoad(ByRef objDBConn As SqlConnection, ByRef objLicence As clsLicence) As Boolean
        Dim objCommand As SqlCommand
        Dim sSerializedLicence As String
        Dim xmlDoc As Xml.XmlDocument

        objCommand = New SqlCommand("spLicenceLoad", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        ' The first column of the first row is implicitly converted to String before parsing.
        sSerializedLicence = objCommand.ExecuteScalar

        xmlDoc = New Xml.XmlDocument
        ' LoadXml throws an XmlException when the text is not well-formed XML, and nothing here
        ' catches it.
        xmlDoc.LoadXml(sSerializedLicence)
        Return objLicence.DeSerialize(xmlDoc)
    End Function
    ''' <summary>
    ''' Opens a connection and returns the load result from the overload above.
    ''' </summary>
    Public Shared Function dbLicenceLoad(ByRef objLicence As clsLicence) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbLicenceLoad(objDBConn, objLicence)
    End Function
    Public Shared Function dbLicenceSave(ByRef objDBConn As SqlConnection, ByRef objLicence As clsLicence) As Boolean
        Dim objCommand As SqlCommand
        Dim Parameter As SqlParameter

        objCommand = New SqlCommand("spLicenceSave", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Parameter = New SqlParameter("@Licence", SqlDbType.NVarChar)
        ' The parameter has no explicit size, so SqlParameter infers it from the length of the
        ' serialized string.
        Parameter.Value = objLicence.Serialize()
        objCommand.Parameters.Add(Parameter)

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Opens a connection and returns the save result from the overload above.
    ''' </summary>
    Public Shared Function dbLicenceSave(ByRef objLicence As clsLicence) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbLicenceSave(objDBConn, objLicence)
    End Function
    ''' <summary>
    ''' Loads the registration the same way as dbLicenceLoad, but skips parsing when the procedure
    ''' returns no text.
    ''' </summary>
    Public Shared Function dbRegistrationLoad(ByRef objDBConn As SqlConnection, ByRef objRegistration As clsRegistration) As Boolean
        Dim objCommand As SqlCommand
        Dim sSerializedRegistration As String
        Dim xmlDoc As Xml.XmlDocument

        objCommand = New SqlCommand("spRegistrationLoad", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        sSerializedRegistration = objCommand.ExecuteScalar

        ' In Visual Basic, comparing a string with = to Nothing matches both Nothing and the empty
        ' string, so either one skips the XML step. The function then falls through, returns the
        ' default False, and leaves objRegistration untouched.
        If Not sSerializedRegistration = Nothing Then
            xmlDoc = New Xml.XmlDocument
            xmlDoc.LoadXml(sSerializedRegistration)
            Return objRegistration.DeSerialize(xmlDoc)
        End If

    End Function
    ''' <summary>
    ''' Opens a connection and returns the load result from the overload above.
    ''' </summary>
    Public Shared Function dbRegistrationLoad(ByRef objRegistration As clsRegistration) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbRegistrationLoad(objDBConn, objRegistration)
    End Function
    ''' <summary>
    ''' Saves the registration as its full serialized form plus six individual fields (practice
    ''' name, four address lines and VAT number), each sent as its own NVarChar parameter.
    ''' </summary>
    Public Shared Function dbRegistrationSave(ByRef objDBConn As SqlConnection, ByRef objRegistration As clsRegistration) As Boolean
        Dim objCommand As SqlCommand
        Dim Parameter As SqlParameter

        objCommand = New SqlCommand("spRegistrationSave", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Parameter = New SqlParameter("@Registration", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.Serialize()
        objCommand.Parameters.Add(Parameter)

        ' For a stored procedure, parameters are matched by name, so each name must match one
        ' declared by spRegistrationSave.
        Parameter = New SqlParameter("@PracticeName", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.sPracticeName
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@Address1", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.sAddress1
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@Address2", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.sAddress2
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@Address3", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.sAddress3
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@Address4", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.sAddress4
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@VatNo", SqlDbType.NVarChar)
        Parameter.Value = objRegistration.sVatNo
        objCommand.Parameters.Add(Parameter)

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Opens a connection and returns the save result from the overload above.
    ''' </summary>
    Public Shared Function dbRegistrationSave(ByRef objRegistration As clsRegistration) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbRegistrationSave(objDBConn, objRegistration)
    End Function
    ''' <summary>
    ''' Counts users with inline SQL rather than a stored procedure; COUNT(UserID) skips rows whose
    ''' UserID is null, and the scalar is converted to Long.
    ''' </summary>
    Public Shared Function dbGetUserCount(ByRef objDBConn As SqlConnection, bBrowsers As Boolean) As Long
        Dim objCommand As SqlCommand

        objCommand = New SqlCommand("SELECT COUNT(UserID) FROM dbo.Users", objDBConn)
        ' When bBrowsers is True, the filter is appended to the base text so only rows with
        ' Browser equal to 1 are counted; ISNULL maps a null Browser to 0, so those rows are
        ' excluded. For example, Browser values 1, 0, NULL and 1 give a count of 2.
        If bBrowsers Then objCommand.CommandText &= " WHERE ISNULL(Browser, 0 ) = 1"
        objCommand.CommandType = CommandType.Text

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Opens a connection and returns the count from the overload above.
    ''' </summary>
    Public Shared Function dbGetUserCount(bBrowsers As Boolean) As Long
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbGetUserCount(objDBConn, bBrowsers)
    End Function
    ''' <summary>
    ''' Passes a user ID and a permissions string to spWebSetPermissions as two NVarChar parameters;
    ''' the scalar result converts to Boolean.
    ''' </summary>
    Public Shared Function dbWebSetPermissions(ByRef objDBConn As SqlConnection, sUserID As String, sPermissions As String) As Boolean
        Dim objCommand As SqlCommand
        Dim Parameter As SqlParameter

        objCommand = New SqlCommand("spWebSetPermissions", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Parameter = New SqlParameter("@UserID", SqlDbType.NVarChar)
        Parameter.Value = sUserID
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@Permissions", SqlDbType.NVarChar)
        Parameter.Value = sPermissions
        objCommand.Parameters.Add(Parameter)

        Return objCommand.ExecuteScalar

    End Function
    ''' <summary>
    ''' Opens a connection and returns the result of the overload above.
    ''' </summary>
    Public Shared Function dbWebSetPermissions(sUserID As String, sPermissions As String) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbWebSetPermissions(objDBConn, sUserID, sPermissions)
    End Function
    ''' <summary>
    ''' Runs spWebClearUsers with no parameters and converts its scalar result to Boolean.
    ''' </summary>
    Public Shared Function dbWebClearUsers(ByRef objDBConn As SqlConnection) As Boolean
        Dim objCommand As SqlCommand

        objCommand = New SqlCommand("spWebClearUsers", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Return objCommand.ExecuteScalar

    End Function
    ''' <summary>
    ''' Opens a connection and returns the result of the overload above.
    ''' </summary>
    Public Shared Function dbWebClearUsers() As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Return dbWebClearUsers(objDBConn)
    End Function
    ''' <summary>
    ''' Executes arbitrary SQL text on the caller's connection. ExecuteNonQuery returns the number
    ''' of affected rows, which becomes Boolean: 3 rows gives True, 0 gives False, and the -1
    ''' returned for statements such as DDL also gives True.
    ''' </summary>
    Public Shared Function dbRunSQL(ByRef objDBConn As SqlConnection, sSQL As String) As Boolean
        Dim objCommand As SqlCommand

        objCommand = New SqlCommand(sSQL, objDBConn)
        objCommand.CommandType = CommandType.Text

        Return objCommand.ExecuteNonQuery
    End Function
    ''' <summary>
    ''' The Catch block here is empty, so any failure returns False without logging; the connection
    ''' is still closed in Finally.
    ''' </summary>
    Public Shared Function dbRunSQL(sSQL As String) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbRunSQL = dbRunSQL(objDBConn, sSQL)
        Catch ex As Exception

        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Returns the first column of the first row from arbitrary SQL, converted to String; a query
    ''' with no rows gives Nothing.
    ''' </summary>
    Public Shared Function dbRunScalarQuery(ByRef objDBConn As SqlConnection, sSQL As String) As String
        Dim objCommand As SqlCommand

        objCommand = New SqlCommand(sSQL, objDBConn)
        objCommand.CommandType = CommandType.Text

        Return objCommand.ExecuteScalar
    End Function
    ''' <summary>
    ''' Errors are swallowed without logging, so a failed query and an empty result both come back
    ''' as Nothing.
    ''' </summary>
    Public Shared Function dbRunScalarQuery(sSQL As String) As String
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbRunScalarQuery = dbRunScalarQuery(objDBConn, sSQL)
        Catch ex As Exception

        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Fills a new DataSet from arbitrary SQL, with one DataTable for each result set the command
    ''' returns. Any exception, such as a syntax error, is caught and turned into Nothing, so
    ''' callers must test for Nothing instead of catching.
    ''' </summary>
    Public Shared Function dbRunQuery(ByRef objDBConn As SqlConnection, sSQL As String) As DataSet
        Dim objCommand As SqlCommand
        Dim objDataAdapter As SqlDataAdapter
        Dim objDataSet As DataSet

        Try
            objCommand = New SqlCommand(sSQL, objDBConn)
            objCommand.CommandType = CommandType.Text
            objDataAdapter = New SqlDataAdapter(objCommand)
            objDataSet = New DataSet()
            ' Fill uses the connection in whatever state it is given; if the connection is closed,
            ' Fill opens it and closes it again afterwards.
            objDataAdapter.Fill(objDataSet)
            Return objDataSet
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The inner overload already maps query errors to Nothing, so this Catch covers failures
    ''' outside that method; the connection is closed either way.
    ''' </summary>
    Public Shared Function dbRunQuery(sSQL As String) As DataSet
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbRunQuery = dbRunQuery(objDBConn, sSQL)
        Catch ex As Exception
            dbRunQuery = Nothing
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Asks spGetSplitVatTotal for a total built from two text parameters and returns it as a
    ''' Double.
    ''' </summary>
    Public Shared Function dbGetSplitVatTotal(ByRef objDBConn As SqlConnection, sVatCodeSplit As String, sVatAmountSplit As String) As Double
        Dim objCommand As SqlCommand
        Dim Parameter As SqlParameter

        objCommand = New SqlCommand("spGetSplitVatTotal", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Parameter = New SqlParameter("@VatCodeSplit", SqlDbType.NVarChar)
        Parameter.Value = sVatCodeSplit
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@VatAmountSplit", SqlDbType.NVarChar)
        Parameter.Value = sVatAmountSplit
        objCommand.Parameters.Add(Parameter)

        ' If execution fails, the exception is discarded and the function returns 0, the Double
        ' default; the command is disposed in both cases.
        Try
            Return objCommand.ExecuteScalar
        Catch ex As Exception
            'fail quietly
        Finally
            objCommand.Dispose()
        End Try
    End Function
    Public Shared Function dbGetSplitVatTotal(sVatCodeSplit As String, sVatAmountSplit As String) As Double
        Dim objDBConn As SqlConnection

        'get an open db connection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            ' Errors from the procedure itself are absorbed by the inner overload, so the value
            ' here is either the total or 0.
            dbGetSplitVatTotal = dbGetSplitVatTotal(objDBConn, sVatCodeSplit, sVatAmountSplit)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Lists unallocated sale invoices for one client and matter, building a clsSaleInvoice for
    ''' each row returned by spGetUnallocatedSaleInvoices.
    ''' </summary>
    Public Shared Function dbGetUnallocatedSalesInvoices(ByRef objDBConn As SqlConnection, ByRef sClient As String, ByRef sMatter As String) As List(Of clsSaleInvoice)
        Dim objCommand As SqlCommand
        Dim objDataReader As SqlDataReader
        Dim ObjSaleInvoice As clsSaleInvoice
        Dim lstSaleInvoices As New List(Of clsSaleInvoice)
        Dim Parameter As SqlParameter
        Dim iOffset As Integer


        objCommand = New SqlCommand("spGetUnallocatedSaleInvoices", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        Parameter = New SqlParameter("@CLIENT", SqlDbType.NVarChar)
        Parameter.Value = sClient
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@MATTER", SqlDbType.NVarChar)
        Parameter.Value = sMatter
        objCommand.Parameters.Add(Parameter)

        ' Unless multiple active result sets are enabled, the open reader keeps objDBConn busy, so
        ' no other command can run on it until the reader is closed below.
        objDataReader = objCommand.ExecuteReader()


        Do While objDataReader.Read

            ObjSaleInvoice = New clsSaleInvoice

            ' Client and Matter are copied from the arguments rather than read from the row, so
            ' every invoice in the list carries the filter values.
            ObjSaleInvoice.Client = sClient
            ObjSaleInvoice.Matter = sMatter

            ' Each column is found by name with GetOrdinal, which throws if the procedure does not
            ' return that column. A null value is replaced by a default (0, Nothing, an empty
            ' string or 0.0) instead of being assigned.
            iOffset = objDataReader.GetOrdinal("NUMBER")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.Number = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.Number = 0
            End If

            iOffset = objDataReader.GetOrdinal("DATE")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.TransDate = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.TransDate = Nothing
            End If

            iOffset = objDataReader.GetOrdinal("REFNO")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.InvoiceNo = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.InvoiceNo = ""
            End If

            iOffset = objDataReader.GetOrdinal("TOTALAMOUNT")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.TotalAmount = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.TotalAmount = 0.0
            End If

            iOffset = objDataReader.GetOrdinal("ALLOCATED")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.Allocated = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.Allocated = 0.0
            End If

            lstSaleInvoices.Add(ObjSaleInvoice)
        Loop

        ' Closing the reader frees the connection for further commands.
        objDataReader.Close()
        objDataReader = Nothing

        Return lstSaleInvoices
    End Function
    ''' <summary>
    ''' Opens its own connection, calls dbGetUnallocatedSalesInvoices, and closes the connection. On
    ''' error it logs and returns Nothing rather than an empty list.
    ''' </summary>
    Public Shared Function dbGetUnallocatedSaleInvoices(ByRef sClient As String, ByRef sMatter As String) As List(Of clsSaleInvoice)
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbGetUnallocatedSaleInvoices = dbGetUnallocatedSalesInvoices(objDBConn, sClient, sMatter)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Lists unallocated sale receipts for a date range, client and matter. Unlike the invoice
    ''' lists, client, matter and type are read from each row.
    ''' </summary>
    Public Shared Function dbGetUnallocatedSalesRecipts(ByRef objDBConn As SqlConnection, ByRef dFromDate As Date, ByRef dToDate As Date, ByRef sClient As String, ByRef sMatter As String) As List(Of clsSaleRecipt)
        Dim objCommand As SqlCommand
        Dim objDataReader As SqlDataReader
        Dim ObjSaleRecipt As clsSaleRecipt
        Dim lstSaleRecipts As New List(Of clsSaleRecipt)
        Dim Parameter As SqlParameter
        Dim iOffset As Integer

        objCommand = New SqlCommand("spGetUnallocatedSaleRecipts", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        ' Both bounds are sent as SQL DateTime values; how they limit the rows is decided inside
        ' the procedure.
        Parameter = New SqlParameter("@FromDate", SqlDbType.DateTime)
        Parameter.Value = dFromDate
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@ToDate", SqlDbType.DateTime)
        Parameter.Value = dToDate
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@CLIENT", SqlDbType.NVarChar)
        Parameter.Value = sClient
        objCommand.Parameters.Add(Parameter)

        Parameter = New SqlParameter("@MATTER", SqlDbType.NVarChar)
        Parameter.Value = sMatter
        objCommand.Parameters.Add(Parameter)

        objDataReader = objCommand.ExecuteReader()


        Do While objDataReader.Read

            ObjSaleRecipt = New clsSaleRecipt

            ' On a receipt, the NUMBER column fills InvoiceNo, and a null becomes 0.
            iOffset = objDataReader.GetOrdinal("NUMBER")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.InvoiceNo = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.InvoiceNo = 0
            End If

            iOffset = objDataReader.GetOrdinal("DATE")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.TransDate = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.TransDate = Nothing
            End If

            ' ACCNO and MATTERNO supply the client and matter, and nulls become empty strings.
            iOffset = objDataReader.GetOrdinal("ACCNO")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.Client = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.Client = ""
            End If

            iOffset = objDataReader.GetOrdinal("MATTERNO")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.Matter = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.Matter = ""
            End If

            iOffset = objDataReader.GetOrdinal("TYPE")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.Type = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.Type = ""
            End If

            iOffset = objDataReader.GetOrdinal("TOTALAMOUNT")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.TotalAmount = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.TotalAmount = 0.0
            End If

            iOffset = objDataReader.GetOrdinal("ALLOCATED")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleRecipt.Allocated = objDataReader.Item(iOffset)
            Else
                ObjSaleRecipt.Allocated = 0.0
            End If

            lstSaleRecipts.Add(ObjSaleRecipt)
        Loop

        objDataReader.Close()
        objDataReader = Nothing

        Return lstSaleRecipts
    End Function
    ''' <summary>
    ''' Lists the sale invoices already allocated to the receipt or payment identified by
    ''' lCashReceiptsPaymentID. Only that ID reaches the procedure; sClient and sMatter are just
    ''' stamped onto each result.
    ''' </summary>
    Public Shared Function dbGetAllocatedSalesInvoices(ByRef objDBConn As SqlConnection, ByRef sClient As String, ByRef sMatter As String, ByRef lCashReceiptsPaymentID As Long) As List(Of clsSaleInvoice)
        Dim objCommand As SqlCommand
        Dim objDataReader As SqlDataReader
        Dim ObjSaleInvoice As clsSaleInvoice
        Dim lstSaleInvoices As New List(Of clsSaleInvoice)
        Dim Parameter As SqlParameter
        Dim iOffset As Integer

        objCommand = New SqlCommand("spGetAllocatedSaleInvoices", objDBConn)
        objCommand.CommandType = CommandType.StoredProcedure

        ' The ID is sent as a 32-bit int, so it must fit the Int32 range.
        Parameter = New SqlParameter("@RECIPTNUMBER", SqlDbType.Int)
        Parameter.Value = lCashReceiptsPaymentID
        objCommand.Parameters.Add(Parameter)

        objDataReader = objCommand.ExecuteReader()


        Do While objDataReader.Read

            ObjSaleInvoice = New clsSaleInvoice

            ObjSaleInvoice.Client = sClient
            ObjSaleInvoice.Matter = sMatter

            iOffset = objDataReader.GetOrdinal("NUMBER")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.Number = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.Number = 0
            End If

            iOffset = objDataReader.GetOrdinal("DATE")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.TransDate = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.TransDate = Nothing
            End If

            iOffset = objDataReader.GetOrdinal("REFNO")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.InvoiceNo = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.InvoiceNo = 0
            End If

            iOffset = objDataReader.GetOrdinal("TOTALAMOUNT")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.TotalAmount = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.TotalAmount = 0.0
            End If

            iOffset = objDataReader.GetOrdinal("ALLOCATED")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.Allocated = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.Allocated = 0.0
            End If

            ' Within these methods, AMOUNTTODEALLOCATE is read only here; a null becomes 0.0.
            iOffset = objDataReader.GetOrdinal("AMOUNTTODEALLOCATE")
            If Not objDataReader.IsDBNull(iOffset) Then
                ObjSaleInvoice.AmountToDeAllocate = objDataReader.Item(iOffset)
            Else
                ObjSaleInvoice.AmountToDeAllocate = 0.0
            End If

            lstSaleInvoices.Add(ObjSaleInvoice)
        Loop

        objDataReader.Close()
        objDataReader = Nothing

        Return lstSaleInvoices
    End Function
    ''' <summary>
    ''' Opens its own connection, calls dbGetAllocatedSalesInvoices, and closes the connection. On
    ''' error it logs and returns Nothing rather than an empty list.
    ''' </summary>
    Public Shared Function dbGetAallocatedSaleInvoices(ByRef sClient As String, ByRef sMatter As String, ByRef lCashReceiptsPaymentID As Long) As List(Of clsSaleInvoice)
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbGetAallocatedSaleInvoices = dbGetAllocatedSalesInvoices(objDBConn, sClient, sMatter, lCashReceiptsPaymentID)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Takes the dates ByVal and forwards them to the ByRef parameters of
    ''' dbGetUnallocatedSalesRecipts, so the caller's date variables cannot be changed by that call.
    ''' On error it logs and returns Nothing.
    ''' </summary>
    Public Shared Function dbGetUnallocatedSaleRecipts(ByVal dFromDate As Date, ByVal dToDate As Date, ByRef sClient As String, ByRef sMatter As String) As List(Of clsSaleRecipt)
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")

        Try
            dbGetUnallocatedSaleRecipts = dbGetUnallocatedSalesRecipts(objDBConn, dFromDate, dToDate, sClient, sMatter)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function
End Class
