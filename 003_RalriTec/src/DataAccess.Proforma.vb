' Wraps SQL Server stored procedures that update and reset matter allocations, check whether
' posted transactions may be edited, and add or delete proforma billing, cash received and
' recurring purchase entries. Almost every operation is a pair of overloads. One overload takes an
' already open SqlConnection, builds a stored-procedure command, binds the arguments or an
' entity's fields as typed parameters, and turns the single scalar the procedure returns into the
' result. The other gets a connection from OpenDBConn, delegates to the first and closes the
' connection afterwards. The add methods write the new key the procedure returns back into the
' entity passed in, so callers read the identity from the object after a True result.
Imports System.Data.SqlClient
Imports PribetiaAddin
Imports System.Security.Cryptography

Partial Public Class DataAccess

    ''' <summary>
    ''' Sends the two split strings to spUpdateMatterAllocations and treats its scalar as the
    ''' success flag. CType on the scalar follows VB conversion rules: a returned 1 gives True, 0
    ''' gives False, an empty result set (Nothing) gives False, and a DBNull value throws
    ''' InvalidCastException. The caller owns the connection, which must already be open.
    ''' </summary>
    Public Shared Function dbUpdateMatterAllocations(ByRef objDBConn As SqlConnection, sInvNoSplit As String, sAmountSplit As String) As Boolean

        Dim Command As New SqlCommand("spUpdateMatterAllocations", objDBConn)
        Dim parameter As SqlParameter

        Command.CommandType = CommandType.StoredProcedure
        ' A timeout of zero lets the command run with no time limit, so a long allocation update
        ' is not cut off by the default 30-second limit.
        Command.CommandTimeout = 0


        ' NVarChar with no explicit size lets the provider size the parameter from the string
        ' passed, so long split strings are not truncated here.
        parameter = New SqlParameter("@InvNoSplit", SqlDbType.NVarChar)
        parameter.Value = sInvNoSplit
        Command.Parameters.Add(parameter)

        parameter = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        parameter.Value = sAmountSplit
        Command.Parameters.Add(parameter)


        Return CType(Command.ExecuteScalar(), Boolean)

    End Function

    ''' <summary>
    ''' Opens its own connection, runs the update and closes the connection. There is no exception
    ''' handling here, so any database error from the inner call reaches the caller.
    ''' </summary>
    Public Shared Function dbUpdateMatterAllocations(sInvNoSplit As String, sAmountSplit As String) As Boolean
        Dim bRes As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbUpdateMatterAllocations(objDBConn, sInvNoSplit, sAmountSplit)
        objDBConn.Close()

        Return bRes

    End Function

    ''' <summary>
    ''' Calls spResetMatterAllocations for one matter and returns its scalar as a Boolean under the
    ''' same conversion rules as the update: non-zero gives True, zero or no row gives False.
    ''' </summary>
    Public Shared Function dbResetMatterAllocations(ByRef objDBConn As SqlConnection, sMatter As String) As Boolean

        Dim Command As New SqlCommand("spResetMatterAllocations", objDBConn)
        Dim parameter As SqlParameter

        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0


        parameter = New SqlParameter("@Matter", SqlDbType.NVarChar)
        parameter.Value = sMatter
        Command.Parameters.Add(parameter)



        Return CType(Command.ExecuteScalar(), Boolean)

    End Function

    ''' <summary>
    ''' Follows the same open, call, close pattern as the update wrapper, and errors are not caught
    ''' here.
    ''' </summary>
    Public Shared Function dbResetMatterAllocations(sMatter As String) As Boolean
        Dim bRes As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbResetMatterAllocations(objDBConn, sMatter)
        objDBConn.Close()

        Return bRes

    End Function

    ''' <summary>
    ''' Asks spValidateDisbursementEdit whether the disbursement with this transaction number may be
    ''' edited. The Long argument is bound to an Int parameter, so it must fit the 32-bit signed
    ''' range; larger values fail when the command executes. CBool of an empty result gives False.
    ''' </summary>
    Public Shared Function dbValidateDisbursementEdit(ByRef objDBConn As SqlConnection, lDisbNo As Long) As Boolean
        Dim Command As SqlCommand
        Dim parameter As SqlParameter

        Command = New SqlCommand("spValidateDisbursementEdit", objDBConn)
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0

        parameter = New SqlParameter("@TransNo", SqlDbType.Int)
        parameter.Value = lDisbNo
        Command.Parameters.Add(parameter)

        Return CBool(Command.ExecuteScalar())
    End Function

    ''' <summary>
    ''' Opens a connection, runs the check and closes the connection, so the caller receives either
    ''' the procedure's verdict or the exception it raised.
    ''' </summary>
    Public Shared Function dbValidateDisbursementEdit(lDisbNo As Long) As Boolean
        Dim bRes As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbValidateDisbursementEdit(objDBConn, lDisbNo)
        objDBConn.Close()

        Return bRes
    End Function

    ''' <summary>
    ''' Built the same way as the disbursement check but calls spValidateLinkedDisbursementEdit. The
    ''' two verdicts come from separate procedures, so a caller that needs both must call both.
    ''' </summary>
    Public Shared Function dbValidateLinkedDisbursementEdit(ByRef objDBConn As SqlConnection, lDisbNo As Long) As Boolean
        Dim Command As SqlCommand
        Dim parameter As SqlParameter

        Command = New SqlCommand("spValidateLinkedDisbursementEdit", objDBConn)
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0

        parameter = New SqlParameter("@TransNo", SqlDbType.Int)
        parameter.Value = lDisbNo
        Command.Parameters.Add(parameter)

        Return CBool(Command.ExecuteScalar())
    End Function

    Public Shared Function dbValidateLinkedDisbursementEdit(lDisbNo As Long) As Boolean
        Dim bRes As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbValidateLinkedDisbursementEdit(objDBConn, lDisbNo)
        objDBConn.Close()

        Return bRes
    End Function

    Public Shared Function dbValidateCashReceivedEdit(ByRef objDBConn As SqlConnection, lTransNo As Long) As Boolean
        Dim Command As SqlCommand
        Dim parameter As SqlParameter

        Command = New SqlCommand("spValidateCashReceivedEdit", objDBConn)
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0

        parameter = New SqlParameter("@TransNo", SqlDbType.Int)
        parameter.Value = lTransNo
        Command.Parameters.Add(parameter)

        Return CBool(Command.ExecuteScalar())
    End Function

    Public Shared Function dbValidateCashReceivedEdit(lTransNo As Long) As Boolean
        Dim bRes As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbValidateCashReceivedEdit(objDBConn, lTransNo)
        objDBConn.Close()

        Return bRes
    End Function

    ''' <summary>
    ''' Edit check for a bank and cash entry, built exactly like the other validators; only the
    ''' procedure name differs.
    ''' </summary>
    Public Shared Function dbValidateBankandCashEntryEdit(ByRef objDBConn As SqlConnection, lTransNo As Long) As Boolean
        Dim Command As SqlCommand
        Dim parameter As SqlParameter

        Command = New SqlCommand("spValidateBankandCashEntryEdit", objDBConn)
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0

        parameter = New SqlParameter("@TransNo", SqlDbType.Int)
        parameter.Value = lTransNo
        Command.Parameters.Add(parameter)

        Return CBool(Command.ExecuteScalar())
    End Function

    Public Shared Function dbValidateBankandCashEntryEdit(lTransNo As Long) As Boolean
        Dim bRes As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbValidateBankandCashEntryEdit(objDBConn, lTransNo)
        objDBConn.Close()

        Return bRes
    End Function

    ''' <summary>
    ''' This wrapper comes before its connection-taking overload in the class. The order has no
    ''' effect, because the one-argument or two-argument form is chosen by signature.
    ''' </summary>
    Public Shared Function dbValidatePurchaseInvoiceEdit(lTransNo As Long) As Boolean
        Dim bRes As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbValidatePurchaseInvoiceEdit(objDBConn, lTransNo)
        objDBConn.Close()

        Return bRes
    End Function

    ''' <summary>
    ''' Edit check for a purchase invoice; lTransNo must fit the Int parameter's range.
    ''' </summary>
    Public Shared Function dbValidatePurchaseInvoiceEdit(ByRef objDBConn As SqlConnection, lTransNo As Long) As Boolean
        Dim Command As SqlCommand
        Dim parameter As SqlParameter

        Command = New SqlCommand("spValidatePurchaseInvoiceEdit", objDBConn)
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0

        parameter = New SqlParameter("@TransNo", SqlDbType.Int)
        parameter.Value = lTransNo
        Command.Parameters.Add(parameter)

        Return CBool(Command.ExecuteScalar())
    End Function

    ''' <summary>
    ''' Opens a connection, checks a purchase payment edit and closes the connection, with no error
    ''' handling of its own.
    ''' </summary>
    Public Shared Function dbValidatePurchasePaymentEdit(lTransNo As Long) As Boolean
        Dim bRes As Boolean

        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        bRes = dbValidatePurchasePaymentEdit(objDBConn, lTransNo)
        objDBConn.Close()

        Return bRes
    End Function

    ''' <summary>
    ''' Edit check for a purchase payment through spValidatePurchasePaymentEdit, with the same Int
    ''' range rule for lTransNo.
    ''' </summary>
    Public Shared Function dbValidatePurchasePaymentEdit(ByRef objDBConn As SqlConnection, lTransNo As Long) As Boolean
        Dim Command As SqlCommand
        Dim parameter As SqlParameter

        Command = New SqlCommand("spValidatePurchasePaymentEdit", objDBConn)
        Command.CommandType = CommandType.StoredProcedure
        Command.CommandTimeout = 0

        parameter = New SqlParameter("@TransNo", SqlDbType.Int)
        parameter.Value = lTransNo
        Command.Parameters.Add(parameter)

        Return CBool(Command.ExecuteScalar())
    End Function

    ''' <summary>
    ''' Inserts a proforma billing transaction from the entity's fields and, on success, stores the
    ''' new transaction number in objDirectBillingTransaction.lTransNo. No CommandTimeout is set, so
    ''' the SqlCommand default of 30 seconds applies, unlike the validators above.
    ''' </summary>
    Public Shared Function dbProformaBillingAdd(ByRef objDBConn As SqlConnection, ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean
        Dim Command As SqlCommand
        Dim lRes As Long

        Command = New SqlCommand("spProformaBillingAdd", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        ' DateTime parameters accept only values within the SQL datetime range, so an unset
        ' DateTime.MinValue is rejected when the command executes. The Money parameters carry four
        ' decimal places.
        Command.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime)).Value = objDirectBillingTransaction.dTransDate
        Command.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sRefNo
        Command.Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sDetail1
        Command.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sClient
        Command.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sMatter
        Command.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money)).Value = objDirectBillingTransaction.fAmount
        Command.Parameters.Add(New SqlParameter("@VatAmount", SqlDbType.Money)).Value = objDirectBillingTransaction.fVatAmount
        Command.Parameters.Add(New SqlParameter("@TotalAmount", SqlDbType.Money)).Value = objDirectBillingTransaction.fTotalAmount
        Command.Parameters.Add(New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sAnalysisCode
        Command.Parameters.Add(New SqlParameter("@AnalysisIsSplit", SqlDbType.Bit)).Value = objDirectBillingTransaction.bAnalysisIsSplit

        ' The two analysis split parameters are added only when the split flag is set. When it is
        ' False they are left out of the call altogether rather than sent as null, so the
        ' procedure's own handling of absent parameters applies.
        If objDirectBillingTransaction.bAnalysisIsSplit = True Then
            Command.Parameters.Add(New SqlParameter("@AnalysisCodeSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sAnalysisCodeSplit
            Command.Parameters.Add(New SqlParameter("@AnalysisAmountSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sAnalysisAmountSplit
        End If

        ' Each per-line split field travels as one NVarChar string. The procedure, not this code,
        ' interprets their contents, so the strings must be built in the format it expects and
        ' kept in step with one another.
        Command.Parameters.Add(New SqlParameter("@DateSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sDateSplit
        Command.Parameters.Add(New SqlParameter("@DetailSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sDetailSplit
        Command.Parameters.Add(New SqlParameter("@TypeSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sTypeSplit
        Command.Parameters.Add(New SqlParameter("@AmountSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sAmountSplit
        Command.Parameters.Add(New SqlParameter("@VatSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sVatSplit
        Command.Parameters.Add(New SqlParameter("@VatAmountSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sVatAmountSplit
        Command.Parameters.Add(New SqlParameter("@TotalAmountSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sTotalAmountSplit
        Command.Parameters.Add(New SqlParameter("@DisbNoSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sDisbNoSplit
        Command.Parameters.Add(New SqlParameter("@DisbWOSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sDisbWOSplit
        Command.Parameters.Add(New SqlParameter("@DisbWOAccSplit", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sDisbWOAccSplit
        
        Command.Parameters.Add(New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.sForeignCurr
        ' Float maps to an 8-byte double, so the foreign amount is not rounded to the four decimal
        ' places of the Money fields.
        Command.Parameters.Add(New SqlParameter("@ForeignAmt", SqlDbType.Float)).Value = objDirectBillingTransaction.fForeignAmt

        ' CLng converts the procedure's scalar: no row yields Nothing, which CLng turns into 0,
        ' and DBNull throws.
        lRes = CLng(Command.ExecuteScalar())

        ' Only a positive result counts as a new key. A return of 1234 sets lTransNo to 1234 and
        ' gives True, while 0 or a negative value gives False and leaves lTransNo as it was.
        If lRes > 0 Then
            objDirectBillingTransaction.lTransNo = lRes

            Return True
        Else

            Return False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection, delegates the insert and always attempts to close the connection. Any
    ''' exception is logged instead of thrown. The function's return variable is then never
    ''' assigned, so the caller gets False, the Boolean default.
    ''' </summary>
    Public Shared Function dbProformaBillingAdd(ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbProformaBillingAdd = dbProformaBillingAdd(objDBConn, objDirectBillingTransaction)

        Catch ex As Exception
            General.LogError(ex)
        Finally
            ' The close has its own Try so that a failure while closing cannot raise a new
            ' exception from Finally and replace the logged error or the result already assigned.
            Try
                objDBConn.Close()
            Catch ex As Exception

            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Deletes the proforma billing transaction identified by the entity's lTransNo and reports
    ''' True when the procedure returns a positive value.
    ''' </summary>
    Public Shared Function dbProformaBillingDelete(ByRef objDBConn As SqlConnection, ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean
        Dim Command As SqlCommand
        Dim lRes As Long

        Command = New SqlCommand("spProformaBillingDelete", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        ' The numeric transaction number is bound to an NVarChar parameter, so it is sent as text
        ' and converted on the server side.
        Command.Parameters.Add(New SqlParameter("@TRANSNO", SqlDbType.NVarChar)).Value = objDirectBillingTransaction.lTransNo

        lRes = CLng(Command.ExecuteScalar())

        ' A result of 0, a negative number, or no row at all (which CLng turns into 0) is reported
        ' as False.
        If lRes > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Uses the same guarded pattern as the billing add wrapper: errors are logged and surface as a
    ''' False result, and a failing Close is swallowed.
    ''' </summary>
    Public Shared Function dbProformaBillingDelete(ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbProformaBillingDelete = dbProformaBillingDelete(objDBConn, objDirectBillingTransaction)

        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
                'do nothing
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Inserts a proforma cash receipt with its fee, VAT, outlays and discount breakdown. When the
    ''' returned key is positive, it is written to objCashReceived.lTransNo.
    ''' </summary>
    Public Shared Function dbProformaCashReceivedAdd(ByRef objDBConn As SqlConnection, ByRef objCashReceived As clsCashReceived) As Boolean
        Dim Command As SqlCommand
        Dim lRes As Long

        Command = New SqlCommand("spProformaCashReceivedAdd", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        Command.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime)).Value = objCashReceived.dTransDate
        Command.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar)).Value = objCashReceived.sRefNo
        Command.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar)).Value = objCashReceived.sClient
        Command.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar)).Value = objCashReceived.sMatter
        Command.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar)).Value = objCashReceived.sDetail1
        Command.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar)).Value = objCashReceived.sDetail2
        Command.Parameters.Add(New SqlParameter("@Detail3", SqlDbType.NVarChar)).Value = objCashReceived.sDetail3
        Command.Parameters.Add(New SqlParameter("@Detail4", SqlDbType.NVarChar)).Value = objCashReceived.sDetail4
        Command.Parameters.Add(New SqlParameter("@Detail5", SqlDbType.NVarChar)).Value = objCashReceived.sDetail5
        ' The breakdown amounts are passed as given; this method does not check that they add up
        ' to fAmount.
        Command.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money)).Value = objCashReceived.fAmount
        Command.Parameters.Add(New SqlParameter("@FeesAmount", SqlDbType.Money)).Value = objCashReceived.fFeesAmount
        Command.Parameters.Add(New SqlParameter("@VatAmount", SqlDbType.Money)).Value = objCashReceived.fVatAmount
        Command.Parameters.Add(New SqlParameter("@OutlaysAmount", SqlDbType.Money)).Value = objCashReceived.fOutlaysAmount
        Command.Parameters.Add(New SqlParameter("@DiscountAmount", SqlDbType.Money)).Value = objCashReceived.fDiscountAmount
        Command.Parameters.Add(New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)).Value = objCashReceived.sForeignCurr
        Command.Parameters.Add(New SqlParameter("@ForeignAmt", SqlDbType.Float)).Value = objCashReceived.fForeignAmt

        lRes = CLng(Command.ExecuteScalar())

        ' Same rule as the billing add: a non-positive key returns False and leaves lTransNo
        ' untouched.
        If lRes > 0 Then
            objCashReceived.lTransNo = lRes

            Return True
        Else

            Return False
        End If
    End Function

    ''' <summary>
    ''' Logs rather than throws on failure, returning False. Here the close is guarded by a bare
    ''' Catch, and the reference is released after it.
    ''' </summary>
    Public Shared Function dbProformaCashReceivedAdd(ByRef objCashReceived As clsCashReceived) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbProformaCashReceivedAdd = dbProformaCashReceivedAdd(objDBConn, objCashReceived)

        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch

            End Try
            objDBConn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Stores a recurring purchase invoice template: supplier, start date, interval and iteration
    ''' count, amount, VAT code and detail lines. When the returned key is positive, it is set as
    ''' objRecurringPurchaseInvoice.lID.
    ''' </summary>
    Public Shared Function dbRecurringPurchaseInvoiceAdd(ByRef objDBConn As SqlConnection, ByRef objRecurringPurchaseInvoice As clsRecurringPurchaseInvoice) As Boolean
        Dim Command As SqlCommand
        Dim lRes As Long

        Command = New SqlCommand("spRecurringPurchaseInvoiceAdd", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        Command.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sRefNo
        Command.Parameters.Add(New SqlParameter("@Description", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sDescription
        Command.Parameters.Add(New SqlParameter("@SuppCode", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sSuppCode
        Command.Parameters.Add(New SqlParameter("@DateStart", SqlDbType.DateTime)).Value = objRecurringPurchaseInvoice.dStart
        ' Interval and iteration count are passed as Int with no checks here; their meaning and
        ' units are defined by the procedure.
        Command.Parameters.Add(New SqlParameter("@Interval", SqlDbType.Int)).Value = objRecurringPurchaseInvoice.iInterval
        Command.Parameters.Add(New SqlParameter("@Iterations", SqlDbType.Int)).Value = objRecurringPurchaseInvoice.iIterations
        ' The procedure's @LogCode parameter receives the entity's analysis code.
        Command.Parameters.Add(New SqlParameter("@LogCode", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sAnalysisCode
        Command.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money)).Value = objRecurringPurchaseInvoice.fAmount
        Command.Parameters.Add(New SqlParameter("@VatCode", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sVatCode
        Command.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sDetail1
        Command.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sDetail2
        Command.Parameters.Add(New SqlParameter("@Detail3", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sDetail3
        Command.Parameters.Add(New SqlParameter("@Detail4", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sDetail4
        Command.Parameters.Add(New SqlParameter("@Detail5", SqlDbType.NVarChar)).Value = objRecurringPurchaseInvoice.sDetail5

        lRes = CLng(Command.ExecuteScalar())

        ' lID is assigned only for a positive result, so a failed insert leaves any earlier
        ' identifier in place.
        If lRes > 0 Then
            objRecurringPurchaseInvoice.lID = lRes

            Return True
        Else

            Return False
        End If
    End Function

    ''' <summary>
    ''' Guarded wrapper: opens a connection, delegates the insert, logs any exception and returns
    ''' False in that case, and always attempts to close.
    ''' </summary>
    Public Shared Function dbRecurringPurchaseInvoiceAdd(ByRef objRecurringPurchaseInvoice As clsRecurringPurchaseInvoice) As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbRecurringPurchaseInvoiceAdd = dbRecurringPurchaseInvoiceAdd(objDBConn, objRecurringPurchaseInvoice)

        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch

            End Try
            objDBConn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs spCalcRecurringPurchaseInvsDue with no parameters and returns its scalar as a Boolean;
    ''' the default 30-second command timeout applies.
    ''' </summary>
    Public Shared Function dbCalcRecurringPurchaseInvsDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim Command As SqlCommand

        Command = New SqlCommand("spCalcRecurringPurchaseInvsDue", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        Return CBool(Command.ExecuteScalar())

    End Function

    ''' <summary>
    ''' Guarded wrapper for the calculation, so a timeout or other database error is logged and
    ''' reported as False rather than thrown.
    ''' </summary>
    Public Shared Function dbCalcRecurringPurchaseInvsDue() As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbCalcRecurringPurchaseInvsDue = dbCalcRecurringPurchaseInvsDue(objDBConn)

        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch

            End Try
            objDBConn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs spApplyRecurringPurchaseInvsDue, also with no parameters, and returns CBool of its
    ''' scalar, so a procedure that returns no row reads as False.
    ''' </summary>
    Public Shared Function dbApplyRecurringPurchaseInvsDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim Command As SqlCommand

        Command = New SqlCommand("spApplyRecurringPurchaseInvsDue", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        Return CBool(Command.ExecuteScalar())

    End Function

    ''' <summary>
    ''' Uses the same guarded pattern as the calculation wrapper. The two procedures are called
    ''' independently, and this method does not run the calculation first.
    ''' </summary>
    Public Shared Function dbApplyRecurringPurchaseInvsDue() As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
        End If

        Try
            dbApplyRecurringPurchaseInvsDue = dbApplyRecurringPurchaseInvsDue(objDBConn)

        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch

            End Try
            objDBConn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Stores a recurring purchase payment template, including the bank it is paid from, and
    ''' reports success from the key returned.
    ''' </summary>
    Public Shared Function dbRecurringPurchasePaymentAdd(ByRef objDBConn As SqlConnection, ByRef objRecurringPurchasePayment As clsRecurringPurchasePayment) As Boolean
        Dim Command As SqlCommand

        Command = New SqlCommand("spRecurringPurchasePaymentAdd", objDBConn)
        Command.CommandType = CommandType.StoredProcedure

        Command.Parameters.Add(New SqlParameter("@Description", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sDescription
        Command.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sRefNo
        Command.Parameters.Add(New SqlParameter("@SuppCode", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sSuppCode
        Command.Parameters.Add(New SqlParameter("@BankCode", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sBankCode
        Command.Parameters.Add(New SqlParameter("@DateStart", SqlDbType.DateTime)).Value = objRecurringPurchasePayment.dStart
        Command.Parameters.Add(New SqlParameter("@Interval", SqlDbType.Int)).Value = objRecurringPurchasePayment.iInterval
        Command.Parameters.Add(New SqlParameter("@Iterations", SqlDbType.Int)).Value = objRecurringPurchasePayment.iIterations
        Command.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money)).Value = objRecurringPurchasePayment.fAmount
        Command.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sDetail1
        Command.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sDetail2
        Command.Parameters.Add(New SqlParameter("@Detail3", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sDetail3
        Command.Parameters.Add(New SqlParameter("@Detail4", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sDetail4
        Command.Parameters.Add(New SqlParameter("@Detail5", SqlDbType.NVarChar)).Value = objRecurringPurchasePayment.sDetail5

        ' Unlike the invoice add, lID is overwritten with whatever the procedure returns, so after
        ' a failed insert it holds 0 or the negative value. The Boolean result is then read from
        ' that stored value.
        objRecurringPurchasePayment.lID = CLng(Command.ExecuteScalar())

        Return objRecurringPurchasePayment.lID > 0
    End Function


End Class
