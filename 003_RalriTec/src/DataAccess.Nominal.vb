' Loads suppliers and nominal records, saves nominal details and budgets, deletes nominals, looks
' up VAT rates and lists unbilled disbursements, each through one stored procedure. Each operation
' has two overloads. One takes an open SqlConnection, builds a stored-procedure command, binds
' parameters by name and runs it. The other opens its own connection with OpenDBConn, calls the
' first, and closes the connection in Finally. Load methods fill the passed object in place. Add,
' edit, delete and budget-save report success by whether ExecuteScalar returned a value. Some
' wrappers log exceptions and return a default, while others let them propagate.
Imports RalriTec.General
Imports System.Data.SqlClient

Partial Public Class DataAccess


    ' == SUPPLIERS == '
    Public Overloads Shared Function dbSupplierLoad(ByRef objDBConn As SqlConnection, ByRef objSupplier As clsSupplier) As Boolean

        Dim objDataReader As SqlDataReader

        'Setup the command object
        Dim objCmd As New SqlCommand("spSupplierLoad", objDBConn)
        ' With CommandType.StoredProcedure the command text is the procedure name and parameters
        ' are matched by name, so each parameter name below must match what the procedure
        ' declares.
        objCmd.CommandType = CommandType.StoredProcedure

        'Store the code of the record
        'in the procedure's input parameter
        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        ' Code is the only input. When a row comes back, every property below is overwritten from
        ' it.
        objParam.Value = objSupplier.Code
        objCmd.Parameters.Add(objParam)

        'Return the data reader
        objDataReader = objCmd.ExecuteReader()

        ' Only the first row is read. If the procedure returns no row, no property is touched, the
        ' object keeps its previous values, and the function still returns True, so True does not
        ' mean a supplier was found.
        If objDataReader.Read() Then

            'Populate the properties
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Name")) Then
                objSupplier.Name = objDataReader("Name")
            Else
                objSupplier.Name = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Address1")) Then
                objSupplier.Address1 = objDataReader("Address1")
            Else
                objSupplier.Address1 = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Address2")) Then
                objSupplier.Address2 = objDataReader("Address2")
            Else
                objSupplier.Address2 = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Address3")) Then
                objSupplier.Address3 = objDataReader("Address3")
            Else
                objSupplier.Address3 = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Address4")) Then
                objSupplier.Address4 = objDataReader("Address4")
            Else
                objSupplier.Address4 = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Phone")) Then
                objSupplier.Phone = objDataReader("Phone")
            Else
                objSupplier.Phone = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Fax")) Then
                objSupplier.Fax = objDataReader("Fax")
            Else
                objSupplier.Fax = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Contact")) Then
                objSupplier.Contact = objDataReader("Contact")
            Else
                objSupplier.Contact = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("TaxRef")) Then
                objSupplier.TaxRef = objDataReader("TaxRef")
            Else
                objSupplier.TaxRef = ""
            End If
            ' Column and property names differ here (ServCode to ServiceCode) and below (VatCode
            ' to sVatCode), so renaming either side silently breaks the mapping.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ServCode")) Then
                objSupplier.ServiceCode = objDataReader("ServCode")
            Else
                objSupplier.ServiceCode = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("CorN")) Then
                objSupplier.CorN = objDataReader("CorN")
            Else
                objSupplier.CorN = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("VatCode")) Then
                objSupplier.sVatCode = objDataReader("VatCode")
            Else
                objSupplier.sVatCode = ""
            End If
            ' AnalysisCode differs from the columns above: NULL gives Nothing, not "". IIf
            ' evaluates both arguments before choosing, so the column is read either way, and
            ' reading a NULL column returns DBNull.Value rather than throwing.
            objSupplier.sAnalysisCode = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AnalysisCode")), objDataReader("AnalysisCode"), Nothing)

        End If
        ' Closing the reader frees the connection for further commands. The connection itself
        ' stays open and belongs to the caller.
        objDataReader.Close()
        objDataReader = Nothing
        Return True

    End Function


    ''' <summary>
    ''' Takes no connection: it opens one, delegates to the overload above, and closes it in Finally
    ''' whether the call returns or throws.
    ''' </summary>
    Public Overloads Shared Function dbSupplierLoad(ByRef objSupplier As clsSupplier) As Boolean

        Dim objDBConn As SqlConnection
        'Create the database connection
        objDBConn = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            ' Execution carries on after logging. This overload has no Catch, so the exception from
            ' running the command reaches the caller.
            LogError("Database connection not available")
        End If

        Try

            Return dbSupplierLoad(objDBConn, objSupplier)

        Finally

            ' The inner Try swallows any error from Close, including the NullReferenceException
            ' raised when OpenDBConn returned Nothing, so clean-up never replaces the result or
            ' the exception leaving the outer Try.
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try

        End Try

    End Function


    ' == NOMINAL CODES == '
    Public Overloads Shared Function dbNominalAdd(ByRef objDBConn As SqlConnection, ByRef objNominal As clsNominal) As Boolean

        'Set up the database command object
        Dim objCmd As New SqlCommand("spNominalAdd", objDBConn)
        ' dbNominalEdit sends these same four parameters in the same order, so spNominalAdd and
        ' spNominalEdit are fed identical inputs and differ only in the procedure called.
        objCmd.CommandType = CommandType.StoredProcedure

        'Add the parameters required by the stored proc
        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objNominal.sCode
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Description", SqlDbType.NVarChar)
        objParam.Value = objNominal.sDescription
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@FeeEarner", SqlDbType.NVarChar)
        objParam.Value = objNominal.sFeeEarner
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Category", SqlDbType.NVarChar)
        objParam.Value = objNominal.sCategory
        objCmd.Parameters.Add(objParam)

        'Insert into the database
        If objCmd.ExecuteScalar() IsNot Nothing Then Return True
        ' ExecuteScalar returns the first column of the first row, or Nothing when the procedure
        ' yields no row. False therefore means spNominalAdd selected nothing. A row whose first
        ' value is NULL still gives True, because DBNull.Value IsNot Nothing.
        Return False

    End Function


    Public Overloads Shared Function dbNominalAdd(ByVal objNominal As clsNominal) As Boolean

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try

            Return dbNominalAdd(objDBConn, objNominal)

        Catch ex As Exception

            ' After logging, control leaves the Catch without a Return, so the function yields
            ' False, the Boolean default. This includes the exception thrown when no connection
            ' was opened, and it makes an error look the same as a procedure that returned no row.
            LogError(ex)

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
    ''' Same inputs and same success rule as dbNominalAdd: True only when spNominalEdit returns at
    ''' least one row.
    ''' </summary>
    Public Overloads Shared Function dbNominalEdit(ByRef objDBConn As SqlConnection, ByRef objNominal As clsNominal) As Boolean

        'Set up the database command object
        Dim objCmd As New SqlCommand("spNominalEdit", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        'Add the parameters required by the stored proc
        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objNominal.sCode
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Description", SqlDbType.NVarChar)
        objParam.Value = objNominal.sDescription
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@FeeEarner", SqlDbType.NVarChar)
        objParam.Value = objNominal.sFeeEarner
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Category", SqlDbType.NVarChar)
        objParam.Value = objNominal.sCategory
        objCmd.Parameters.Add(objParam)

        'Update the database
        If objCmd.ExecuteScalar() IsNot Nothing Then Return True

        Return False

    End Function


    Public Overloads Shared Function dbNominalEdit(ByVal objNominal As clsNominal) As Boolean

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try

            Return dbNominalEdit(objDBConn, objNominal)

        Catch ex As Exception

            ' As in the dbNominalAdd wrapper, a logged exception ends in the default False.
            LogError(ex)

        Finally

            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try

        End Try

    End Function


    Public Overloads Shared Function dbNominalDelete(ByRef objDBConn As SqlConnection, ByVal sNominalCode As String) As Boolean

        'Set up the database command object
        Dim objCmd As New SqlCommand("spNominalDelete", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        'Add the parameters required by the stored proc
        Dim objParam As New SqlParameter("@NominalCode", SqlDbType.NVarChar)
        objParam.Value = sNominalCode
        objCmd.Parameters.Add(objParam)

        'Execute the stored proc
        If objCmd.ExecuteScalar() IsNot Nothing Then Return True

        Return False

    End Function


    Public Overloads Shared Function dbNominalDelete(ByVal sNominalCode As String) As Boolean

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            ' This overload has no Catch, so an exception from the call below reaches the caller.
            LogError("Database connection not available")
        End If

        Try

            Return dbNominalDelete(objDBConn, sNominalCode)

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
    ''' Only sCode is read from objNominal. When a row is found, the details and all fourteen
    ''' balance fields are overwritten in place.
    ''' </summary>
    Public Overloads Shared Function dbNominalLoad(ByRef objDBConn As SqlConnection, ByRef objNominal As clsNominal) As Boolean

        Dim objDataReader As SqlDataReader

        'Setup the command object
        Dim objCmd As New SqlCommand("spNominalLoad", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objNominal.sCode
        objCmd.Parameters.Add(objParam)

        'Return the data reader
        objDataReader = objCmd.ExecuteReader()

        ' With no matching row the object is left unchanged and the function still returns True.
        If objDataReader.Read() Then

            'Populate the properties
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")) Then
                objNominal.sDescription = objDataReader("Description")
            Else
                objNominal.sDescription = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("FeeEarner")) Then
                objNominal.sFeeEarner = objDataReader("FeeEarner")
            Else
                objNominal.sFeeEarner = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Category")) Then
                objNominal.sCategory = objDataReader("Category")
            Else
                objNominal.sCategory = ""
            End If
            ' A NULL IsSystem reads as False. Otherwise the column value is assigned directly, so
            ' it must convert to a Boolean.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("IsSystem")) Then
                objNominal.bIsSystem = objDataReader("IsSystem")
            Else
                objNominal.bIsSystem = False
            End If

            ' NULL balances become 0. IIf returns Object, so the chosen value, either the reader
            ' value or Integer 0, is converted on assignment to each field's type. Example: Month5
            ' NULL and Month6 250.5 give fMonth5 = 0 and fMonth6 = 250.5. These fourteen columns
            ' are the same set that dbNominalBudgetSave writes back.
            objNominal.fComparative = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Comparative")), objDataReader("Comparative"), 0)
            objNominal.fCurrent = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Current")), objDataReader("Current"), 0)
            objNominal.fMonth1 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month1")), objDataReader("Month1"), 0)
            objNominal.fMonth2 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month2")), objDataReader("Month2"), 0)
            objNominal.fMonth3 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month3")), objDataReader("Month3"), 0)
            objNominal.fMonth4 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month4")), objDataReader("Month4"), 0)
            objNominal.fMonth5 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month5")), objDataReader("Month5"), 0)
            objNominal.fMonth6 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month6")), objDataReader("Month6"), 0)
            objNominal.fMonth7 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month7")), objDataReader("Month7"), 0)
            objNominal.fMonth8 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month8")), objDataReader("Month8"), 0)
            objNominal.fMonth9 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month9")), objDataReader("Month9"), 0)
            objNominal.fMonth10 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month10")), objDataReader("Month10"), 0)
            objNominal.fMonth11 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month11")), objDataReader("Month11"), 0)
            objNominal.fMonth12 = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Month12")), objDataReader("Month12"), 0)

        End If

        ' The reader is closed before returning, and the caller's connection stays open.
        objDataReader.Close()
        objDataReader = Nothing

        Return True


    End Function


    ''' <summary>
    ''' Has no Catch, so unlike the add, edit and budget-save wrappers, failures reach the caller as
    ''' exceptions rather than False.
    ''' </summary>
    Public Overloads Shared Function dbNominalLoad(ByRef objNominal As clsNominal) As Boolean

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try

            Return dbNominalLoad(objDBConn, objNominal)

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
    ''' Writes only the budget figures: Code plus the fourteen balances that dbNominalLoad reads.
    ''' Description, fee earner and category are not sent. Success follows the same ExecuteScalar
    ''' rule as dbNominalAdd.
    ''' </summary>
    Public Overloads Shared Function dbNominalBudgetSave(ByRef objDBConn As SqlConnection, ByRef objNominal As clsNominal) As Boolean

        'Set up the database command object
        Dim objCmd As New SqlCommand("spNominalBudgetSave", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        'Add the parameters required by the stored proc
        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objNominal.sCode
        objCmd.Parameters.Add(objParam)
        ' Each figure goes as SQL float, which corresponds to a .NET Double, under the same names
        ' that dbNominalLoad reads.
        objParam = New SqlParameter("@Comparative", SqlDbType.Float)
        objParam.Value = objNominal.fComparative
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Current", SqlDbType.Float)
        objParam.Value = objNominal.fCurrent
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month1", SqlDbType.Float)
        objParam.Value = objNominal.fMonth1
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month2", SqlDbType.Float)
        objParam.Value = objNominal.fMonth2
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month3", SqlDbType.Float)
        objParam.Value = objNominal.fMonth3
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month4", SqlDbType.Float)
        objParam.Value = objNominal.fMonth4
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month5", SqlDbType.Float)
        objParam.Value = objNominal.fMonth5
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month6", SqlDbType.Float)
        objParam.Value = objNominal.fMonth6
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month7", SqlDbType.Float)
        objParam.Value = objNominal.fMonth7
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month8", SqlDbType.Float)
        objParam.Value = objNominal.fMonth8
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month9", SqlDbType.Float)
        objParam.Value = objNominal.fMonth9
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month10", SqlDbType.Float)
        objParam.Value = objNominal.fMonth10
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month11", SqlDbType.Float)
        objParam.Value = objNominal.fMonth11
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Month12", SqlDbType.Float)
        objParam.Value = objNominal.fMonth12
        objCmd.Parameters.Add(objParam)

        'Save to the database
        If objCmd.ExecuteScalar() IsNot Nothing Then Return True

        Return False

    End Function


    Public Overloads Shared Function dbNominalBudgetSave(ByVal objNominal As clsNominal) As Boolean

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try

            Return dbNominalBudgetSave(objDBConn, objNominal)

        Catch ex As Exception

            ' A logged exception ends in the default False, as in the other Catching wrappers.
            LogError(ex)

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
    ''' The rate is CDbl of ExecuteScalar. When no row matches, ExecuteScalar gives Nothing and
    ''' CDbl(Nothing) is 0. A NULL rate comes back as DBNull.Value, and CDbl of that throws
    ''' InvalidCastException, which reaches the caller.
    ''' </summary>
    Public Overloads Shared Function dbGetVatRate(ByRef objDBConn As SqlConnection, ByVal sVatCode As String) As Double

        'Set up the database command object
        Dim objCmd As New SqlCommand("spGetVatRate", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        'Add the parameters required by the stored proc
        Dim objParam As New SqlParameter("@VatCode", SqlDbType.NVarChar)
        ' The VAT code is the only input. The first column of the first row the procedure returns
        ' is taken as the rate.
        objParam.Value = sVatCode
        objCmd.Parameters.Add(objParam)

        'Run the SQL and return the vat rate
        Return CDbl(objCmd.ExecuteScalar())

    End Function


    Public Overloads Shared Function dbGetVatRate(ByVal sVatCode As String) As Double

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try

            ' Any exception is logged, and the function returns 0, the Double
            ' default. A failure therefore reads the same as a code with no row.
            Return dbGetVatRate(objDBConn, sVatCode)

        Catch ex As Exception

            LogError(ex)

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
    ''' Builds one clsUnbilledItem per row returned for the client and matter. With no rows the
    ''' result is an empty list, not Nothing. The caller owns and closes the connection.
    ''' </summary>
    Public Overloads Shared Function dbGetUnbilledDisbs(ByRef objDBConn As SqlConnection, ByVal sClient As String, ByVal sMatter As String) As List(Of clsUnbilledItem)

        Dim oUnbilledItems As New List(Of clsUnbilledItem)
        Dim objDataReader As SqlDataReader
        Dim sVat As String
        Dim dVatRate As Double
        Dim oDisbItem As clsUnbilledItem

        'Setup the command object
        Dim objCmd As New SqlCommand("spGetUnbilledDisbs", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        'Store the client and matter
        'in the procedure's input parameters
        Dim objParam As New SqlParameter("@Client", SqlDbType.NVarChar)
        objParam.Value = sClient
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Matter", SqlDbType.NVarChar)
        objParam.Value = sMatter
        objCmd.Parameters.Add(objParam)

        'Return the data reader
        objDataReader = objCmd.ExecuteReader()

        While objDataReader.Read()

            ' Vat NULL becomes "" and VatRate NULL becomes 0. IIf evaluates both branches, so each
            ' column is read before the choice, which returns DBNull.Value without throwing.
            sVat = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Vat")), objDataReader("Vat"), "")
            dVatRate = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("VatRate")), objDataReader("VatRate"), 0)
            ' Number, Date, Detail1, Type and Amount have no NULL check, so whatever the reader
            ' holds, DBNull.Value included, is passed straight to the constructor. The sixth
            ' argument is a fixed 0.0 for every row.
            oDisbItem = New clsUnbilledItem(objDataReader("Number"), objDataReader("Date"), objDataReader("Detail1"), objDataReader("Type"), objDataReader("Amount"), 0.0, sVat, dVatRate)
            oUnbilledItems.Add(oDisbItem)

        End While

        'Tidy up
        objDataReader.Close()
        objDataReader = Nothing

        'Return the disb items
        Return oUnbilledItems

    End Function


    Public Overloads Shared Function dbGetUnbilledDisbs(ByVal sClient As String, ByVal sMatter As String) As List(Of clsUnbilledItem)

        'Create the database connection
        Dim objDBConn As SqlConnection = OpenDBConn()

        'Check connection
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try

            ' Exceptions are logged, and the function then returns Nothing instead of a list.
            ' Callers must test for Nothing before iterating.
            Return dbGetUnbilledDisbs(objDBConn, sClient, sMatter)

        Catch ex As Exception

            LogError(ex)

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
