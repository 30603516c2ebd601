' Reads and writes ledger and lookup data through stored procedures on SQL Server, exposing nearly
' every operation as a pair of shared overloads. The overload that takes a SqlConnection builds a
' stored-procedure command with typed, named parameters, runs it on the caller's open connection
' and never closes that connection. The overload without a connection opens one through
' OpenDBConn, delegates to its twin and closes the connection in Finally. Values flow in from
' arguments or from fields of clsDisbursement, clsListItem and clsWorkType, and flow back through
' ByRef arguments, object fields or a Boolean result. The operations cover client and matter
' lookups for a transaction, multi-split disbursement entry, period-end clearing of several
' ledgers, and list item and work type maintenance.
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Partial Public Class DataAccess

#Region "Private Methods"

    ''' <summary>
    ''' Looks up the client account and matter for one transaction on the caller's open connection.
    ''' Results come back only through the ByRef sClient and sMatter arguments. If the procedure
    ''' returns no row, both arguments keep whatever values the caller passed in, and the function
    ''' still returns True, so True does not mean the transaction was found.
    ''' </summary>
    Public Shared Function dbGetDisbClientMatter(ByRef objDBConn As SqlConnection, ByRef lTransNo As Long, ByRef sClient As String, ByRef sMatter As String) As Boolean
        Dim objCmd As New SqlCommand("spGetDisbClientMatter", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@TransNo", SqlDbType.Int)
        objParam.Value = lTransNo
        objCmd.Parameters.Add(objParam)

        ' Only the first row is read. Any further rows the procedure returns are ignored.
        Dim objReader1 As SqlDataReader = objCmd.ExecuteReader
        If objReader1.Read Then
            ' A NULL column becomes an empty string rather than Nothing, so callers of this method
            ' can test for "" alone.
            If Not objReader1.IsDBNull(objReader1.GetOrdinal("AccNo")) Then
                sClient = objReader1("AccNo")
            Else
                sClient = ""
            End If
            If Not objReader1.IsDBNull(objReader1.GetOrdinal("MatterNo")) Then
                sMatter = objReader1("MatterNo")
            Else
                sMatter = ""
            End If
        End If
        ' The reader is closed before returning because a SqlConnection without multiple active
        ' result sets can hold only one open reader, and the same connection may be reused by the
        ' caller for its next command.
        objReader1.Close()
        objReader1 = Nothing

        ' Failures surface only as exceptions from ExecuteReader or the column reads. No path
        ' returns False.
        Return True
    End Function

    ''' <summary>
    ''' Opens its own connection for a single lookup. The ByRef arguments are passed straight
    ''' through, so the values set by the inner overload reach this method's caller.
    ''' </summary>
    Public Shared Function dbGetDisbClientMatter(ByRef lTransNo As Long, ByRef sClient As String, ByRef sMatter As String) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        ' Logging does not stop the call. With a Nothing connection the inner overload's command
        ' cannot execute and throws.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' There is no Catch here, unlike most wrappers below. An exception propagates to the
        ' caller after Finally has closed the connection.
        Try
            Return dbGetDisbClientMatter(objDBConn, lTransNo, sClient, sMatter)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same lookup pattern as dbGetDisbClientMatter, but also returns the transaction's total
    ''' amount through fAmount. When no row comes back, all three ByRef outputs keep the caller's
    ''' values and the result is still True.
    ''' </summary>
    Public Shared Function dbGetCashReceivedClientMatterAndAmount(ByRef objDBConn As SqlConnection, ByRef lTransNo As Long, ByRef sClient As String, ByRef sMatter As String, ByRef fAmount As Double) As Boolean
        Dim objCmd As New SqlCommand("spGetCashReceivedClientMatterAndAmount", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@TransNo", SqlDbType.Int)
        objParam.Value = lTransNo
        objCmd.Parameters.Add(objParam)

        Dim objReader1 As SqlDataReader = objCmd.ExecuteReader
        If objReader1.Read Then
            ' IIf evaluates both branches, so the column is read even when it is NULL. That read
            ' yields DBNull.Value, which IIf then discards. Unlike the disbursement lookup, a NULL
            ' here sets the string to Nothing, not "".
            sClient = IIf(Not objReader1.IsDBNull(objReader1.GetOrdinal("AccNo")), objReader1("AccNo"), Nothing)
            sMatter = IIf(Not objReader1.IsDBNull(objReader1.GetOrdinal("MatterNo")), objReader1("MatterNo"), Nothing)
            ' A NULL total becomes 0. Otherwise the returned value is converted to Double on
            ' assignment.
            fAmount = IIf(Not objReader1.IsDBNull(objReader1.GetOrdinal("TotalAmount")), objReader1("TotalAmount"), 0)
        End If
        objReader1.Close()
        objReader1 = Nothing

        Return True
    End Function

    Public Shared Function dbGetCashReceivedClientMatterAndAmount(ByRef lTransNo As Long, ByRef sClient As String, ByRef sMatter As String, ByRef fAmount As Double) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try
            Return dbGetCashReceivedClientMatterAndAmount(objDBConn, lTransNo, sClient, sMatter, fAmount)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Inserts one disbursement, carrying its client, matter and amount splits as NVarChar strings,
    ''' and writes the new transaction number back into objDisbursement.lTransNo. Parameters are
    ''' bound by name, because the command type is StoredProcedure.
    ''' </summary>
    Public Shared Function dbDisbursementMultAdd(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean
        Dim lErrNum As Long

        Dim objCmd As New SqlCommand("spDisbursementMultAdd", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@IsMemo", SqlDbType.Bit)
        objParam.Value = objDisbursement.bIsMemo
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objParam.Value = objDisbursement.dTransDate
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@BankCode", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sBankCode
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sRefNo
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Amount", SqlDbType.Money)
        objParam.Value = objDisbursement.fAmount
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@ClientSplit", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sClientSplit
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@MatterSplit", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sMatterSplit
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sAmountSplit
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@3rdParty", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.s3rdParty
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@IncludeInReturn", SqlDbType.Bit)
        objParam.Value = objDisbursement.bIncludeInReturn
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sDetail1
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sDetail2
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sDetail3
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sDetail4
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sDetail5
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@DisbType", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sDisbType
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@OutlayAnal", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.sOutlayAnal
        objCmd.Parameters.Add(objParam)
        ' @VatCode is sent only for disbursement type "E". For every other type the procedure
        ' receives no @VatCode argument at all.
        If objDisbursement.sDisbType = "E" Then
            objParam = New SqlParameter("@VatCode", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sVatCode
            objCmd.Parameters.Add(objParam)
        End If

        ' The scalar result is converted to Long. An empty result set makes ExecuteScalar return
        ' Nothing, and Nothing converts to 0.
        lErrNum = objCmd.ExecuteScalar()
        ' Only a positive result counts as the new transaction number. For example, a result of
        ' 1523 sets lTransNo to 1523 and returns True, while 0 or -1 returns False and leaves
        ' lTransNo untouched.
        If lErrNum > 0 Then
            objDisbursement.lTransNo = lErrNum
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Connection-owning wrapper with no Catch, so insert errors reach the caller once the
    ''' connection is closed. The ByRef object lets the caller see the assigned lTransNo.
    ''' </summary>
    Public Shared Function dbDisbursementMultAdd(ByRef objDisbursement As clsDisbursement) As Boolean
        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try
            Return dbDisbursementMultAdd(objDBConn, objDisbursement)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the code is not accepted by the matching validator, which is the inverse
    ''' of that validator's result. All three validators share one connection opened here.
    ''' </summary>
    Public Shared Function dbCheckLookUpUnique(ByVal LookupGroup As ctlLookup.enumLookupGroup, ByVal sCode As String) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            ' A lookup group other than the three listed falls out of the Select without a Return.
            ' The function then yields its default value, False.
            Select Case LookupGroup
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                    Return Not dbValidateClientType(objDBConn, sCode)
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                    Return Not dbValidateMatterType(objDBConn, sCode)
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                    Return Not dbValidateMatterSubType(objDBConn, sCode)

            End Select
        Catch ex As Exception
            ' After logging, execution leaves the Try without a Return, so an exception also gives
            ' False.
            LogError(ex)
        Finally
            ' Any exception from Close is swallowed by the empty Catch, including the one thrown
            ' when the connection is Nothing. Clearing the local variable keeps cleanup from
            ' raising.
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Runs the nominal period-end clear as at dAsAt for the given nominal code. Success is judged
    ''' solely by whether the procedure returns a result.
    ''' </summary>
    Public Shared Function dbPeriodEndClearNominal(ByRef objDBConn As SqlConnection, ByVal dAsAt As Date, ByVal sIENomCode As String) As Boolean
        Dim objCmd As New SqlCommand("spPeriodEndClearNominal", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@dAsAt", SqlDbType.DateTime)
        objParam.Value = dAsAt
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@IENomCode", SqlDbType.NVarChar)
        objParam.Value = sIENomCode
        objCmd.Parameters.Add(objParam)

        ' ExecuteScalar returns Nothing only when the procedure produces no result set or no rows.
        ' A row whose first column is NULL yields DBNull.Value, which still counts as success.
        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Any exception, including one caused by a missing connection, is logged and turned into
    ''' False, because the function ends without reaching a Return.
    ''' </summary>
    Public Shared Function dbPeriodEndClearNominal(ByVal dAsAt As Date, ByVal sIENomCode As String) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbPeriodEndClearNominal(objDBConn, dAsAt, sIENomCode)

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
    ''' Period-end clear of the office ledger as at dAsAt. It uses the same success rule as the
    ''' nominal clear: True whenever the procedure returns at least one row.
    ''' </summary>
    Public Shared Function dbPeriodEndClearOffice(ByRef objDBConn As SqlConnection, ByVal dAsAt As Date) As Boolean
        Dim objCmd As New SqlCommand("spPeriodEndClearOffice", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@dAsAt", SqlDbType.DateTime)
        objParam.Value = dAsAt
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The parameter has no declared type, so any object is accepted here and the conversion
    ''' happens on the next call.
    ''' </summary>
    Public Shared Function dbPeriodEndClearOffice(ByVal dAsAt) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            ' CDate converts strings using the current culture. A value that cannot be converted
            ' throws InvalidCastException, which the Catch logs before the method returns False.
            Return dbPeriodEndClearOffice(objDBConn, CDate(dAsAt))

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
    ''' Period-end clear of client balances as at dAsAt, optionally restricted to one account
    ''' number.
    ''' </summary>
    Public Shared Function dbPeriodEndClearClient(ByRef objDBConn As SqlConnection, ByVal sClient As String, ByVal dAsAt As Date) As Boolean
        Dim objCmd As New SqlCommand("spPeriodEndClearClient", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As SqlParameter
        ' In Visual Basic, comparing a string with Nothing treats Nothing as "". Both Nothing and
        ' "" therefore skip @ProcessAccountNo, and the procedure runs without that argument.
        If sClient <> Nothing Then
            objParam = New SqlParameter("@ProcessAccountNo", SqlDbType.NVarChar)
            objParam.Value = sClient
            objCmd.Parameters.Add(objParam)
        End If
        objParam = New SqlParameter("@dAsAt", SqlDbType.DateTime)
        objParam.Value = dAsAt
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Wraps the client clear in its own connection. Exceptions are logged and reported as False.
    ''' </summary>
    Public Shared Function dbPeriodEndClearClient(ByVal sClient As String, ByVal dAsat As Date) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbPeriodEndClearClient(objDBConn, sClient, dAsat)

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
    ''' Period-end clear of the purchases ledger as at dAsAt. Nothing from ExecuteScalar means
    ''' failure, and any returned row means success.
    ''' </summary>
    Public Shared Function dbPeriodEndClearPurchases(ByRef objDBConn As SqlConnection, ByVal dAsat As Date) As Boolean
        Dim objCmd As New SqlCommand("spPeriodEndClearPurchases", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objParam As New SqlParameter("@dAsAt", SqlDbType.DateTime)
        objParam.Value = dAsat
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    Public Shared Function dbPeriodEndClearPurchases(ByVal dAsAt As Date) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbPeriodEndClearPurchases(objDBConn, dAsAt)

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
    ''' Period-end clear of third-party balances as at dAsAt, using the same result rule as the
    ''' other clear procedures.
    ''' </summary>
    Public Shared Function dbPeriodEndClearThirdParty(ByRef objDBConn As SqlConnection, ByVal dAsAt As Date) As Boolean
        Dim objCmd As New SqlCommand("spPeriodEndClearThirdParty", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@dAsAt", SqlDbType.DateTime)
        objParam.Value = dAsAt
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Opens a connection for the third-party clear, logs any exception, returns False on failure
    ''' and always attempts Close.
    ''' </summary>
    Public Shared Function dbPeriodEndClearThirdParty(ByVal dAsAt As Date) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbPeriodEndClearThirdParty(objDBConn, dAsAt)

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
    ''' Adds a code and description to the lookup table named by objListItem.Tablename.
    ''' </summary>
    Public Shared Function dbListItemAdd(ByRef objDBConn As SqlConnection, ByRef objListItem As clsListItem) As Boolean
        Dim objCmd As New SqlCommand("spListItemAdd", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter
        objParam = New SqlParameter("@Tablename", SqlDbType.NVarChar)
        objParam.Value = objListItem.Tablename
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objListItem.Code
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Description", SqlDbType.NVarChar)
        objParam.Value = objListItem.Description
        objCmd.Parameters.Add(objParam)

        ' The scalar result is converted implicitly to Boolean. Nothing and numeric zero give
        ' False, and any other number gives True.
        Return objCmd.ExecuteScalar
    End Function

    ''' <summary>
    ''' Takes the list item ByVal. The inner overload does not change it, so nothing needs to flow
    ''' back.
    ''' </summary>
    Public Shared Function dbListItemAdd(ByVal objListItem As clsListItem) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbListItemAdd(objDBConn, objListItem)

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
    ''' Updates the description of the item identified by Tablename and Code. It returns False only
    ''' when the procedure yields no row.
    ''' </summary>
    Public Shared Function dbListItemEdit(ByRef objDBConn As SqlConnection, ByRef objListItem As clsListItem) As Boolean
        Dim objCmd As New SqlCommand("spListItemEdit", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter
        objParam = New SqlParameter("@Tablename", SqlDbType.NVarChar)
        objParam.Value = objListItem.Tablename
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objListItem.Code
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Description", SqlDbType.NVarChar)
        objParam.Value = objListItem.Description
        objCmd.Parameters.Add(objParam)

        ' This uses the Is Nothing test rather than a Boolean conversion, unlike dbListItemAdd, so
        ' a returned 0 still counts as success here.
        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    Public Shared Function dbListItemEdit(ByVal objListItem As clsListItem) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbListItemEdit(objDBConn, objListItem)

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
    ''' Deletes the item identified by Tablename and Code. Description is not sent.
    ''' </summary>
    Public Shared Function dbListItemDelete(ByRef objDBConn As SqlConnection, ByRef objListItem As clsListItem) As Boolean
        Dim objCmd As New SqlCommand("spListItemDelete", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objParam As SqlParameter
        objParam = New SqlParameter("@Tablename", SqlDbType.NVarChar)
        objParam.Value = objListItem.Tablename
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objListItem.Code
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    Public Shared Function dbListItemDelete(ByVal objListItem As clsListItem) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbListItemDelete(objDBConn, objListItem)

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
    ''' Fills objListItem.Description for the item identified by Tablename and Code, modifying the
    ''' passed object in place.
    ''' </summary>
    Public Shared Function dbListItemLoad(ByRef objDBConn As SqlConnection, ByRef objListItem As clsListItem) As Boolean
        Dim objCmd As New SqlCommand("spListItemLoad", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@Tablename", SqlDbType.NVarChar)
        objParam.Value = objListItem.Tablename
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objListItem.Code
        objCmd.Parameters.Add(objParam)

        Dim objReader1 As SqlDataReader = objCmd.ExecuteReader
        ' If no row matches, Description keeps its previous value and the method still returns
        ' True.
        If objReader1.Read Then
            ' A NULL description is stored as Nothing, not "".
            objListItem.Description = IIf(Not objReader1.IsDBNull(objReader1.GetOrdinal("Description")), objReader1("Description"), Nothing)
        End If
        objReader1.Close()
        objReader1 = Nothing

        Return True
    End Function

    ''' <summary>
    ''' The object is passed ByVal, but it is a reference type, so the Description loaded by the
    ''' inner overload is visible to the caller.
    ''' </summary>
    Public Shared Function dbListItemLoad(ByVal objListItem As clsListItem) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbListItemLoad(objDBConn, objListItem)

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
    ''' Inserts a work type from its Code, Description and PorN fields. True means the procedure
    ''' returned at least one row.
    ''' </summary>
    Public Shared Function dbWorkTypeAdd(ByRef objDBConn As SqlConnection, ByRef objWorkType As clsWorkType) As Boolean
        Dim objCmd As New SqlCommand("spWorkTypeAdd", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objWorkType.Code
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Description", SqlDbType.NVarChar)
        objParam.Value = objWorkType.Description
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@PorN", SqlDbType.NVarChar)
        objParam.Value = objWorkType.PorN
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    Public Shared Function dbWorkTypeAdd(ByVal objWorkType As clsWorkType) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbWorkTypeAdd(objDBConn, objWorkType)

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
    ''' Updates an existing work type. It sends the same three parameters as the add, keyed by Code,
    ''' and applies the same row-based success rule.
    ''' </summary>
    Public Shared Function dbWorkTypeEdit(ByRef objDBConn As SqlConnection, ByRef objWorkType As clsWorkType) As Boolean
        Dim objCmd As New SqlCommand("spWorkTypeEdit", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objWorkType.Code
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Description", SqlDbType.NVarChar)
        objParam.Value = objWorkType.Description
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@PorN", SqlDbType.NVarChar)
        objParam.Value = objWorkType.PorN
        objCmd.Parameters.Add(objParam)

        If objCmd.ExecuteScalar Is Nothing Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Runs the work type update on a connection it owns. Exceptions are logged and the method
    ''' returns False, and the connection close is always attempted in Finally.
    ''' </summary>
    Public Shared Function dbWorkTypeEdit(ByVal objWorkType As clsWorkType) As Boolean
        Dim objDBConn As SqlConnection
        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try

            Return dbWorkTypeEdit(objDBConn, objWorkType)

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


#End Region
End Class
