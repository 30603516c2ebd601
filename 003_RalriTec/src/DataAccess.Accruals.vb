' Passes records and lookups to SQL Server stored procedures for error logging, system settings,
' uniqueness and overdraft checks, accruals, per-user grid layouts, extra detail fields,
' currencies, matter transfers and matter allocations. Each operation comes as a pair of shared
' overloads. One takes an already open SqlConnection, builds a stored-procedure command and binds
' typed parameters from its arguments or object fields. The other gets a connection from
' OpenDBConn, calls the first, and closes the connection in a Finally block. Some of these
' wrappers catch exceptions and pass them to LogError, while others let exceptions reach the
' caller.
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports Microsoft.VisualBasic


Partial Public Class DataAccess

    'System Errors
    '=============
    Public Shared Function dbErrorAdd(ByRef objDBConn As SqlClient.SqlConnection, ByRef objError As clsError) As Boolean
        ' Writes one error record through spSystemErrorAdd on the caller's connection and leaves
        ' that connection open. It returns True when ExecuteScalar gives back anything other than
        ' Nothing. A DBNull in the first column still counts as True.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spSystemErrorAdd", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim objResult As Object

        ' StoredProcedure makes the command text a procedure name, so the parameters below are
        ' matched by name rather than placed into SQL text.
        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        ' NVarChar parameters are added without a Size, so the provider takes the length from each
        ' value it is given.
        prmDB = New SqlClient.SqlParameter("@CurrentUser", SqlDbType.NVarChar)
        prmDB.Value = objError.sCurrentUser
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@ErrorDate", SqlDbType.DateTime)
        prmDB.Value = objError.dErrorDate
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@ErrorType", SqlDbType.NVarChar)
        prmDB.Value = objError.sType
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@ErrorNo", SqlDbType.Int)
        prmDB.Value = objError.lErrorNo
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@ShortDescription", SqlDbType.NVarChar)
        prmDB.Value = objError.sShortDescription
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@FullDescription", SqlDbType.NVarChar)
        prmDB.Value = objError.sFullDescription
        cmdDB.Parameters.Add(prmDB)

        ' ExecuteScalar reads the first column of the first row and yields Nothing only when the
        ' procedure returns no rows at all.
        objResult = cmdDB.ExecuteScalar
        If Not (objResult Is Nothing) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' A missing connection is only logged; the code still goes on into the Try block with that
    ''' Nothing connection.
    ''' </summary>
    Public Shared Function dbErrorAdd(ByRef objError As clsError) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbErrorAdd(objDBConn, objError)
        Catch ex As Exception
            ' After logging, the function ends with no Return, so Visual Basic hands back the
            ' Boolean default, False.
            LogError(ex)
        Finally
            ' The inner Try swallows any exception from Close, so cleanup cannot replace the
            ' result or the logged error.
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                ' Setting the variable to Nothing affects only this local variable; the inner
                ' overload never kept a reference of its own.
                objDBConn = Nothing
            End Try
        End Try
    End Function

    'Check our ref unique
    Public Shared Function dbCheckOurRefUnique(ByRef objDBConn As SqlClient.SqlConnection) As Boolean
        ' Takes no parameters and returns True whenever spCheckOurRefUnique yields at least one
        ' row, whatever value that row holds. For example, a single row containing 0 still gives
        ' True here; only an empty result gives False.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spCheckOurRefUnique", objDBConn)
        Dim objResult As Object

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        objResult = cmdDB.ExecuteScalar
        If Not (objResult Is Nothing) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Uses the same open-call-close wrapper pattern as dbErrorAdd, including the swallowed
    ''' exception from Close.
    ''' </summary>
    Public Shared Function dbCheckOurRefUnique() As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            ' Exceptions are caught and logged here, and a failure still returns False.
            Return dbCheckOurRefUnique(objDBConn)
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

    'System Settings
    '===============
    Public Shared Function dbSystemSettingsLoad(ByRef objDBConn As SqlClient.SqlConnection, ByVal objSystemSettings As clsSystemSettings) As Boolean
        ' Rebuilds the settings list on every call, so earlier entries are discarded even when the
        ' reader returns no rows. An empty result leaves an empty list and still returns True.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spSystemSettingsLoad", objDBConn)
        Dim drDB As SqlClient.SqlDataReader
        Dim objSystemSetting As clsSystemSetting

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        ' The list is replaced before the query runs. If ExecuteReader throws, the caller is left
        ' with the new, empty list.
        objSystemSettings.colSettings = New List(Of clsSystemSetting)

        drDB = cmdDB.ExecuteReader

        Do While drDB.Read = True
            objSystemSetting = New clsSystemSetting

            ' Each column is checked for DBNull on its own, and a null becomes an empty string.
            ' Rows are appended in reader order, and repeated keys are kept as separate entries.
            If Not drDB.IsDBNull(drDB.GetOrdinal("SettingKey")) Then
                objSystemSetting.sKey = drDB("SettingKey")
            Else
                objSystemSetting.sKey = ""
            End If

            If Not drDB.IsDBNull(drDB.GetOrdinal("SettingType")) Then
                objSystemSetting.sType = drDB("SettingType")
            Else
                objSystemSetting.sType = ""
            End If

            If Not drDB.IsDBNull(drDB.GetOrdinal("CurrentValue")) Then
                objSystemSetting.sCurrentValue = drDB("CurrentValue")
            Else
                objSystemSetting.sCurrentValue = ""
            End If

            objSystemSettings.colSettings.Add(objSystemSetting)
        Loop

        ' Closing the reader frees the connection for any later command; the caller still owns the
        ' connection and must close it.
        drDB.Close()
        drDB = Nothing
        Return True
    End Function

    ''' <summary>
    ''' The object is passed ByRef here but ByVal to the inner overload, which fills its colSettings
    ''' field in place.
    ''' </summary>
    Public Shared Function dbSystemSettingsLoad(ByRef objSystemSettings As clsSystemSettings) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            ' Exceptions from the load are caught and logged, and the connection is closed either
            ' way.
            Return dbSystemSettingsLoad(objDBConn, objSystemSettings)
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

    'Check bank passing over draft limit
    Public Shared Function dbCheckClientBankOverdrawn(ByRef objDBConn As SqlClient.SqlConnection, ByVal sClient As String, ByVal sMatter As String, ByVal sCorD As String, ByVal fAmount As Double) As Boolean
        ' The scalar result is implicitly converted to Boolean. A returned 1 gives True, 0 gives
        ' False, and no rows (Nothing) gives False. A DBNull result cannot be converted and raises
        ' an InvalidCastException.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spCheckClientBankOverdrawn", objDBConn)
        Dim prmDB As SqlClient.SqlParameter

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@Client", SqlDbType.NVarChar)
        prmDB.Value = sClient
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@Matter", SqlDbType.NVarChar)
        prmDB.Value = sMatter
        cmdDB.Parameters.Add(prmDB)

        ' sCorD is forwarded exactly as given; nothing here checks its value.
        prmDB = New SqlClient.SqlParameter("@CorD", SqlDbType.NVarChar)
        prmDB.Value = sCorD
        cmdDB.Parameters.Add(prmDB)

        ' The Double amount is sent as SQL money, and the provider converts it on the way.
        prmDB = New SqlClient.SqlParameter("@Amount", SqlDbType.Money)
        prmDB.Value = fAmount
        cmdDB.Parameters.Add(prmDB)

        Return cmdDB.ExecuteScalar
    End Function


    Public Shared Function dbCheckClientBankOverdrawn(ByVal sClient As String, ByVal sMatter As String, ByVal sCorD As String, ByVal fAmount As Double) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")
        ' There is no Catch here, so database errors reach the caller.
        Try
            ' The Return value is fully evaluated before the Finally block closes the connection.
            Return dbCheckClientBankOverdrawn(objDBConn, sClient, sMatter, sCorD, fAmount)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the procedure's scalar converted to Boolean, with the same Nothing and DBNull
    ''' behaviour as the overdraft check.
    ''' </summary>
    Public Shared Function dbCheckSupplierCodeUnique(ByRef objDBConn As SqlClient.SqlConnection, ByVal sSupplierCode As String) As Boolean
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spCheckSupplierCodeUnique", objDBConn)
        Dim prmDB As SqlClient.SqlParameter

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@Supplier", SqlDbType.NVarChar)
        prmDB.Value = sSupplierCode
        cmdDB.Parameters.Add(prmDB)

        Return cmdDB.ExecuteScalar
    End Function

    ''' <summary>
    ''' Has no Catch, so database errors propagate to the caller after the connection is closed.
    ''' </summary>
    Public Shared Function dbCheckSupplierCodeUnique(ByVal sSupplierCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")
        Try
            Return dbCheckSupplierCodeUnique(objDBConn, sSupplierCode)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    Public Shared Function dbCheckNominalCodeUnique(ByRef objDBConn As SqlClient.SqlConnection, ByVal sNominalCode As String) As Boolean
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spCheckNominalCodeUnique", objDBConn)
        Dim prmDB As SqlClient.SqlParameter

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@NominalCode", SqlDbType.NVarChar)
        prmDB.Value = sNominalCode
        cmdDB.Parameters.Add(prmDB)

        Return cmdDB.ExecuteScalar
    End Function

    ''' <summary>
    ''' Database errors reach the caller; the connection is closed only when OpenDBConn returned
    ''' one.
    ''' </summary>
    Public Shared Function dbCheckNominalCodeUnique(ByVal sNominalCode As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")
        Try
            Return dbCheckNominalCodeUnique(objDBConn, sNominalCode)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function


    'Accruals
    '========
    Public Shared Function dbAccrualAdd(ByRef objDBConn As SqlClient.SqlConnection, ByRef objAccrual As clsAccrual) As Boolean
        ' Inserts an accrual through spAccrualAdd and reads back the new transaction number as the
        ' scalar. For example, a scalar of 1052 sets objAccrual.lTransNo to 1052 and returns True.
        ' A zero or negative result returns False and leaves lTransNo unchanged.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spAccrualAdd", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim lTransNo As Long

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@TransDate", SqlDbType.DateTime)
        prmDB.Value = objAccrual.dTransDate
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@TransType", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sType
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@RefNo", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sRefNo
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@Detail", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sDetail
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@Amount", SqlDbType.Money)
        prmDB.Value = objAccrual.fAmount
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@NomCode", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sNomCode
        cmdDB.Parameters.Add(prmDB)

        ' The scalar is implicitly converted to Long. An empty result (Nothing) becomes 0 and so
        ' falls into the False branch.
        lTransNo = cmdDB.ExecuteScalar

        If (lTransNo > 0) Then
            objAccrual.lTransNo = lTransNo
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Catches and logs any exception from the insert, in which case it returns the default False;
    ''' Close errors are swallowed.
    ''' </summary>
    Public Shared Function dbAccrualAdd(ByRef objAccrual As clsAccrual) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbAccrualAdd(objDBConn, objAccrual)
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
    ''' Finds the accrual by lTransNo and sends its date, amount, reference, nominal code and detail
    ''' as the new values; sType is not passed to spAccrualEdit. A positive scalar is written back
    ''' into lTransNo and gives True, and anything else gives False.
    ''' </summary>
    Public Shared Function dbAccrualEdit(ByRef objDBConn As SqlClient.SqlConnection, ByRef objAccrual As clsAccrual) As Boolean
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spAccrualEdit", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim lTransNo As Long

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@TransNo", SqlDbType.Int)
        prmDB.Value = objAccrual.lTransNo
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@TransDateNew", SqlDbType.DateTime)
        prmDB.Value = objAccrual.dTransDate
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@AmountNew", SqlDbType.Money)
        prmDB.Value = objAccrual.fAmount
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@RefNoNew", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sRefNo
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@NomCodeNew", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sNomCode
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@DetailNew", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.sDetail
        cmdDB.Parameters.Add(prmDB)

        ' As in the add, Nothing or 0 from the procedure converts to 0, so the method returns
        ' False and the object is not updated.
        lTransNo = cmdDB.ExecuteScalar

        If (lTransNo > 0) Then
            objAccrual.lTransNo = lTransNo
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Wraps the edit with the logging pattern, so an exception yields a logged error and a False
    ''' result.
    ''' </summary>
    Public Shared Function dbAccrualEdit(ByRef objAccrual As clsAccrual) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbAccrualEdit(objDBConn, objAccrual)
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
    ''' Reads at most one accrual row, found by objAccrual.lTransNo, into the same object. It
    ''' returns True even when no row matches, so True does not mean the record was found.
    ''' </summary>
    Public Shared Function dbAccrualLoad(ByRef objDBConn As SqlClient.SqlConnection, ByRef objAccrual As clsAccrual) As Boolean
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spAccrualLoad", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim drDB As SqlClient.SqlDataReader

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@TransNo", SqlDbType.NVarChar)
        prmDB.Value = objAccrual.lTransNo
        cmdDB.Parameters.Add(prmDB)

        drDB = cmdDB.ExecuteReader
        ' Only the first row is read. When there is none, every field of objAccrual keeps whatever
        ' value it had before the call.
        If (drDB.Read = True) Then
            If Not drDB.IsDBNull(drDB.GetOrdinal("Date")) Then
                objAccrual.dTransDate = drDB("Date")
            Else
                ' Assigning Nothing stores the default value of the field's type.
                objAccrual.dTransDate = Nothing
            End If

            If Not drDB.IsDBNull(drDB.GetOrdinal("NomCode")) Then
                objAccrual.sNomCode = drDB("NomCode")
            Else
                objAccrual.sNomCode = ""
            End If

            If Not drDB.IsDBNull(drDB.GetOrdinal("RefNo")) Then
                objAccrual.sRefNo = drDB("RefNo")
            Else
                objAccrual.sRefNo = ""
            End If

            If Not drDB.IsDBNull(drDB.GetOrdinal("Amount")) Then
                objAccrual.fAmount = drDB("Amount")
            Else
                ' A null amount is loaded as 0, and null text columns become empty strings.
                objAccrual.fAmount = 0
            End If

            If Not drDB.IsDBNull(drDB.GetOrdinal("Detail")) Then
                objAccrual.sDetail = drDB("Detail")
            Else
                objAccrual.sDetail = ""
            End If
        End If

        drDB.Close()
        drDB = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Has no Catch, so reader or conversion errors reach the caller after the connection is
    ''' closed.
    ''' </summary>
    Public Shared Function dbAccrualLoad(ByRef objAccrual As clsAccrual) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbAccrualLoad(objDBConn, objAccrual)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try

    End Function

    'User Customising Grid fields
    '============================
    Public Shared Function dbUserGridFieldsLoad(ByRef objDBConn As SqlClient.SqlConnection, ByRef objctlCustomise As ctlCustomise) As Boolean
        ' Loads the saved column layout for one grid, keyed by the global gobjUser.sUserID and the
        ' grid control's Name. Each row with a FieldName is passed to the control's AddField in
        ' reader order. An empty result adds nothing and still returns True.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spUserGridFieldsLoad", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim drDB As SqlClient.SqlDataReader

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        prmDB.Value = gobjUser.sUserID
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@GridID", SqlDbType.NVarChar)
        prmDB.Value = objctlCustomise.Grid.Name
        cmdDB.Parameters.Add(prmDB)

        drDB = cmdDB.ExecuteReader

        Do While (drDB.Read = True)
            ' Only FieldName is null-checked; Visible and Width are handed to AddField exactly as
            ' the reader returns them.
            If Not drDB.IsDBNull(drDB.GetOrdinal("FieldName")) Then
                objctlCustomise.AddField(drDB("FieldName"), drDB("Visible"), drDB("Width"))
            End If

        Loop

        drDB.Close()
        drDB = Nothing
        Return True
    End Function

    Public Shared Function dbUserGridFieldsLoad(ByRef objctlCustomise As ctlCustomise) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbUserGridFieldsLoad(objDBConn, objctlCustomise)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Saves a grid layout as the control's three split strings for field names, visibility and
    ''' widths, keyed like the load. It returns True only when the procedure's scalar converts to a
    ''' Long greater than zero.
    ''' </summary>
    Public Shared Function dbUserGridFieldsSave(ByRef objDBConn As SqlClient.SqlConnection, ByRef objctlCustomise As ctlCustomise) As Boolean
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spUserGridFieldsSave", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim lID As Long

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@UserID", SqlDbType.NVarChar)
        prmDB.Value = gobjUser.sUserID
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@GridID", SqlDbType.NVarChar)
        prmDB.Value = objctlCustomise.Grid.Name
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@FieldSplit", SqlDbType.NVarChar)
        prmDB.Value = objctlCustomise.sFieldSplit
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@VisibleSplit", SqlDbType.NVarChar)
        prmDB.Value = objctlCustomise.sVisibleSplit
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@WidthSplit", SqlDbType.NVarChar)
        prmDB.Value = objctlCustomise.sWidthSplit
        cmdDB.Parameters.Add(prmDB)

        ' A Nothing scalar converts to 0, which gives False.
        lID = cmdDB.ExecuteScalar
        If (lID > 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Exceptions from saving reach the caller after the connection is closed.
    ''' </summary>
    Public Shared Function dbUserGridFieldsSave(ByRef objctlCustomise As ctlCustomise) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbUserGridFieldsSave(objDBConn, objctlCustomise)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    'Extra detail fields
    '===================
    Public Shared Function dbExtraDetailFieldLoad(ByRef objDBConn As SqlClient.SqlConnection, ByRef objExtraDetailField As clsExtraDetailField) As Boolean
        ' Fills Caption and FieldType of one extra detail field, found by its lID and sType. A
        ' missing row leaves both fields untouched, and the method still returns True.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spExtraDetailFieldLoad", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim drDB As SqlClient.SqlDataReader

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        prmDB = New SqlClient.SqlParameter("@ID", SqlDbType.Int)
        prmDB.Value = objExtraDetailField.lID
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@Type", SqlDbType.NVarChar)
        prmDB.Value = objExtraDetailField.sType
        cmdDB.Parameters.Add(prmDB)

        drDB = cmdDB.ExecuteReader

        If (drDB.Read = True) Then
            ' IIf evaluates both branches, so drDB("Caption") is read even for a null column; the
            ' reader returns DBNull.Value there, which is then discarded in favour of Nothing.
            objExtraDetailField.sCaption = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Caption")), drDB("Caption"), Nothing)
            objExtraDetailField.sFieldType = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("FieldType")), drDB("FieldType"), Nothing)
        End If

        drDB.Close()
        drDB = Nothing

        Return True
    End Function

    Public Shared Function dbExtraDetailFieldLoad(ByRef objExtraDetailField As clsExtraDetailField) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If

        Try
            Return dbExtraDetailFieldLoad(objDBConn, objExtraDetailField)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    'Currency
    '========
    Public Shared Function dbGetAllCurrencies(ByRef objDBConn As SqlClient.SqlConnection) As List(Of clsCurrency)
        ' Builds a new list on every call with one clsCurrency per row. Null text columns become
        ' Nothing, null amounts become 0 and null flags become False. A result with no rows
        ' returns an empty list, not Nothing.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spGetAllCurrencies", objDBConn)
        Dim drDB As SqlClient.SqlDataReader
        Dim objCurrency As clsCurrency
        Dim objCurrencies As List(Of clsCurrency)

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure

        objCurrencies = New List(Of clsCurrency)
        drDB = cmdDB.ExecuteReader
        Do While (drDB.Read = True)
            objCurrency = New clsCurrency
            objCurrency.Code = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Code")), drDB("Code"), Nothing)
            objCurrency.Name = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Name")), drDB("Name"), Nothing)
            objCurrency.ForeignValue = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("ForeignValue")), drDB("ForeignValue"), 0)
            objCurrency.LocalValue = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("LocalValue")), drDB("LocalValue"), 0)
            objCurrency.Fixed = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Fixed")), drDB("Fixed"), False)
            objCurrency.Base = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Base")), drDB("Base"), False)
            objCurrency.Euro = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Euro")), drDB("Euro"), False)
            objCurrency.Symbol = IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Symbol")), drDB("Symbol"), Nothing)

            objCurrencies.Add(objCurrency)
        Loop
        drDB.Close()
        drDB = Nothing

        Return objCurrencies
    End Function

    ''' <summary>
    ''' Has no Catch, so query errors propagate to the caller instead of returning an empty list.
    ''' </summary>
    Public Shared Function dbGetAllCurrencies() As List(Of clsCurrency)
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If
        Try
            Return dbGetAllCurrencies(objDBConn)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function
    'Transfer of a matter between clients
    Public Shared Function dbMatterTransfer(ByRef objDBConn As SqlClient.SqlConnection, ByVal sMatterNo As String, ByVal sOldClient As String, ByVal sNewClient As String) As Boolean
        ' Moves one matter from the old client to the new one through spMatterTransfer and returns
        ' its scalar converted to Boolean. An empty result gives False.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spMatterTransfer", objDBConn)
        Dim prmDB As SqlClient.SqlParameter

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure
        ' A CommandTimeout of 0 makes the command wait without a time limit instead of using the
        ' default timeout.
        cmdDB.CommandTimeout = 0

        prmDB = New SqlClient.SqlParameter("@MatterNo", SqlDbType.NVarChar)
        prmDB.Value = sMatterNo
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@OldClient", SqlDbType.NVarChar)
        prmDB.Value = sOldClient
        cmdDB.Parameters.Add(prmDB)

        prmDB = New SqlClient.SqlParameter("@NewClient", SqlDbType.NVarChar)
        prmDB.Value = sNewClient
        cmdDB.Parameters.Add(prmDB)

        Return cmdDB.ExecuteScalar
    End Function

    Public Shared Function dbMatterTransfer(ByVal sMatterNo As String, ByVal sOldClient As String, ByVal sNewClient As String) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then LogError("Database connection not available")
        ' There is no Catch here, so an exception from the transfer reaches the caller.
        Dim bAns As Boolean
        Try
            ' Storing the result in bAns lets the Finally block close the connection before the
            ' value is returned.
            bAns = dbMatterTransfer(objDBConn, sMatterNo, sOldClient, sNewClient)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
        Return bAns
    End Function

    'Matter Allocations
    '==================
    Public Shared Function dbLoadMatterAllocations(ByRef objDBConn As SqlClient.SqlConnection, ByVal sClient As String, ByVal sMatter As String) As List(Of clsAllocationItem)
        ' Returns one clsAllocationItem per row for a client and matter. Any exception shows an
        ' error message through clsMessage.ShowError and returns Nothing, so callers must tell
        ' Nothing apart from an empty list.
        Dim cmdDB As New System.Data.SqlClient.SqlCommand("spLoadMatterAllocations", objDBConn)
        Dim prmDB As SqlClient.SqlParameter
        Dim objTransactionData As List(Of clsAllocationItem)
        Dim objTransaction As clsAllocationItem
        Dim drDB As SqlClient.SqlDataReader

        cmdDB.CommandType = System.Data.CommandType.StoredProcedure
        cmdDB.CommandTimeout = 0

        Try
            prmDB = New SqlClient.SqlParameter("@Client", SqlDbType.NVarChar)
            prmDB.Value = sClient
            cmdDB.Parameters.Add(prmDB)

            prmDB = New SqlClient.SqlParameter("@Matter", SqlDbType.NVarChar)
            prmDB.Value = sMatter
            cmdDB.Parameters.Add(prmDB)

            objTransactionData = New List(Of clsAllocationItem)

            drDB = cmdDB.ExecuteReader
            Do While (drDB.Read = True)
                objTransaction = New clsAllocationItem

                ' Number, Name, Type, TotalAmount and Allocated are read without null checks; a
                ' null in any of them causes a conversion error that the Catch below handles.
                objTransaction.plID = drDB("Number")
                ' Appends two spaces and the date, formatted with the "d" short-date pattern in
                ' parentheses, to the name when Date is not null. Otherwise the name is used
                ' alone.
                objTransaction.psName = drDB("Name") & IIf(Not drDB.IsDBNull(drDB.GetOrdinal("Date")), "  (" & Format(drDB("Date"), "d") & ")", "")
                objTransaction.psType = drDB("Type")
                ' Only a Type of exactly "I" fills the debit pair, and every other type fills the
                ' credit pair. For example, Type "I" with TotalAmount 500 and Allocated 200 sets
                ' pfDrTotal to 500 and pfDrAllocated to 200, leaving the credit fields at their
                ' defaults.
                If (drDB("Type") = "I") Then
                    objTransaction.pfDrTotal = drDB("TotalAmount")
                    objTransaction.pfDrAllocated = drDB("Allocated")
                Else
                    objTransaction.pfCrTotal = drDB("TotalAmount")
                    objTransaction.pfCrAllocated = drDB("Allocated")
                End If

                objTransactionData.Add(objTransaction)
            Loop
            drDB.Close()
            drDB = Nothing

            Return objTransactionData
        Catch ex As Exception
            ' The full exception text goes to the user message rather than LogError.
            clsMessage.ShowError("An unexpected error has occurred", ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Has no Try block. The inner overload handles its own query errors, so a failed load shows up
    ''' here as a Nothing result.
    ''' </summary>
    Public Shared Function dbLoadMatterAllocations(ByVal sClient As String, ByVal sMatter As String) As List(Of clsAllocationItem)
        Dim objDBConn As SqlConnection = OpenDBConn()
        If (objDBConn Is Nothing) Then
            LogError("Database connection not available")
        End If
        Dim ans As List(Of clsAllocationItem) = dbLoadMatterAllocations(objDBConn, sClient, sMatter)
        ' Close is called directly, without the Nothing check used by the other wrappers.
        objDBConn.Close()
        Return ans
    End Function

End Class
