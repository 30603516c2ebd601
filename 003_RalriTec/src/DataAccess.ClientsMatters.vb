' Wraps SQL Server stored procedures that check lookup codes and that add, edit, load and delete
' client, matter and supplier records. Each operation comes as a pair of overloads. One takes an
' already open SqlConnection and does the work; the other gets a connection from OpenDBConn, hands
' it to the first and closes it in a Finally block. The three validation wrappers catch and log
' exceptions and then return False, while the client, supplier and matter wrappers let exceptions
' reach the caller. Only dbClientLoad and dbMatterAdd write values back into the object they are
' given.
Imports System.Data.SqlClient

Partial Public Class DataAccess

    ''' <summary>
    ''' opens a database connection and checks that the nominal category exists
    ''' </summary>
    ''' <returns>true if the category is valid</returns>
    Public Shared Function dbValidateNominalCategory(ByVal sCategory As String) As Boolean
        Dim objDBConn As SqlConnection

        ' OpenDBConn has to return an open connection, because the overload called below runs its
        ' command on it without opening it.
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' Assigning to the function name sets the return value. If the call throws, that
            ' assignment never happens, so after the error is logged the function returns the
            ' Boolean default of False.
            dbValidateNominalCategory = dbValidateNominalCategory(objDBConn, sCategory)
        Catch e As Exception
            LogError(e)
        Finally
            ' The close has its own Try with an empty Catch, so a failure while closing is
            ' swallowed and cannot replace the result or the error already logged.
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' checks that the nominal category exists
    ''' </summary>
    ''' <param name="sCategory">Category to be checked</param>
    ''' <returns>true if the category is valid</returns>
    Public Shared Function dbValidateNominalCategory(ByRef objDBConn As SqlConnection, ByVal sCategory As String) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand

        sSQL = "spValidateNominalCategory"
        ' The command runs on the caller's connection, which must already be open. This overload
        ' neither opens nor closes it, and any exception goes straight to the caller.
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' The parameter has no explicit size, so SqlClient sizes it from the value. A sCategory of
        ' Nothing leaves the parameter without a value, so SQL Server either uses the procedure's
        ' default or reports the parameter as not supplied.
        objInsertCmd.Parameters.Add(New SqlParameter("@Category", SqlDbType.NVarChar)).Value = sCategory

        ' ExecuteScalar gives Nothing only when the result set has no rows. A row whose first
        ' column is NULL gives DBNull.Value, which is not Nothing. So no rows returns False, while
        ' any returned row, even one holding NULL, returns True.
        If Not objInsertCmd.ExecuteScalar Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same open, delegate, log and close pattern as the nominal category check, so an exception is
    ''' logged and turns into a False result.
    ''' </summary>
    Public Shared Function dbValidateCBCategory(ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            dbValidateCBCategory = dbValidateCBCategory(objDBConn, sCode)
        Catch e As Exception
            LogError(e)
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
    ''' Checks the code with spValidateCBCategory on an open connection. True means the procedure
    ''' returned at least one row, False means an empty result, and errors are thrown to the caller.
    ''' </summary>
    Public Shared Function dbValidateCBCategory(ByRef objDBConn As SqlConnection, ByVal sCode As String) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand

        sSQL = "spValidateCBCategory"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        objInsertCmd.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCode

        If Not objInsertCmd.ExecuteScalar Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Shared Function dbValidateCurrency(ByRef objDBConn As SqlConnection, ByVal sCurrency As String) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand

        sSQL = "spValidateCurrency"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        objInsertCmd.Parameters.Add(New SqlParameter("@Code", SqlDbType.NVarChar)).Value = sCurrency

        If Not objInsertCmd.ExecuteScalar Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection for a single check. Callers with several values to validate can open one
    ''' connection themselves and call the overload above for each value.
    ''' </summary>
    Public Shared Function dbValidateCurrency(ByVal sCurrency As String) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' A logged exception leaves the function at its default of False, so a database error
            ' and an unknown currency give the same answer to the caller.
            dbValidateCurrency = dbValidateCurrency(objDBConn, sCurrency)
        Catch e As Exception
            LogError(e)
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
    ''' inserts a new record into the database
    ''' </summary>
    Public Shared Function dbClientAdd(ByRef objDBConn As SqlConnection, ByRef objClient As clsClient) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand
        Dim sResult As String

        ' The command uses CommandType.StoredProcedure, so parameters are bound by name, and the
        ' order of the Add calls below need not match the procedure's declaration.
        sSQL = "spClientAdd"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' Every client property is sent, including the account number. A property that is Nothing
        ' leaves its parameter without a value, so the procedure's default applies or SQL Server
        ' reports it as not supplied.
        objInsertCmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objClient.sAccountNo
        objInsertCmd.Parameters.Add(New SqlParameter("@Surname", SqlDbType.NVarChar)).Value = objClient.sSurname
        objInsertCmd.Parameters.Add(New SqlParameter("@Forename", SqlDbType.NVarChar)).Value = objClient.sForename
        objInsertCmd.Parameters.Add(New SqlParameter("@Contact", SqlDbType.NVarChar)).Value = objClient.sContact
        objInsertCmd.Parameters.Add(New SqlParameter("@Address1", SqlDbType.NVarChar)).Value = objClient.sAddress1
        objInsertCmd.Parameters.Add(New SqlParameter("@Address2", SqlDbType.NVarChar)).Value = objClient.sAddress2
        objInsertCmd.Parameters.Add(New SqlParameter("@Address3", SqlDbType.NVarChar)).Value = objClient.sAddress3
        objInsertCmd.Parameters.Add(New SqlParameter("@Address4", SqlDbType.NVarChar)).Value = objClient.sAddress4
        objInsertCmd.Parameters.Add(New SqlParameter("@PhoneH", SqlDbType.NVarChar)).Value = objClient.sPhoneH
        objInsertCmd.Parameters.Add(New SqlParameter("@PhoneW", SqlDbType.NVarChar)).Value = objClient.sPhoneW
        objInsertCmd.Parameters.Add(New SqlParameter("@PhoneM", SqlDbType.NVarChar)).Value = objClient.sPhoneM
        objInsertCmd.Parameters.Add(New SqlParameter("@Fax", SqlDbType.NVarChar)).Value = objClient.sFax
        objInsertCmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.NVarChar)).Value = objClient.sEmail
        objInsertCmd.Parameters.Add(New SqlParameter("@FeeEarner", SqlDbType.NVarChar)).Value = objClient.sFeeEarner
        objInsertCmd.Parameters.Add(New SqlParameter("@ClientType", SqlDbType.NVarChar)).Value = objClient.sClientType
        ' dTakeOn goes out as @CreateDate, and dbClientLoad reads it back from the CreateDate
        ' column. This is the only non-text parameter here.
        objInsertCmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime)).Value = objClient.dTakeOn
        objInsertCmd.Parameters.Add(New SqlParameter("@Comments", SqlDbType.NVarChar)).Value = objClient.sComments

        ' The method returns True whenever ExecuteScalar completes, whatever value it gives. A
        ' failed insert is reported only as an exception from ExecuteScalar.
        sResult = objInsertCmd.ExecuteScalar

        Return True
    End Function

    ''' <summary>
    ''' opens a database connection and inserts a new client record
    ''' </summary>
    Public Shared Function dbClientAdd(ByRef objClient As clsClient) As Boolean
        Dim objDBConn As SqlConnection

        ' Unlike the validation wrappers, this has no Catch. An exception from the insert passes
        ' to the caller after the Finally block has closed the connection.
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            Return dbClientAdd(objDBConn, objClient)
        Finally
            ' A Finally block runs after the Return expression is evaluated but before control
            ' leaves the function, so the connection is still open while dbClientAdd works.
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' amends an existing record in the database
    ''' </summary>
    Public Shared Function dbClientEdit(ByRef objDBConn As SqlConnection, ByRef objClient As clsClient) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand
        Dim sResult As String

        ' Sends the same seventeen named parameters as dbClientAdd, taken from the same
        ' properties; only the procedure name differs. A field added to one method therefore
        ' usually has to be added to both.
        sSQL = "spClientEdit"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        objInsertCmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objClient.sAccountNo
        objInsertCmd.Parameters.Add(New SqlParameter("@Surname", SqlDbType.NVarChar)).Value = objClient.sSurname
        objInsertCmd.Parameters.Add(New SqlParameter("@Forename", SqlDbType.NVarChar)).Value = objClient.sForename
        objInsertCmd.Parameters.Add(New SqlParameter("@Contact", SqlDbType.NVarChar)).Value = objClient.sContact
        objInsertCmd.Parameters.Add(New SqlParameter("@Address1", SqlDbType.NVarChar)).Value = objClient.sAddress1
        objInsertCmd.Parameters.Add(New SqlParameter("@Address2", SqlDbType.NVarChar)).Value = objClient.sAddress2
        objInsertCmd.Parameters.Add(New SqlParameter("@Address3", SqlDbType.NVarChar)).Value = objClient.sAddress3
        objInsertCmd.Parameters.Add(New SqlParameter("@Address4", SqlDbType.NVarChar)).Value = objClient.sAddress4
        objInsertCmd.Parameters.Add(New SqlParameter("@PhoneH", SqlDbType.NVarChar)).Value = objClient.sPhoneH
        objInsertCmd.Parameters.Add(New SqlParameter("@PhoneW", SqlDbType.NVarChar)).Value = objClient.sPhoneW
        objInsertCmd.Parameters.Add(New SqlParameter("@PhoneM", SqlDbType.NVarChar)).Value = objClient.sPhoneM
        objInsertCmd.Parameters.Add(New SqlParameter("@Fax", SqlDbType.NVarChar)).Value = objClient.sFax
        objInsertCmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.NVarChar)).Value = objClient.sEmail
        objInsertCmd.Parameters.Add(New SqlParameter("@FeeEarner", SqlDbType.NVarChar)).Value = objClient.sFeeEarner
        objInsertCmd.Parameters.Add(New SqlParameter("@ClientType", SqlDbType.NVarChar)).Value = objClient.sClientType
        objInsertCmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime)).Value = objClient.dTakeOn
        objInsertCmd.Parameters.Add(New SqlParameter("@Comments", SqlDbType.NVarChar)).Value = objClient.sComments

        ' As with the insert, True means only that ExecuteScalar ran without throwing.
        sResult = objInsertCmd.ExecuteScalar

        Return True
    End Function

    ''' <summary>
    ''' opens a database connection and amends an existing client record
    ''' </summary>
    Public Shared Function dbClientEdit(ByRef objClient As clsClient) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' Exceptions from the edit propagate to the caller. The Finally closes the connection
            ' on both the return path and the exception path.
            Return dbClientEdit(objDBConn, objClient)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' if client exists, retrieves records
    ''' </summary>
    ''' <param name="objClient">Client object to be loaded</param>
    ''' <returns>true if client object was loaded successfully</returns>
    ''' <remarks>Loads client into passed client object</remarks>
    Public Shared Function dbClientLoad(ByRef objDBConn As SqlConnection, ByRef objClient As clsClient) As Boolean
        Dim objSelectCmd As SqlCommand 'SQL command object
        Dim objReader As SqlDataReader 'execute Command returns a reader object

        ' Only objClient.sAccountNo is read from the object as input. Every other property listed
        ' below is overwritten from the result row.
        objSelectCmd = New SqlCommand("spClientLoad", objDBConn)
        objSelectCmd.CommandType = CommandType.StoredProcedure
        objSelectCmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objClient.sAccountNo
        ' ExecuteReader runs before the Try, so an error starting the query is not caught here and
        ' reaches the caller. Only errors while reading the row are turned into a False result.
        objReader = objSelectCmd.ExecuteReader()
        Try
            ' Only the first row is used, and any further rows are ignored. No rows returns False
            ' and leaves the object exactly as it was passed in.
            If objReader.Read Then
                ' IIf evaluates both branches. That is harmless here, because indexing the reader
                ' on a NULL column returns DBNull.Value rather than throwing, and the IsDBNull
                ' test turns it into Nothing. GetOrdinal throws if the column name is missing from
                ' the result set.
                objClient.sSurname = IIf(objReader.IsDBNull(objReader.GetOrdinal("Surname")) = False, objReader("Surname"), Nothing)
                objClient.sForename = IIf(objReader.IsDBNull(objReader.GetOrdinal("Forename")) = False, objReader("Forename"), Nothing)
                objClient.sContact = IIf(objReader.IsDBNull(objReader.GetOrdinal("Contact")) = False, objReader("Contact"), Nothing)
                objClient.sAddress1 = IIf(objReader.IsDBNull(objReader.GetOrdinal("Address1")) = False, objReader("Address1"), Nothing)
                objClient.sAddress2 = IIf(objReader.IsDBNull(objReader.GetOrdinal("Address2")) = False, objReader("Address2"), Nothing)
                objClient.sAddress3 = IIf(objReader.IsDBNull(objReader.GetOrdinal("Address3")) = False, objReader("Address3"), Nothing)
                objClient.sAddress4 = IIf(objReader.IsDBNull(objReader.GetOrdinal("Address4")) = False, objReader("Address4"), Nothing)
                ' The phone property names differ from the column names: sPhoneH, sPhoneW and
                ' sPhoneM are filled from PhoneHome, PhoneWork and Mobile.
                objClient.sPhoneH = IIf(objReader.IsDBNull(objReader.GetOrdinal("PhoneHome")) = False, objReader("PhoneHome"), Nothing)
                objClient.sPhoneW = IIf(objReader.IsDBNull(objReader.GetOrdinal("PhoneWork")) = False, objReader("PhoneWork"), Nothing)
                objClient.sPhoneM = IIf(objReader.IsDBNull(objReader.GetOrdinal("Mobile")) = False, objReader("Mobile"), Nothing)
                objClient.sFax = IIf(objReader.IsDBNull(objReader.GetOrdinal("Fax")) = False, objReader("Fax"), Nothing)
                objClient.sEmail = IIf(objReader.IsDBNull(objReader.GetOrdinal("Email")) = False, objReader("Email"), Nothing)
                objClient.sFeeEarner = IIf(objReader.IsDBNull(objReader.GetOrdinal("FeeEarner")) = False, objReader("FeeEarner"), Nothing)
                objClient.sClientType = IIf(objReader.IsDBNull(objReader.GetOrdinal("ClientType")) = False, objReader("ClientType"), Nothing)
                ' dTakeOn is filled from the CreateDate column, the same name the add and edit
                ' methods use for their @CreateDate parameter.
                objClient.dTakeOn = IIf(objReader.IsDBNull(objReader.GetOrdinal("CreateDate")) = False, objReader("CreateDate"), Nothing)
                objClient.sComments = IIf(objReader.IsDBNull(objReader.GetOrdinal("Comments")) = False, objReader("Comments"), Nothing)

                Return True

            Else
                Return False
            End If
        Catch ex As Exception
            ' Properties assigned before the failing column keep their new values, so a False from
            ' this path can leave the object partly loaded. Setting the reader to Nothing stops
            ' the Finally block from closing it a second time.
            objReader.Close()
            objReader = Nothing
            Return False
        Finally
            ' This runs on the True, False and exception paths alike, so the reader is closed
            ' before the wrapper closes the connection or a caller reuses it.
            If objReader IsNot Nothing Then objReader.Close()
        End Try

    End Function

    ''' <summary>
    ''' opens a database connection and loads the client
    ''' </summary>
    Public Shared Function dbClientLoad(ByRef objClient As clsClient) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' Here a reading error gives False, but a failure to execute the procedure throws,
            ' because only the reading part of the inner overload is guarded.
            Return dbClientLoad(objDBConn, objClient)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' delete specified client record
    ''' </summary>
    Public Shared Function dbClientDelete(ByRef objDBConn As SqlConnection, ByRef objClient As clsClient) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand

        sSQL = "spClientDelete"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' The client is identified by account number alone, and no other property of objClient is
        ' sent.
        objInsertCmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objClient.sAccountNo

        ' Unlike add and edit, the result decides the return value. True when spClientDelete
        ' returns a row, False when it returns none, and an exception if the call fails.
        If Not objInsertCmd.ExecuteScalar Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' delete specified client record
    ''' </summary>
    ''' <param name="objClient">Client to be deleted</param>
    ''' <returns>true if client deleted successfully</returns>
    Public Shared Function dbClientDelete(ByRef objClient As clsClient) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' Exceptions from the delete are not caught here and reach the caller once the
            ' connection is closed.
            Return dbClientDelete(objDBConn, objClient)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try

    End Function

    ''' <summary>
    ''' delete specified supplier record
    ''' </summary>
    Public Shared Function dbSupplierDelete(ByRef objDBConn As SqlConnection, ByRef objSupplier As clsSupplier) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand

        sSQL = "spSupplierDelete"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' The supplier's key comes from its Code property and is sent as @SupplierCode. No other
        ' supplier field is passed.
        objInsertCmd.Parameters.Add(New SqlParameter("@SupplierCode", SqlDbType.NVarChar)).Value = objSupplier.Code

        ' Same row-returned test as dbClientDelete: an empty result gives False.
        If Not objInsertCmd.ExecuteScalar Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' delete specified supplier record
    ''' </summary>
    Public Shared Function dbSupplierDelete(ByRef objSupplier As clsSupplier) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' Shares the client and matter wrapper pattern: no Catch, and the connection is closed
            ' in Finally.
            Return dbSupplierDelete(objDBConn, objSupplier)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try

    End Function

    ''' <summary>
    ''' insert new matter record
    ''' </summary>
    Public Shared Function dbMatterAdd(ByRef objDBConn As SqlConnection, ByRef objMatter As clsMatter) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand
        Dim sResult As String

        sSQL = "spMatterAdd"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' All fourteen matter fields are sent, including @MatterNo. That number may be Nothing or
        ' empty, in which case the block after ExecuteScalar takes the number the procedure
        ' returns.
        objInsertCmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objMatter.sAccountNo
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterNo", SqlDbType.NVarChar)).Value = objMatter.sMatterNo
        objInsertCmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.NVarChar)).Value = objMatter.sDescription
        objInsertCmd.Parameters.Add(New SqlParameter("@Ourref", SqlDbType.NVarChar)).Value = objMatter.sOurRef
        objInsertCmd.Parameters.Add(New SqlParameter("@Yourref", SqlDbType.NVarChar)).Value = objMatter.sYourref
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterType", SqlDbType.NVarChar)).Value = objMatter.sType
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterSubtype", SqlDbType.NVarChar)).Value = objMatter.sSubType
        objInsertCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar)).Value = objMatter.sStaff
        objInsertCmd.Parameters.Add(New SqlParameter("@Current1", SqlDbType.NVarChar)).Value = objMatter.sCurrent1
        objInsertCmd.Parameters.Add(New SqlParameter("@Current2", SqlDbType.NVarChar)).Value = objMatter.sCurrent2
        objInsertCmd.Parameters.Add(New SqlParameter("@Deposit1", SqlDbType.NVarChar)).Value = objMatter.sDeposit1
        objInsertCmd.Parameters.Add(New SqlParameter("@Deposit2", SqlDbType.NVarChar)).Value = objMatter.sDeposit2
        objInsertCmd.Parameters.Add(New SqlParameter("@Createdate", SqlDbType.DateTime)).Value = objMatter.dCreate
        objInsertCmd.Parameters.Add(New SqlParameter("@Comments", SqlDbType.NVarChar)).Value = objMatter.sComments

        ' The scalar result is used only when no matter number was supplied; otherwise it is
        ' discarded.
        sResult = objInsertCmd.ExecuteScalar

        'if matter no is null, replace it with the matter no retrieved by sp
        If objMatter.sMatterNo = Nothing And sResult <> Nothing Then
            ' The caller's object receives the number, so after this add it can be passed straight
            ' to dbMatterEdit or dbMatterDelete, which key on sMatterNo.
            objMatter.sMatterNo = sResult
        End If

        ' True is returned whether or not a number was written back.
        Return True
    End Function

    ''' <summary>
    ''' insert new matter record
    ''' </summary>
    Public Shared Function dbMatterAdd(ByRef objMatter As clsMatter) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' An exception from the insert reaches the caller, and no number is written back in
            ' that case.
            Return dbMatterAdd(objDBConn, objMatter)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' update existing matter record
    ''' </summary>
    Public Shared Function dbMatterEdit(ByRef objDBConn As SqlConnection, ByRef objMatter As clsMatter) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand
        Dim sResult As String

        sSQL = "spMatterEdit"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' The matter is identified by @MatterNo, and @AccountNo is not passed. The other twelve
        ' values come from the same properties dbMatterAdd uses.
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterNo", SqlDbType.NVarChar)).Value = objMatter.sMatterNo
        objInsertCmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.NVarChar)).Value = objMatter.sDescription
        objInsertCmd.Parameters.Add(New SqlParameter("@OurRef", SqlDbType.NVarChar)).Value = objMatter.sOurRef
        objInsertCmd.Parameters.Add(New SqlParameter("@YourRef", SqlDbType.NVarChar)).Value = objMatter.sYourref
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterType", SqlDbType.NVarChar)).Value = objMatter.sType
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterSubType", SqlDbType.NVarChar)).Value = objMatter.sSubType
        objInsertCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar)).Value = objMatter.sStaff
        objInsertCmd.Parameters.Add(New SqlParameter("@Current1", SqlDbType.NVarChar)).Value = objMatter.sCurrent1
        objInsertCmd.Parameters.Add(New SqlParameter("@Current2", SqlDbType.NVarChar)).Value = objMatter.sCurrent2
        objInsertCmd.Parameters.Add(New SqlParameter("@Deposit1", SqlDbType.NVarChar)).Value = objMatter.sDeposit1
        objInsertCmd.Parameters.Add(New SqlParameter("@Deposit2", SqlDbType.NVarChar)).Value = objMatter.sDeposit2
        objInsertCmd.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime)).Value = objMatter.dCreate
        objInsertCmd.Parameters.Add(New SqlParameter("@Comments", SqlDbType.NVarChar)).Value = objMatter.sComments

        ' True means only that ExecuteScalar returned without an exception.
        sResult = objInsertCmd.ExecuteScalar

        Return True
    End Function

    ''' <summary>
    ''' update existing matter record
    ''' </summary>
    Public Shared Function dbMatterEdit(ByRef objMatter As clsMatter) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            Return dbMatterEdit(objDBConn, objMatter)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' delete specified matter record
    ''' </summary>
    Public Shared Function dbMatterDelete(ByRef objDBConn As SqlConnection, ByRef objMatter As clsMatter) As Boolean
        Dim sSQL As String 'holds SQL statements to be passed to SQL Server
        Dim objInsertCmd As SqlCommand

        sSQL = "spMatterDelete"
        objInsertCmd = New SqlCommand(sSQL, objDBConn)
        objInsertCmd.CommandType = CommandType.StoredProcedure

        ' Matter deletion keys on sMatterNo only, so that property must be set, as dbMatterAdd
        ' leaves it after assigning a number.
        objInsertCmd.Parameters.Add(New SqlParameter("@MatterNo", SqlDbType.NVarChar)).Value = objMatter.sMatterNo

        ' True only when spMatterDelete returns at least one row; no rows gives False.
        If Not objInsertCmd.ExecuteScalar Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' delete specified matter record
    ''' </summary>
    Public Shared Function dbMatterDelete(ByRef objMatter As clsMatter) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' Exceptions from the delete are not caught and reach the caller after the connection
            ' is closed.
            Return dbMatterDelete(objDBConn, objMatter)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

End Class
