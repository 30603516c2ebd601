' Maps staff, VAT rate, currency and disbursement records between their class objects and SQL
' Server stored procedures. Staff, VAT rate and currency each have Add, Edit and Load, and
' disbursements have only Load. Each operation has two overloads: one takes an open SqlConnection
' from the caller and does the work, and the other opens a connection with OpenDBConn, delegates
' to the first, and closes the connection in a Finally block. Add and Edit bind the object's
' fields as named stored-procedure parameters and report success by whether ExecuteScalar returned
' anything. Load sends only the key, then copies the first returned row back into the same object,
' turning database nulls into empty strings, zero, False or Nothing. The Add and Edit wrappers log
' exceptions and return False, while the Load wrappers let exceptions reach the caller.
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports RalriTec.General
Imports ReportsLib


Partial Public Class DataAccess

#Region "16 Staff"

    ''' <summary>
    ''' Runs spStaffAdd on a connection the caller has already opened and will close. It binds all
    ''' eight staff fields by name and returns True when the procedure yields at least one row. Any
    ''' exception from ExecuteScalar goes straight to the caller.
    ''' </summary>
    Public Shared Function dbStaffAdd(ByRef objDBConn As SqlConnection, ByRef objStaff As clsStaff) As Boolean
        Dim objDBComm As SqlCommand = New SqlCommand("spStaffAdd", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        ' Parameter names must match those declared by the stored procedure, since a
        ' StoredProcedure command binds them by name. No size is given for NVarChar parameters, so
        ' SqlClient takes the size from the value supplied.
        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objStaff.Code
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Name", SqlDbType.NVarChar)
        objParam.Value = objStaff.Name
        objDBComm.Parameters.Add(objParam)

        ' Rates and cost go out as Money. Load reads them back with CDbl, so a stored 45.5 comes
        ' back as the Double 45.5.
        objParam = New SqlParameter("@Rate1", SqlDbType.Money)
        objParam.Value = objStaff.Rate1
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Rate2", SqlDbType.Money)
        objParam.Value = objStaff.Rate2
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Cost", SqlDbType.Money)
        objParam.Value = objStaff.Cost
        objDBComm.Parameters.Add(objParam)
      
        objParam = New SqlParameter("@WorkCode", SqlDbType.NVarChar)
        objParam.Value = objStaff.WorkCode
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@DepartCode", SqlDbType.NVarChar)
        objParam.Value = objStaff.DepartmentCode
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Comment", SqlDbType.NVarChar)
        objParam.Value = objStaff.Comments
        objDBComm.Parameters.Add(objParam)

        ' ExecuteScalar returns the first column of the first row, or Nothing when the procedure
        ' returns no rows. A row whose first column is NULL gives DBNull.Value, which is not
        ' Nothing, so that case still returns True.
        Dim objReader As Object
        objReader = objDBComm.ExecuteScalar
        If objReader Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Self-contained variant that opens and closes its own connection. The function result is only
    ''' assigned if the inner call completes. When that call throws, the Catch logs the exception
    ''' and the result stays at its default of False.
    ''' </summary>
    Public Shared Function dbStaffAdd(ByVal objStaff As clsStaff) As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        ' A missing connection is only logged here, and execution goes on. The inner call then
        ' fails on the Nothing connection, the Catch logs that exception too, and the function
        ' returns False.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If
        Try
            dbStaffAdd = dbStaffAdd(objDBConn, objStaff)
        Catch e As Exception
            General.LogError(e)
        Finally
            ' Close runs in its own Try so that a failure while closing cannot replace the result
            ' or the logged exception. This includes calling Close on a Nothing connection.
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Sends the same eight parameters as dbStaffAdd, but to spStaffEdit. Code selects the row, and
    ''' the other fields carry the new values. True again means the procedure returned at least one
    ''' row.
    ''' </summary>
    Public Shared Function dbStaffEdit(ByRef objDBConn As SqlConnection, ByRef objStaff As clsStaff) As Boolean
        Dim objDBComm As SqlCommand = New SqlCommand("spStaffEdit", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objStaff.Code
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Name", SqlDbType.NVarChar)
        objParam.Value = objStaff.Name
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Rate1", SqlDbType.Money)
        objParam.Value = objStaff.Rate1
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Rate2", SqlDbType.Money)
        objParam.Value = objStaff.Rate2
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Cost", SqlDbType.Money)
        objParam.Value = objStaff.Cost
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@WorkCode", SqlDbType.NVarChar)
        objParam.Value = objStaff.WorkCode
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@DepartCode", SqlDbType.NVarChar)
        objParam.Value = objStaff.DepartmentCode
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Comment", SqlDbType.NVarChar)
        objParam.Value = objStaff.Comments
        objDBComm.Parameters.Add(objParam)

        Dim objReader As Object
        ' Gives the same Nothing-versus-row result as in dbStaffAdd. A procedure that updates but
        ' selects nothing yields Nothing, so the method returns False.
        objReader = objDBComm.ExecuteScalar
        If objReader Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Opens and closes its own connection around dbStaffEdit. Exceptions are logged and give
    ''' False, and a missing connection is handled as in the dbStaffAdd wrapper.
    ''' </summary>
    Public Shared Function dbStaffEdit(ByVal objStaff As clsStaff) As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If
        Try
            dbStaffEdit = dbStaffEdit(objDBConn, objStaff)
        Catch e As Exception
            General.LogError(e)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Uses objStaff.Code as the lookup key and overwrites the object's other fields from the first
    ''' row returned. Code itself is never reassigned, and any further rows are ignored.
    ''' </summary>
    Public Shared Function dbStaffLoad(ByRef objDBConn As SqlConnection, ByRef objStaff As clsStaff) As Boolean
        Dim objReader As SqlDataReader
        Dim objDBComm As SqlCommand = New SqlCommand("spStaffLoad", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objStaff.Code
        objDBComm.Parameters.Add(objParam)

        objReader = objDBComm.ExecuteReader()
        ' When no row matches, nothing is assigned, so the object keeps whatever values it already
        ' held and the method still returns True.
        If objReader.Read() Then

            ' Every column is first checked with IsDBNull so that a NULL becomes an empty string
            ' or zero rather than failing the cast. GetOrdinal throws IndexOutOfRangeException if
            ' the procedure does not return a column of that name.
            If Not objReader.IsDBNull(objReader.GetOrdinal("Name")) Then
                objStaff.Name = CStr(objReader.Item("Name"))
            Else
                objStaff.Name = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Rate1")) Then
                ' CDbl turns the Money (Decimal) value into a Double. A NULL rate becomes 0, so a
                ' stored NULL and a stored zero look the same after loading.
                objStaff.Rate1 = CDbl(objReader.Item("Rate1"))
            Else
                objStaff.Rate1 = 0
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Rate2")) Then
                objStaff.Rate2 = CDbl(objReader.Item("Rate2"))
            Else
                objStaff.Rate2 = 0
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Cost")) Then
                objStaff.Cost = CDbl(objReader.Item("Cost"))
            Else
                objStaff.Cost = 0
            End If
           
            If Not objReader.IsDBNull(objReader.GetOrdinal("WorkCode")) Then
                objStaff.WorkCode = CStr(objReader.Item("WorkCode"))
            Else
                objStaff.WorkCode = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("DepartCode")) Then
                objStaff.DepartmentCode = CStr(objReader.Item("DepartCode"))
            Else
                objStaff.DepartmentCode = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Comment")) Then
                objStaff.Comments = CStr(objReader.Item("Comment"))
            Else
                objStaff.Comments = ""
            End If

        End If

        ' The reader is closed before returning because an open reader keeps its connection busy.
        ' The caller could not run another command on the same connection while it stayed open.
        objReader.Close()
        objReader = Nothing

        ' Returns True whether or not a row was found, so callers cannot use the result to tell
        ' whether the code exists.
        Return True

    End Function

    ''' <summary>
    ''' This wrapper has no Catch, so exceptions from running the procedure or reading columns reach
    ''' the caller.
    ''' </summary>
    Public Shared Function dbStaffLoad(ByRef objStaff As clsStaff) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' The return value is computed first, and then the Finally closes the connection
            ' before control leaves the method.
            Return dbStaffLoad(objDBConn, objStaff)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

#End Region

#Region "62 VatRate"
    ''' <summary>
    ''' Sends only the code and rate to spVatRateAdd. Rate is declared Real, a single-precision
    ''' float, so values with more significant digits than it holds are rounded on the way to the
    ''' server.
    ''' </summary>
    Public Shared Function dbVatRateAdd(ByRef objDBConn As SqlConnection, ByRef objVatRate As clsVatRate) As Boolean
        Dim objDBComm As SqlCommand = New SqlCommand("spVatRateAdd", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objVatRate.Code
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Rate", SqlDbType.Real)
        objParam.Value = objVatRate.Rate
        objDBComm.Parameters.Add(objParam)

        Dim objReader As Object
        ' A non-Nothing scalar, including DBNull from a NULL first column, counts as success. An
        ' empty result set gives False.
        objReader = objDBComm.ExecuteScalar
        If objReader Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function 'dbvatrateadd

    ''' <summary>
    ''' Opens and closes its own connection around dbVatRateAdd. An exception is logged and leaves
    ''' the result at False.
    ''' </summary>
    Public Shared Function dbVatRateAdd(ByVal objVatRate As clsVatRate) As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If
        Try
            dbVatRateAdd = dbVatRateAdd(objDBConn, objVatRate)
        Catch e As Exception
            General.LogError(e)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same two parameters as dbVatRateAdd, but sent to spVatRateEdit, with Code choosing the
    ''' record to change.
    ''' </summary>
    Public Shared Function dbVatRateEdit(ByRef objDBConn As SqlConnection, ByRef objVatRate As clsVatRate) As Boolean
        Dim objDBComm As SqlCommand = New SqlCommand("spVatRateEdit", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objVatRate.Code
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Rate", SqlDbType.Real)
        objParam.Value = objVatRate.Rate
        objDBComm.Parameters.Add(objParam)

        Dim objReader As Object
        objReader = objDBComm.ExecuteScalar
        If objReader Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Opens and closes its own connection around dbVatRateEdit, logging exceptions and returning
    ''' False when one occurs.
    ''' </summary>
    Public Shared Function dbVatRateEdit(ByVal objVatRate As clsVatRate) As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If
        Try
            dbVatRateEdit = dbVatRateEdit(objDBConn, objVatRate)
        Catch e As Exception
            General.LogError(e)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Loads the rate for objVatRate.Code from the first row of spVatRateLoad. With no row the rate
    ''' is left as it was and True is still returned.
    ''' </summary>
    Public Shared Function dbVatRateLoad(ByRef objDBConn As SqlConnection, ByRef objVatRate As clsVatRate) As Boolean
        Dim objReader As SqlDataReader
        Dim objDBComm As SqlCommand = New SqlCommand("spVatRateLoad", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objVatRate.Code
        objDBComm.Parameters.Add(objParam)

        objReader = objDBComm.ExecuteReader()
        If objReader.Read() Then


            ' A NULL rate is read as 0. Otherwise CDbl widens the stored value, for example a Real
            ' 20 becomes the Double 20.
            If Not objReader.IsDBNull(objReader.GetOrdinal("Rate")) Then
                objVatRate.Rate = CDbl(objReader.Item("Rate"))
            Else
                objVatRate.Rate = 0
            End If

        End If

        objReader.Close()
        objReader = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Lets exceptions reach the caller, but the Finally still closes the connection whether
    ''' dbVatRateLoad returns or throws.
    ''' </summary>
    Public Shared Function dbVatRateLoad(ByRef objVatRate As clsVatRate) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbVatRateLoad(objDBConn, objVatRate)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function
#End Region

#Region "354 Currency"

    ''' <summary>
    ''' Binds the eight currency fields to spCurrencyAdd. The two values go as Money, the three
    ''' flags as Bit, and the code, name and symbol as NVarChar.
    ''' </summary>
    Public Shared Function dbCurrencyAdd(ByRef objDBConn As SqlConnection, ByRef objCurrency As clsCurrency) As Boolean
        Dim objDBComm As SqlCommand = New SqlCommand("spCurrencyAdd", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Code
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Name", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Name
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@ForeignValue", SqlDbType.Money)
        objParam.Value = objCurrency.ForeignValue
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@LocalValue", SqlDbType.Money)
        objParam.Value = objCurrency.LocalValue
        objDBComm.Parameters.Add(objParam)

        ' Boolean flags map directly to Bit, with True sent as 1 and False as 0.
        objParam = New SqlParameter("@Fixed", SqlDbType.Bit)
        objParam.Value = objCurrency.Fixed
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Base", SqlDbType.Bit)
        objParam.Value = objCurrency.Base
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Euro", SqlDbType.Bit)
        objParam.Value = objCurrency.Euro
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Symbol", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Symbol
        objDBComm.Parameters.Add(objParam)

        Dim objReader As Object
        ' Success means the procedure returned a row, under the same rule as the staff and VAT
        ' rate methods.
        objReader = objDBComm.ExecuteScalar
        If objReader Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Unlike the other wrappers, this one does not log a missing connection before use. A Nothing
    ''' connection fails inside dbCurrencyAdd, the Catch logs that error, and the result is False.
    ''' </summary>
    Public Shared Function dbCurrencyAdd(ByVal objCurrency As clsCurrency) As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        Try
            dbCurrencyAdd = dbCurrencyAdd(objDBConn, objCurrency)
        Catch e As Exception
            General.LogError(e)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Mirrors dbCurrencyAdd's parameter list but calls spCurrencyEdit, with Code selecting the
    ''' currency to update.
    ''' </summary>
    Public Shared Function dbCurrencyEdit(ByRef objDBConn As SqlConnection, ByRef objCurrency As clsCurrency) As Boolean
        Dim objDBComm As SqlCommand = New SqlCommand("spCurrencyEdit", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Code
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Name", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Name
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@ForeignValue", SqlDbType.Money)
        objParam.Value = objCurrency.ForeignValue
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@LocalValue", SqlDbType.Money)
        objParam.Value = objCurrency.LocalValue
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Fixed", SqlDbType.Bit)
        objParam.Value = objCurrency.Fixed
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Base", SqlDbType.Bit)
        objParam.Value = objCurrency.Base
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Euro", SqlDbType.Bit)
        objParam.Value = objCurrency.Euro
        objDBComm.Parameters.Add(objParam)

        objParam = New SqlParameter("@Symbol", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Symbol
        objDBComm.Parameters.Add(objParam)

        Dim objReader As Object
        objReader = objDBComm.ExecuteScalar
        If objReader Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Opens and closes its own connection around dbCurrencyEdit, logging exceptions and returning
    ''' False when one occurs.
    ''' </summary>
    Public Shared Function dbCurrencyEdit(ByVal objCurrency As clsCurrency) As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If
        Try
            dbCurrencyEdit = dbCurrencyEdit(objDBConn, objCurrency)
        Catch e As Exception
            General.LogError(e)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Fills the currency's other fields from the first row that spCurrencyLoad returns for
    ''' objCurrency.Code. It returns True even when no row matches.
    ''' </summary>
    Public Shared Function dbCurrencyLoad(ByRef objDBConn As SqlConnection, ByRef objCurrency As clsCurrency) As Boolean
        Dim objReader As SqlDataReader
        Dim objDBComm As SqlCommand = New SqlCommand("spCurrencyLoad", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objCurrency.Code
        objDBComm.Parameters.Add(objParam)

        objReader = objDBComm.ExecuteReader()
        If objReader.Read() Then

            If Not objReader.IsDBNull(objReader.GetOrdinal("Name")) Then
                objCurrency.Name = CStr(objReader.Item("Name"))
            Else
                objCurrency.Name = ""
            End If

            ' A NULL Money value becomes 0. Otherwise CDbl converts the Decimal, for example 1.25
            ' to the Double 1.25.
            If Not objReader.IsDBNull(objReader.GetOrdinal("ForeignValue")) Then
                objCurrency.ForeignValue = CDbl(objReader.Item("ForeignValue"))
            Else
                objCurrency.ForeignValue = 0
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("LocalValue")) Then
                objCurrency.LocalValue = CDbl(objReader.Item("LocalValue"))
            Else
                objCurrency.LocalValue = 0
            End If

            ' CBool turns the Bit column into a Boolean, and a NULL flag is treated as False.
            If Not objReader.IsDBNull(objReader.GetOrdinal("Fixed")) Then
                objCurrency.Fixed = CBool(objReader.Item("Fixed"))
            Else
                objCurrency.Fixed = False
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Base")) Then
                objCurrency.Base = CBool(objReader.Item("Base"))
            Else
                objCurrency.Base = False
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Euro")) Then
                objCurrency.Euro = CBool(objReader.Item("Euro"))
            Else
                objCurrency.Euro = False
            End If
           
            If Not objReader.IsDBNull(objReader.GetOrdinal("Symbol")) Then
                objCurrency.Symbol = CStr(objReader.Item("Symbol"))
            Else
                objCurrency.Symbol = ""
            End If

        End If

        ' Closes the reader before returning, for the same reason as in dbStaffLoad, so the
        ' connection is free for the next command.
        objReader.Close()
        objReader = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Lets exceptions propagate, while the Finally closes the connection after dbCurrencyLoad
    ''' returns or throws.
    ''' </summary>
    Public Shared Function dbCurrencyLoad(ByRef objCurrency As clsCurrency) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbCurrencyLoad(objDBConn, objCurrency)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

#End Region

#Region "443 Disbursement"
    ''' <summary>
    ''' Looks up a disbursement by objDisbursement.lTransNo and copies the first returned row into
    ''' the object. Several columns feed fields with different names: NomCode goes to sAnalysisCode,
    ''' LogCode to sBankCode, SuppCode to s3rdParty, Outlay to sOutlayAnal, AccNo to sClient and
    ''' MatterNo to sMatter.
    ''' </summary>
    Public Shared Function dbDisbursementLoad(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean
        Dim objReader As SqlDataReader
        Dim objDBComm As SqlCommand = New SqlCommand("spDisbursementLoad", objDBConn)
        objDBComm.CommandType = CommandType.StoredProcedure

        ' The key is sent as an NVarChar parameter, so whatever value lTransNo holds goes to the
        ' procedure as text.
        Dim objParam As SqlParameter = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.lTransNo
        objDBComm.Parameters.Add(objParam)

        objReader = objDBComm.ExecuteReader()
        ' If no row matches, the object's fields are left untouched and the method still returns
        ' True.
        If objReader.Read() Then


            ' A NULL date is assigned Nothing, which for a Date field means its default value
            ' rather than a null.
            If Not objReader.IsDBNull(objReader.GetOrdinal("Date")) Then
                objDisbursement.dTransDate = CDate(objReader.Item("Date"))
            Else
                objDisbursement.dTransDate = Nothing
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("NomCode")) Then
                objDisbursement.sAnalysisCode = CStr(objReader.Item("NomCode"))
            Else
                objDisbursement.sAnalysisCode = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("LogCode")) Then
                objDisbursement.sBankCode = CStr(objReader.Item("LogCode"))
            Else
                objDisbursement.sBankCode = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("RefNo")) Then
                objDisbursement.sRefNo = CStr(objReader.Item("RefNo"))
            Else
                objDisbursement.sRefNo = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Amount")) Then
                objDisbursement.fAmount = CDbl(objReader.Item("Amount"))
            Else
                objDisbursement.fAmount = 0
            End If

            ' The NULL test uses "SuppCode" while the read uses "SUPPCODE". SqlDataReader name
            ' lookup falls back to a case-insensitive match, so both resolve to the same column.
            If Not objReader.IsDBNull(objReader.GetOrdinal("SuppCode")) Then
                objDisbursement.s3rdParty = CStr(objReader.Item("SUPPCODE"))
            Else
                objDisbursement.s3rdParty = ""
            End If

            ' A NULL IncludeInReturn reads as False, so a disbursement with no stored flag is
            ' treated as not included.
            If Not objReader.IsDBNull(objReader.GetOrdinal("IncludeInReturn")) Then
                objDisbursement.bIncludeInReturn = CBool(objReader.Item("IncludeInReturn"))
            Else
                objDisbursement.bIncludeInReturn = False
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Type")) Then
                objDisbursement.sDisbType = CStr(objReader.Item("Type"))
            Else
                objDisbursement.sDisbType = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Outlay")) Then
                objDisbursement.sOutlayAnal = CStr(objReader.Item("Outlay"))
            Else
                objDisbursement.sOutlayAnal = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("AccNo")) Then
                objDisbursement.sClient = CStr(objReader.Item("AccNo"))
            Else
                objDisbursement.sClient = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("MatterNo")) Then
                objDisbursement.sMatter = CStr(objReader.Item("MatterNo"))
            Else
                objDisbursement.sMatter = ""
            End If

            ' Detail1 to Detail5 are read one by one into separate fields, each defaulting to an
            ' empty string when NULL.
            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail1")) Then
                objDisbursement.sDetail1 = CStr(objReader.Item("Detail1"))
            Else
                objDisbursement.sDetail1 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail2")) Then
                objDisbursement.sDetail2 = CStr(objReader.Item("Detail2"))
            Else
                objDisbursement.sDetail2 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail3")) Then
                objDisbursement.sDetail3 = CStr(objReader.Item("Detail3"))
            Else
                objDisbursement.sDetail3 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail4")) Then
                objDisbursement.sDetail4 = CStr(objReader.Item("Detail4"))
            Else
                objDisbursement.sDetail4 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail5")) Then
                objDisbursement.sDetail5 = CStr(objReader.Item("Detail5"))
            Else
                objDisbursement.sDetail5 = ""
            End If

        End If

        ' The reader is closed on the normal path only. If a read throws, the wrapper's closing of
        ' the connection still ends the command.
        objReader.Close()
        objReader = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Exceptions propagate to the caller, since this wrapper has no Catch.
    ''' </summary>
    Public Shared Function dbDisbursementLoad(ByRef objDisbursement As clsDisbursement) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            ' The Finally closes the connection after the return value is computed, or while an
            ' exception passes through to the caller.
            Return dbDisbursementLoad(objDBConn, objDisbursement)
        Finally
            Try
                objDBConn.Close()
            Catch e As Exception
            End Try
            objDBConn = Nothing
        End Try

    End Function

#End Region

End Class 'DataAccess
