' Shared data-access functions for purchase payments, disbursement and cash-received operations,
' and journal transactions, each carried out by one SQL Server stored procedure. Most operations
' come in two overloads. The one taking an open SqlConnection builds a stored-procedure command
' from the business object's fields and runs it. The one without a connection gets one from
' OpenDBConn and passes it, with the same object, to the first. Adds and actions report success
' from a positive scalar result, and the purchase-payment add also writes that value back as the
' transaction number. Loads fill the passed object's fields or entry collections from a data
' reader, while the payment edit sends only the fields that differ from their saved copies.
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo.Agent
Imports System.Security.Cryptography

Partial Public Class DataAccess

    ''' <summary>
    ''' Opens its own connection and passes it to the connection-taking overload. Any exception is
    ''' logged and the function then returns its default value, False, because the result is never
    ''' assigned on that path.
    ''' </summary>
    Public Shared Function dbPurchaseInvoiceAdd(ByRef objPurchaseInvoice As clsPurchaseInvoice) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' A missing connection is only logged here and the call below still runs. Any exception it
        ' raises is caught and logged by the Catch below.
        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        Try

            dbPurchaseInvoiceAdd = dbPurchaseInvoiceAdd(objDBConn, objPurchaseInvoice)

        Catch ex As Exception

            Call General.LogError(ex)

        Finally
            ' Errors from Close are swallowed, including the NullReferenceException raised when no
            ' connection was opened, so cleanup never raises to the caller.
            Try
                objDBConn.Close()
            Catch ex As Exception
            End Try
            objDBConn = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Inserts a purchase payment through spPurchasePaymentAdd using the caller's open connection.
    ''' The procedure's scalar result is taken as the new transaction number. A positive value is
    ''' stored in lTransNo and gives True, while zero or a negative value gives False and leaves
    ''' lTransNo as it was.
    ''' </summary>
    Public Shared Function dbPurchasePaymentAdd(ByRef objDBConn As SqlConnection, _
                                        ByRef objPurchasePayment As clsPurchasePayment) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter

        Dim lRetValue As Long

        objCMD = New SqlCommand("spPurchasePaymentAdd", objDBConn)

        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = objCMD.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objPARM.Value = objPurchasePayment.dTransDate

        objPARM = objCMD.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sRefNo

        objPARM = objCMD.Parameters.Add(New SqlParameter("@BankCode", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sBankCode

        objPARM = objCMD.Parameters.Add(New SqlParameter("@3rdParty", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.s3rdParty

        objPARM = objCMD.Parameters.Add(New SqlParameter("@IncludeInReturn", SqlDbType.Bit))
        objPARM.Value = objPurchasePayment.bIncludeInReturn

        objPARM = objCMD.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sDetail1

        objPARM = objCMD.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sDetail2

        objPARM = objCMD.Parameters.Add(New SqlParameter("@Detail3", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sDetail3

        objPARM = objCMD.Parameters.Add(New SqlParameter("@Detail4", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sDetail4

        objPARM = objCMD.Parameters.Add(New SqlParameter("@Detail5", SqlDbType.NVarChar))
        objPARM.Value = objPurchasePayment.sDetail5

        objPARM = objCMD.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money))
        objPARM.Value = objPurchasePayment.fAmount

        objPARM = objCMD.Parameters.Add(New SqlParameter("@DiscAmount", SqlDbType.Money))
        objPARM.Value = objPurchasePayment.fDiscAmount


        ' Both allocation parameters are added together or not at all. Or does not short-circuit,
        ' so both tests are evaluated. With string operands VB treats Nothing as an empty string,
        ' so an empty split also leaves both out. For example, an invoice split of "A1" with an
        ' empty amount split sends neither parameter.
        If Not (objPurchasePayment.sAllocInvNoSplit = Nothing Or objPurchasePayment.sAllocAmountSplit = Nothing) Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@AllocInvNoSplit", SqlDbType.NVarChar))
            objPARM.Value = objPurchasePayment.sAllocInvNoSplit

            objPARM = objCMD.Parameters.Add(New SqlParameter("@AllocAmountSplit", SqlDbType.NVarChar))
            objPARM.Value = objPurchasePayment.sAllocAmountSplit
        End If

        ' ExecuteScalar returns Object, and it is converted implicitly to Long. An empty result
        ' (Nothing) becomes 0, while a DBNull result would raise an InvalidCastException.
        lRetValue = objCMD.ExecuteScalar

        ' For example, a returned 1045 sets lTransNo to 1045 and returns True, while a returned 0
        ' returns False with lTransNo untouched.
        If lRetValue > 0 Then
            objPurchasePayment.lTransNo = lRetValue
            dbPurchasePaymentAdd = True
        Else
            dbPurchasePaymentAdd = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates. There is no Try block here, so exceptions from the inner
    ''' call reach the caller, and the connection opened here is not closed in this method.
    ''' </summary>
    Public Shared Function dbPurchasePaymentAdd(ByRef objPurchasePayment As clsPurchasePayment) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbPurchasePaymentAdd = dbPurchasePaymentAdd(objDBConn, objPurchasePayment)

    End Function


    Public Shared Function dbPurchasePaymentEdit(ByRef objDBConn As SqlConnection, _
                                        ByRef objPurchasePayment As clsPurchasePayment) As Boolean


        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter

        objCMD = New SqlCommand("spPurchasePaymentEdit", objDBConn)

        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = objCMD.Parameters.Add(New SqlParameter("@TransNo", SqlDbType.Int))
        objPARM.Value = objPurchasePayment.lTransNo

        ' Example: fAmount 100 with fAmount_save 80 adds @AmountNew = 100, while an unchanged
        ' amount leaves the parameter out entirely.
        If objPurchasePayment.fAmount <> objPurchasePayment.fAmount_save Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@AmountNew", SqlDbType.Money))
            objPARM.Value = objPurchasePayment.fAmount
        End If

        ' String <> also treats Nothing and "" as equal, so changing a reference from Nothing to
        ' an empty string sends no @RefNoNew.
        If objPurchasePayment.sRefNo <> objPurchasePayment.sRefNo_save Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@RefNoNew", SqlDbType.NVarChar))
            objPARM.Value = objPurchasePayment.sRefNo
        End If

        If objPurchasePayment.dTransDate <> objPurchasePayment.dTransDate_save Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@TransDateNew", SqlDbType.DateTime))
            objPARM.Value = objPurchasePayment.dTransDate
        End If

        If objPurchasePayment.sDetail1 <> objPurchasePayment.sDetail1_save Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@Detail1New", SqlDbType.NVarChar))
            objPARM.Value = objPurchasePayment.sDetail1
        End If

        If objPurchasePayment.s3rdParty <> objPurchasePayment.s3rdParty_save Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@3rdPartyNew", SqlDbType.NVarChar))
            objPARM.Value = objPurchasePayment.s3rdParty
        End If

        If objPurchasePayment.bIncludeInReturn <> objPurchasePayment.bIncludeInReturn_save Then
            objPARM = objCMD.Parameters.Add(New SqlParameter("@IncludeInReturnNew", SqlDbType.Bit))
            objPARM.Value = objPurchasePayment.bIncludeInReturn
        End If


        ' Success only tests that the procedure returned a result row. A returned 0 or a DBNull
        ' value still counts as True, and False comes only when ExecuteScalar finds no row at all.
        If objCMD.ExecuteScalar() Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the editing overload. Exceptions are not caught here,
    ''' and the connection is not closed in this method.
    ''' </summary>
    Public Shared Function dbPurchasePaymentEdit(ByRef objPurchasePayment As clsPurchasePayment) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbPurchasePaymentEdit = dbPurchasePaymentEdit(objDBConn, objPurchasePayment)

    End Function


    ''' <summary>
    ''' Reads one payment row from spPurchasePaymentLoad into the passed object, mapping NULL
    ''' columns to "", False, Nothing or 0. Column names differ from property names: SuppCode feeds
    ''' s3rdParty, LogCode feeds sBankCode, and TotAmt feeds fTotalAmount. The _save snapshots used
    ''' by dbPurchasePaymentEdit are not set here. True is returned even when no row is found, in
    ''' which case the object keeps its previous values.
    ''' </summary>
    Public Shared Function dbPurchasePaymentLoad(ByRef objDBConn As SqlConnection, _
                                                ByRef objPurchasePayment As clsPurchasePayment) As Boolean

        Dim objCMD As SqlCommand
        Dim objDR As SqlDataReader
        Dim objPARM As SqlParameter

        objCMD = New SqlCommand("spPurchasePaymentLoad", objDBConn)

        objCMD.CommandType = CommandType.StoredProcedure

        ' The numeric transaction number is sent as an NVarChar parameter here, unlike the Int
        ' used for @TransNo in dbPurchasePaymentEdit.
        objPARM = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objPARM.Value = objPurchasePayment.lTransNo
        objCMD.Parameters.Add(objPARM)

        objDR = objCMD.ExecuteReader

        ' Only the first row is read. Any further rows returned by the procedure are ignored.
        If objDR.Read() Then

            If Not objDR.IsDBNull(objDR.GetOrdinal("SuppCode")) Then objPurchasePayment.s3rdParty = objDR("SuppCode") Else objPurchasePayment.s3rdParty = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("IncludeInReturn")) Then objPurchasePayment.bIncludeInReturn = objDR("IncludeInReturn") Else objPurchasePayment.bIncludeInReturn = False
            ' For a Date property, Nothing is the same value as Date.MinValue, which is the
            ' default dbJournalTransLoad also uses for a NULL date.
            If Not objDR.IsDBNull(objDR.GetOrdinal("Date")) Then objPurchasePayment.dTransDate = objDR("Date") Else objPurchasePayment.dTransDate = Nothing
            If Not objDR.IsDBNull(objDR.GetOrdinal("LogCode")) Then objPurchasePayment.sBankCode = objDR("LogCode") Else objPurchasePayment.sBankCode = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("RefNo")) Then objPurchasePayment.sRefNo = objDR("RefNo") Else objPurchasePayment.sRefNo = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("Amount")) Then objPurchasePayment.fAmount = objDR("Amount") Else objPurchasePayment.fAmount = 0
            If Not objDR.IsDBNull(objDR.GetOrdinal("TotAmt")) Then objPurchasePayment.fTotalAmount = objDR("TotAmt") Else objPurchasePayment.fTotalAmount = 0
            If Not objDR.IsDBNull(objDR.GetOrdinal("Allocate")) Then objPurchasePayment.fAllocate = objDR("Allocate") Else objPurchasePayment.fAllocate = 0

            If Not objDR.IsDBNull(objDR.GetOrdinal("Detail1")) Then objPurchasePayment.sDetail1 = objDR("Detail1") Else objPurchasePayment.sDetail1 = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("Detail2")) Then objPurchasePayment.sDetail2 = objDR("Detail2") Else objPurchasePayment.sDetail2 = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("Detail3")) Then objPurchasePayment.sDetail3 = objDR("Detail3") Else objPurchasePayment.sDetail3 = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("Detail4")) Then objPurchasePayment.sDetail4 = objDR("Detail4") Else objPurchasePayment.sDetail4 = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("Detail5")) Then objPurchasePayment.sDetail5 = objDR("Detail5") Else objPurchasePayment.sDetail5 = ""

        End If

        ' The reader is closed before returning because a SqlConnection without multiple active
        ' result sets cannot run another command while a reader is open on it.
        objDR.Close()
        objDR = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the loading overload. Exceptions propagate to the
    ''' caller, and the connection is not closed here.
    ''' </summary>
    Public Shared Function dbPurchasePaymentLoad(ByRef objPurchasePayment As clsPurchasePayment) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbPurchasePaymentLoad = dbPurchasePaymentLoad(objDBConn, objPurchasePayment)

    End Function

    Public Shared Function dbDisbTransfer(ByRef objDBConn As SqlConnection, _
                                        ByRef objDisbTransfer As clsDisbTransfer) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spDisbursementTransfer", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@DisbNo", SqlDbType.Int)
        objPARM.Value = objDisbTransfer.lTransNo
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@FromClient", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sFromClient
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@FromMatter", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sFromMatter
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@ToClient", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sToClient
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@ToMatter", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sToMatter
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@TransferDate", SqlDbType.DateTime)
        objPARM.Value = objDisbTransfer.dteTransfer
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@TransferAmount", SqlDbType.Money)
        objPARM.Value = objDisbTransfer.fAmount
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sDetail1
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sDetail2
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sDetail3
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sDetail4
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objPARM.Value = objDisbTransfer.sDetail5
        objCMD.Parameters.Add(objPARM)

        ' Same conversion as in the payment add: no result row becomes 0 and returns False.
        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbDisbTransfer = True
        Else
            dbDisbTransfer = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the transfer overload, without exception handling or
    ''' closing the connection.
    ''' </summary>
    Public Shared Function dbDisbTransfer(ByRef objDisbTransfer As clsDisbTransfer) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbDisbTransfer = dbDisbTransfer(objDBConn, objDisbTransfer)

    End Function

    ''' <summary>
    ''' Writes off a disbursement against the nominal account in sWriteoffAcc on the given date
    ''' through spDisbursementWriteoff. A positive scalar result means True.
    ''' </summary>
    Public Shared Function dbDisbWriteoff(ByRef objDBConn As SqlConnection, _
                                     ByRef objDisbWriteoff As clsDisbWriteoff) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spDisbursementWriteoff", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@DisbNo", SqlDbType.Int)
        objPARM.Value = objDisbWriteoff.lTransNo
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@WriteoffNominalCode", SqlDbType.NVarChar)
        objPARM.Value = objDisbWriteoff.sWriteoffAcc
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@WriteoffDate", SqlDbType.DateTime)
        objPARM.Value = objDisbWriteoff.dWriteoff
        objCMD.Parameters.Add(objPARM)

        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbDisbWriteoff = True
        Else
            dbDisbWriteoff = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the write-off overload, without exception handling or
    ''' closing the connection.
    ''' </summary>
    Public Shared Function dbDisbWriteoff(ByRef objDisbWriteoff As clsDisbWriteoff) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbDisbWriteoff = dbDisbWriteoff(objDBConn, objDisbWriteoff)

    End Function

    ''' <summary>
    ''' Cancels a disbursement identified only by its number through spDisbursementCancel. A
    ''' positive scalar result is reported as True.
    ''' </summary>
    Public Shared Function dbDisbCancel(ByRef objDBConn As SqlConnection, _
                                   ByRef objDisbCancel As clsDisbCancel) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spDisbursementCancel", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@DisbNo", SqlDbType.Int)
        objPARM.Value = objDisbCancel.lTransNo
        objCMD.Parameters.Add(objPARM)

        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbDisbCancel = True
        Else
            dbDisbCancel = False
        End If

    End Function

    ''' <summary>
    ''' Unlike most wrappers in this class, this one catches and logs any exception, in which case
    ''' it returns the default False. It always attempts to close the connection.
    ''' </summary>
    Public Shared Function dbDisbCancel(ByRef objDisbCancel As clsDisbCancel) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If


        Try

            dbDisbCancel = dbDisbCancel(objDBConn, objDisbCancel)

        Catch ex As Exception

            Call General.LogError(ex)

        Finally
            ' The inner Finally clears the reference even when Close throws, and any error from
            ' Close is discarded.
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try

    End Function


    Public Shared Function dbCashReceivedTransfer(ByRef objDBConn As SqlConnection, _
                                        ByRef objCashReceivedTransfer As clsCashReceivedTransfer) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spCashReceivedTransfer", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@CashReceivedNo", SqlDbType.Int)
        objPARM.Value = objCashReceivedTransfer.lTransNo
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@FromClient", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sFromClient
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@FromMatter", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sFromMatter
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@ToClient", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sToClient
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@ToMatter", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sToMatter
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@TransferDate", SqlDbType.DateTime)
        objPARM.Value = objCashReceivedTransfer.dteTransfer
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@TransferAmount", SqlDbType.Money)
        objPARM.Value = objCashReceivedTransfer.fAmount
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sDetail1
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sDetail2
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sDetail3
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sDetail4
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objPARM.Value = objCashReceivedTransfer.sDetail5
        objCMD.Parameters.Add(objPARM)

        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbCashReceivedTransfer = True
        Else
            dbCashReceivedTransfer = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the cash-received transfer overload. Exceptions are not
    ''' caught, and the connection is not closed here.
    ''' </summary>
    Public Shared Function dbCashReceivedTransfer(ByRef objCashReceivedTransfer As clsCashReceivedTransfer) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbCashReceivedTransfer = dbCashReceivedTransfer(objDBConn, objCashReceivedTransfer)

    End Function
    ''' <summary>
    ''' Creates a journal through spJournalTransactionAdd. Each side, debit and credit, is sent as
    ''' three NVarChar split strings holding codes, details and amounts. The strings are passed
    ''' through unchanged, with no splitting, validation or balancing of debits against credits in
    ''' this method. A positive scalar result gives True, and unlike the payment add, no new
    ''' identifier is written back to the object.
    ''' </summary>
    Public Shared Function dbJournalTransAdd(ByRef objDBConn As SqlConnection, _
                            ByRef objJournalTransaction As clsJournalTransaction) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spJournalTransactionAdd", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objPARM.Value = objJournalTransaction.dTransDate
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@DrCodeSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sDRCodeSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@DrDetailSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sDRDetailSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@DrAmountSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sDRAmountSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@CrCodeSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sCRCodeSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@CrDetailSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sCRDetailSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@CrAmountSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sCRAmountSplit
        objCMD.Parameters.Add(objPARM)


        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbJournalTransAdd = True
        Else
            dbJournalTransAdd = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the add overload, with no exception handling or
    ''' connection close in this method.
    ''' </summary>
    Public Shared Function dbJournalTransAdd(ByRef objJournalTransaction As clsJournalTransaction) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbJournalTransAdd = dbJournalTransAdd(objDBConn, objJournalTransaction)

    End Function
    ''' <summary>
    ''' Rewrites an existing journal, identified by lTransID, through spJournalTransactionEdit. The
    ''' full date and all six split strings are always sent, with no comparison against earlier
    ''' values as dbPurchasePaymentEdit does.
    ''' </summary>
    Public Shared Function dbJournalTransEdit(ByRef objDBConn As SqlConnection, _
                                             ByRef objJournalTransaction As clsJournalTransaction) As Boolean

        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spJournalTransactionEdit", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@TransID", SqlDbType.Int)
        objPARM.Value = objJournalTransaction.lTransID
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objPARM.Value = objJournalTransaction.dTransDate
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@DrCodeSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sDRCodeSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@DrDetailSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sDRDetailSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@DrAmountSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sDRAmountSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@CrCodeSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sCRCodeSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@CrDetailSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sCRDetailSplit
        objCMD.Parameters.Add(objPARM)

        objPARM = New SqlParameter("@CrAmountSplit", SqlDbType.NVarChar)
        objPARM.Value = objJournalTransaction.sCRAmountSplit
        objCMD.Parameters.Add(objPARM)

        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbJournalTransEdit = True
        Else
            dbJournalTransEdit = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the edit overload. Exceptions propagate, and the
    ''' connection stays open after return.
    ''' </summary>
    Public Shared Function dbJournalTransEdit(ByRef objJournalTransaction As clsJournalTransaction) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbJournalTransEdit = dbJournalTransEdit(objDBConn, objJournalTransaction)

    End Function

    ''' <summary>
    ''' Asks spCheckJournalCanEdit whether the journal may be changed. A positive scalar result
    ''' means it can be edited. lTransID is passed ByRef but is only read.
    ''' </summary>
    Public Shared Function dbJournalCheckCanEdit(ByRef objDBConn As SqlConnection, _
                                         ByRef lTransID As Long) As Boolean
        Dim objCMD As SqlCommand
        Dim objPARM As SqlParameter
        Dim lRetValue As Long

        objCMD = New SqlCommand("spCheckJournalCanEdit", objDBConn)
        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@TransID", SqlDbType.Int)
        objPARM.Value = lTransID
        objCMD.Parameters.Add(objPARM)

        lRetValue = objCMD.ExecuteScalar

        If lRetValue > 0 Then
            dbJournalCheckCanEdit = True
        Else
            dbJournalCheckCanEdit = False
        End If

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the check overload, without exception handling or
    ''' closing the connection.
    ''' </summary>
    Public Shared Function dbJournalCheckCanEdit(ByRef lTransID As Long) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbJournalCheckCanEdit = dbJournalCheckCanEdit(objDBConn, lTransID)

    End Function

    ''' <summary>
    ''' Builds one clsJournalEntry per row from spJournalTransactionLoad and files it into
    ''' colDrEntries or colCrEntries, which must already exist on the object. Entries are appended,
    ''' so loading the same object twice adds duplicate entries. True is returned even when no rows
    ''' come back.
    ''' </summary>
    Public Shared Function dbJournalTransLoad(ByRef objDBConn As SqlConnection, _
                                            ByRef objJournalTransaction As clsJournalTransaction) As Boolean

        Dim objCMD As SqlCommand
        Dim objDR As SqlDataReader
        Dim objPARM As SqlParameter
        Dim objJournalEntry As clsJournalEntry

        objCMD = New SqlCommand("spJournalTransactionLoad", objDBConn)

        objCMD.CommandType = CommandType.StoredProcedure

        objPARM = New SqlParameter("@TransID", SqlDbType.Int)
        objPARM.Value = objJournalTransaction.lTransID
        objCMD.Parameters.Add(objPARM)

        objDR = objCMD.ExecuteReader


        While objDR.Read()

            ' A fresh entry per row keeps each row's values separate, since the collections hold
            ' references to these objects.
            objJournalEntry = New clsJournalEntry

            If Not objDR.IsDBNull(objDR.GetOrdinal("Code")) Then objJournalEntry.sNominalCode = objDR("Code") Else objJournalEntry.sNominalCode = ""
            If Not objDR.IsDBNull(objDR.GetOrdinal("Date")) Then objJournalEntry.dTransDate = objDR("Date") Else objJournalEntry.dTransDate = Date.MinValue
            If Not objDR.IsDBNull(objDR.GetOrdinal("Detail")) Then objJournalEntry.sDetail = objDR("Detail") Else objJournalEntry.sDetail = ""

            ' Example: a row with Debit 250 and a NULL Credit becomes a "D" entry for 250 and goes
            ' into colDrEntries.
            If Not objDR.IsDBNull(objDR.GetOrdinal("Debit")) Then
                objJournalEntry.sDorC = "D"
                objJournalEntry.fAmount = objDR("Debit")
            End If

            ' This test runs after the debit one, so a row with both columns non-NULL ends up as a
            ' credit entry with the credit amount.
            If Not objDR.IsDBNull(objDR.GetOrdinal("Credit")) Then
                objJournalEntry.sDorC = "C"
                objJournalEntry.fAmount = objDR("Credit")
            End If

            ' Every entry not marked "D" goes to the credit list, including a row where both
            ' amounts are NULL. That row keeps its initial sDorC and fAmount.
            If objJournalEntry.sDorC = "D" Then
                objJournalTransaction.colDrEntries.Add(objJournalEntry)
            Else
                objJournalTransaction.colCrEntries.Add(objJournalEntry)
            End If

        End While

        ' Closing the reader frees the connection for further commands, as in
        ' dbPurchasePaymentLoad.
        objDR.Close()
        objDR = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Opens a connection and delegates to the loading overload. Exceptions reach the caller, and
    ''' the connection is not closed in this method.
    ''' </summary>
    Public Shared Function dbJournalTransLoad(ByRef objJournalTransaction As clsJournalTransaction) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()
        If (objDBConn Is Nothing) Then
            Call General.LogError("Database connection not available")
        End If

        dbJournalTransLoad = dbJournalTransLoad(objDBConn, objJournalTransaction)

    End Function


End Class
