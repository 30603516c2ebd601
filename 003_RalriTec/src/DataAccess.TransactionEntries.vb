' Writes new accounting transactions to the database, calling one stored procedure for each kind:
' client entries, client multiple entries, bank-to-bank, matter-to-matter, client-to-office and
' current-to-deposit transfers, bank and cash entries, and purchase invoices. Each kind has a
' worker that takes an open SqlConnection and copies the object's fields into named stored
' procedure parameters. The worker runs the procedure with ExecuteScalar and treats a positive
' scalar as the new transaction number, storing it in the object's lTransNo before returning True.
' Most kinds also have an overload that gets its own connection from OpenDBConn. That overload
' logs and returns False when no connection is available, and otherwise hands the connection to
' the worker and disposes it afterwards. Callers that already hold a connection can call the
' worker overload directly and reuse that connection across several adds.
Imports ReportsLib
Imports Microsoft.SqlServer.Management
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common

Imports System.Data.SqlClient

Partial Public Class DataAccess

#Region "Transaction Entries"
    ''' <summary>
    ''' Inserts a single client ledger entry through spClientTransactionAdd on the caller's
    ''' connection, which must already be open because ExecuteScalar needs an open connection; the
    ''' caller keeps ownership of it and this method never closes it. Returns True only when the
    ''' scalar result is a positive transaction number, which is then copied into
    ''' objClientTran.lTransNo. Any SQL error raised by the call is not caught here and reaches the
    ''' caller as an exception.
    ''' </summary>
    Public Shared Function dbClientTransAdd(ByRef objDBConn As SqlConnection, ByRef objClientTran As clsClientTran) As Boolean

        Dim objCmd As New SqlCommand("spClientTransactionAdd", objDBConn)
        Dim objParam As SqlParameter
        ' Holds the scalar the procedure returns; the implicit conversion from Object turns a
        ' Nothing result (no row returned) into 0, which the check after the call treats as
        ' failure.
        Dim iNewTranNo As Long

        ' The command text is treated as a procedure name only because CommandType is
        ' StoredProcedure; without this step the name would be sent as a plain batch and the named
        ' parameters would not bind to the procedure's arguments.
        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        ' Every value is sent exactly as the object holds it; the worker does no validation or
        ' defaulting of its own, so any required-field or range checks happen in the procedure or
        ' in the caller.
        objParam.Value = objClientTran.dTransDate
        ' No size is given for the NVarChar parameters, so SqlClient sizes each one from the
        ' string it is given. If a property is Nothing, SqlClient asks for the procedure's default
        ' rather than sending NULL.
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sMatter
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sDetail1
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sDetail2
        objParam = objCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sStaff
        objParam = objCmd.Parameters.Add(New SqlParameter("@Type", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sType
        objParam = objCmd.Parameters.Add(New SqlParameter("@TPRCode", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sTPRCode
        objParam = objCmd.Parameters.Add(New SqlParameter("@IncludeInReturn", SqlDbType.Bit))
        objParam.Value = objClientTran.bIncludeInReturn
        objParam = objCmd.Parameters.Add(New SqlParameter("@IncomeType", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sIncomeType
        'Amounts - Only one will be used
        objParam = objCmd.Parameters.Add(New SqlParameter("@AmountC1", SqlDbType.Money))
        ' All four amount parameters are always sent; the method does not zero the ones not in
        ' use, so whatever the other three fields hold also reaches the procedure.
        objParam.Value = objClientTran.fAmountC1
        objParam = objCmd.Parameters.Add(New SqlParameter("@AmountC2", SqlDbType.Money))
        objParam.Value = objClientTran.fAmountC2
        objParam = objCmd.Parameters.Add(New SqlParameter("@AmountD1", SqlDbType.Money))
        objParam.Value = objClientTran.fAmountD1
        objParam = objCmd.Parameters.Add(New SqlParameter("@AmountD2", SqlDbType.Money))
        objParam.Value = objClientTran.fAmountD2
        'Foreign Currency Values
        objParam = objCmd.Parameters.Add(New SqlParameter("@C1ForeignCurr", SqlDbType.NVarChar))
        ' Each of the four amount slots has its own currency code and foreign amount, sent
        ' unconditionally in the same C1, C2, D1, D2 order as the base amounts.
        objParam.Value = objClientTran.sC1ForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@C2ForeignCurr", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sC2ForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@D1ForeignCurr", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sD1ForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@D2ForeignCurr", SqlDbType.NVarChar))
        objParam.Value = objClientTran.sD2ForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@C1ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTran.fC1ForeignAmt
        objParam = objCmd.Parameters.Add(New SqlParameter("@C2ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTran.fC2ForeignAmt
        objParam = objCmd.Parameters.Add(New SqlParameter("@D1ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTran.fD1ForeignAmt
        objParam = objCmd.Parameters.Add(New SqlParameter("@D2ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTran.fD2ForeignAmt
        'Case Based Stuff
        If objClientTran.sCBCategory <> Nothing Then
            objParam = objCmd.Parameters.Add(New SqlParameter("@CBCategory", SqlDbType.NVarChar))
            objParam.Value = objClientTran.sCBCategory
            ' The allocation number is nested inside the category check, so it is never sent
            ' without @CBCategory. It is also skipped when it equals its type's default, for
            ' example 0 for a numeric field. With a category set, a value of 0 sends only
            ' @CBCategory, while a value of 57 sends both parameters.
            If objClientTran.lCBCategoryAllocTransNo <> Nothing Then
                objParam = objCmd.Parameters.Add(New SqlParameter("@CBCategoryAllocTransNo", SqlDbType.Int))
                objParam.Value = objClientTran.lCBCategoryAllocTransNo
            End If
        End If

        ' ExecuteScalar returns the first column of the first row the procedure yields; the code
        ' reads that value as the new transaction number.
        iNewTranNo = objCmd.ExecuteScalar
        ' A value of zero or less, including the 0 converted from a Nothing result, counts as
        ' failure: lTransNo is left unchanged and False is returned. A scalar of 1042 sets
        ' lTransNo to 1042 and returns True.
        If iNewTranNo > 0 Then
            objClientTran.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds an ad-hoc Client Transaction
    Public Shared Function dbClientTransAdd(ByRef objClientTran As clsClientTran) As Boolean
        '##ARGS objClientTran The Client Transaction to add
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' A Nothing from OpenDBConn is the only failure this wrapper logs; in that case the worker
        ' is never called and the object is left untouched.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbClientTransAdd(objDBConn, objClientTran))
        Finally
            ' Exceptions thrown by the worker are not caught here; they pass to the caller after
            ' this Finally has disposed the connection.
            objDBConn.Dispose()
        End Try
    End Function

    '##SUMMARY Adds a Client Multiple Transaction to the database
    Public Shared Function dbClientMultTransAdd(ByRef objDBConn As SqlConnection, ByRef objClientMultTran As clsClientTran) As Boolean

        ' Records one transaction spread over several clients and matters through
        ' spClientMultTransactionAdd. It uses the same clsClientTran type as single entries but a
        ' different subset of its fields: the C1, C2, D1 and D2 amounts and the case-based
        ' category fields are not sent.
        Dim objCmd As New SqlCommand("spClientMultTransactionAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objParam.Value = objClientMultTran.dTransDate
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@CorD", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sCorD
        ' The client, matter and amount splits are each passed as one NVarChar string. How their
        ' entries correspond is decided by the procedure that parses them; this method neither
        ' builds nor checks those strings.
        objParam = objCmd.Parameters.Add(New SqlParameter("@ClientSplit", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sClientSplit
        objParam = objCmd.Parameters.Add(New SqlParameter("@MatterSplit", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sMatterSplit
        ' @AmountSplit is declared NVarChar rather than Money because it carries several amounts
        ' in a single string.
        objParam = objCmd.Parameters.Add(New SqlParameter("@AmountSplit", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sAmountSplit
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sDetail1
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sDetail2
        objParam = objCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sStaff
        objParam = objCmd.Parameters.Add(New SqlParameter("@Type", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sType
        objParam = objCmd.Parameters.Add(New SqlParameter("@TPRCode", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sTPRCode
        objParam = objCmd.Parameters.Add(New SqlParameter("@IncludeInReturn", SqlDbType.Bit))
        objParam.Value = objClientMultTran.bIncludeInReturn
        objParam = objCmd.Parameters.Add(New SqlParameter("@IncomeType", SqlDbType.NVarChar))
        objParam.Value = objClientMultTran.sIncomeType
        objParam = objCmd.Parameters.Add(New SqlParameter("@TotalAmount", SqlDbType.Money))
        ' fTotalAmount is sent alongside the split string, and nothing here compares it with the
        ' split amounts. For example, splits of 100 and 50 with a total of 140 are passed through
        ' unchanged.
        objParam.Value = objClientMultTran.fTotalAmount

        ' Result handling matches the single entry: a positive scalar becomes lTransNo and returns
        ' True; anything else returns False.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objClientMultTran.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds a Client Multiple Transaction to the database
    Public Shared Function dbClientMultTransAdd(ByRef objClientMultTran As clsClientTran) As Boolean
        '##ARGS objClientMultTran The transaction to add

        Dim objDBConn As SqlConnection = OpenDBConn()

        ' As with the single-entry wrapper, a missing connection is logged and reported as False
        ' without calling the worker.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbClientMultTransAdd(objDBConn, objClientMultTran))
        Finally
            objDBConn.Dispose()
        End Try
    End Function

    'Add a Bank to Bank transfer transaction
    Public Shared Function dbClientTransferBankToBankAdd(ByRef objDBConn As SqlConnection, ByRef objClientTransferBankToBank As clsClientTransferBankToBank) As Boolean

        ' Moves an amount between two bank codes through spClientTransferBankToBankAdd. The
        ' transfer is one record holding both sFromBank and sToBank, so both sides reach the
        ' procedure in the same call.
        Dim objCmd As New SqlCommand("spClientTransferBankToBankAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objParam.Value = objClientTransferBankToBank.dTransDate
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objClientTransferBankToBank.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money))
        ' A single amount covers the whole transfer; there is no credit and debit pair as in
        ' client entries.
        objParam.Value = objClientTransferBankToBank.fAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar))
        objParam.Value = objClientTransferBankToBank.sStaff
        'FromBank
        objParam = objCmd.Parameters.Add(New SqlParameter("@FromBank", SqlDbType.NVarChar))
        ' sFromBank is never compared with sToBank in this method, so a transfer whose two codes
        ' match is still passed to the procedure.
        objParam.Value = objClientTransferBankToBank.sFromBank
        'ToBank
        objParam = objCmd.Parameters.Add(New SqlParameter("@ToBank", SqlDbType.NVarChar))
        objParam.Value = objClientTransferBankToBank.sToBank
        'Foreign Currency Values
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignCurr", SqlDbType.NVarChar))
        ' One currency code and one foreign amount describe the whole transfer, and both are sent
        ' on every call whatever they hold.
        objParam.Value = objClientTransferBankToBank.sForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTransferBankToBank.fForeignAmt

        ' On a positive result the single number returned for the transfer is written to lTransNo;
        ' otherwise the object keeps its previous value.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objClientTransferBankToBank.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds a Bank to Bank Transfer Transaction
    Public Shared Function dbClientTransferBankToBankAdd(ByRef objClientTransferBankToBank As clsClientTransferBankToBank) As Boolean
        '##ARGS objClientTransferBankToBank The transfer transaction to add
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' The connection is opened per call, so each bank transfer added through this overload
        ' uses its own connection.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbClientTransferBankToBankAdd(objDBConn, objClientTransferBankToBank))
        Finally
            objDBConn.Dispose()
        End Try
    End Function

    'Add a Client to Client transfer transaction
    Public Shared Function dbClientTransferMattToMattAdd(ByRef objDBConn As SqlConnection, ByRef objClientTransferMattToMatt As clsClientTransferMattToMatt) As Boolean

        ' Moves an amount from one client matter to another through spClientTransferMattToMattAdd.
        ' Each side is identified by its own client code, matter code and CorD value.
        Dim objCmd As New SqlCommand("spClientTransferMattToMattAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objParam.Value = objClientTransferMattToMatt.dTransDate
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money))
        objParam.Value = objClientTransferMattToMatt.fAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sStaff
        'FromClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@FromClient", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sFromClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@FromMatter", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sFromMatter
        ' FromCorD and ToCorD are independent fields, so the two sides may carry different values;
        ' the method sends them exactly as set and does not compare them.
        objParam = objCmd.Parameters.Add(New SqlParameter("@FromCorD", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sFromCorD
        'ToClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@ToClient", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sToClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@ToMatter", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sToMatter
        objParam = objCmd.Parameters.Add(New SqlParameter("@ToCorD", SqlDbType.NVarChar))
        objParam.Value = objClientTransferMattToMatt.sToCorD
        'Foreign Currency Values
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignCurr", SqlDbType.NVarChar))
        ' As with the other transfers, one currency code and one foreign amount apply to both
        ' sides of the move.
        objParam.Value = objClientTransferMattToMatt.sForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTransferMattToMatt.fForeignAmt

        ' A positive scalar is the number of the single transfer record, not one number per side.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objClientTransferMattToMatt.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds a Client to Client Transfer Transaction
    Public Shared Function dbClientTransferMattToMattAdd(ByRef objClientTransferMattToMatt As clsClientTransferMattToMatt) As Boolean
        '##ARGS objClientTransferMattToMatt The transfer transaction to add
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' When no connection is available the failure is logged and False is returned before any
        ' parameter is built.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbClientTransferMattToMattAdd(objDBConn, objClientTransferMattToMatt))
        Finally
            objDBConn.Dispose()
        End Try
    End Function

    'Add a Client to Office transfer transaction
    Public Shared Function dbClientTransferClntToOffAdd(ByRef objDBConn As SqlConnection, ByRef objClientTransferClntToOff As clsClientTransferClntToOff) As Boolean

        ' Moves money between a client matter and an office bank through
        ' spClientTransferClntToOffAdd. iDirection is sent first as an Int; this code passes it
        ' through without branching on it, so the meaning of its values is left to the procedure.
        Dim objCmd As New SqlCommand("spClientTransferClntToOffAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@Direction", SqlDbType.Int))
        objParam.Value = objClientTransferClntToOff.iDirection
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objParam.Value = objClientTransferClntToOff.dTransDate
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objClientTransferClntToOff.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money))
        objParam.Value = objClientTransferClntToOff.fAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar))
        objParam.Value = objClientTransferClntToOff.sStaff
        'Client
        objParam = objCmd.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar))
        ' The client side is named by client, matter and CorD, while the office side is only a
        ' bank code; the amount and staff fields are shared by both.
        objParam.Value = objClientTransferClntToOff.sClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar))
        objParam.Value = objClientTransferClntToOff.sMatter
        objParam = objCmd.Parameters.Add(New SqlParameter("@CorD", SqlDbType.NVarChar))
        objParam.Value = objClientTransferClntToOff.sCorD
        'OfficeBank
        objParam = objCmd.Parameters.Add(New SqlParameter("@OfficeBank", SqlDbType.NVarChar))
        objParam.Value = objClientTransferClntToOff.sOfficeBank
        'Foreign Currency Values
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignCurr", SqlDbType.NVarChar))
        objParam.Value = objClientTransferClntToOff.sForeignCurr
        ' The foreign amount travels as Money like the base amount, so it goes to the server as a
        ' decimal value.
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTransferClntToOff.fForeignAmt

        ' A positive scalar marks success and becomes lTransNo, just as for the other transfer
        ' kinds.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objClientTransferClntToOff.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds a Client to Office Transfer Transaction
    Public Shared Function dbClientTransferClntToOffAdd(ByRef objClientTransferClntToOff As clsClientTransferClntToOff) As Boolean
        '##ARGS objClientTransferClntToOff The Transfer transaction to add

        Dim objDBConn As SqlConnection = OpenDBConn()

        ' This overload owns the connection it opens and disposes it in the Finally whatever the
        ' worker returns.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbClientTransferClntToOffAdd(objDBConn, objClientTransferClntToOff))
        Finally
            objDBConn.Dispose()
        End Try
    End Function

    'Add a Current to Deposit transfer transaction
    Public Shared Function dbClientTransferCurrToDepAdd(ByRef objDBConn As SqlConnection, ByRef objClientTransferCurrToDep As clsClientTransferCurrToDep) As Boolean

        ' Moves an amount between two CorD values inside one client matter through
        ' spClientTransferCurrToDepAdd. Unlike the matter-to-matter transfer, only one client and
        ' matter are sent, and FromCorD and ToCorD choose the two sides.
        Dim objCmd As New SqlCommand("spClientTransferCurrToDepAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@Direction", SqlDbType.Int))
        ' iDirection is sent alongside FromCorD and ToCorD, and this method does not reconcile
        ' them; all three reach the procedure as set on the object.
        objParam.Value = objClientTransferCurrToDep.iDirection
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objParam.Value = objClientTransferCurrToDep.dTransDate
        'Client
        objParam = objCmd.Parameters.Add(New SqlParameter("@Client", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sClient
        objParam = objCmd.Parameters.Add(New SqlParameter("@Matter", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sMatter
        objParam = objCmd.Parameters.Add(New SqlParameter("@Staff", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sStaff
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@FromCorD", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sFromCorD
        objParam = objCmd.Parameters.Add(New SqlParameter("@ToCorD", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sToCorD
        objParam = objCmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money))
        objParam.Value = objClientTransferCurrToDep.fAmount
        'Foreign Currency Values
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignCurr", SqlDbType.NVarChar))
        objParam.Value = objClientTransferCurrToDep.sForeignCurr
        objParam = objCmd.Parameters.Add(New SqlParameter("@ForeignAmt", SqlDbType.Money))
        objParam.Value = objClientTransferCurrToDep.fForeignAmt

        ' Result handling is the same as in the other workers: a positive scalar is stored in
        ' lTransNo and True is returned.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objClientTransferCurrToDep.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds a Client Transfer from Current to Deposit for a single Client
    Public Shared Function dbClientTransferCurrToDepAdd(ByRef objClientTransferCurrToDep As clsClientTransferCurrToDep) As Boolean
        '##ARGS objClientTransferCurrToDep The Transfer to add   
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' Returns False only through the logged missing-connection path or the worker's own False;
        ' errors from the worker still surface as exceptions.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbClientTransferCurrToDepAdd(objDBConn, objClientTransferCurrToDep))
        Finally
            objDBConn.Dispose()
        End Try
    End Function

    'Add a Bank and Cash Entry transaction
    Public Shared Function dbBankAndCashEntryAdd(ByRef objDBConn As SqlConnection, ByRef objBankandCashEntry As clsBankAndCashEntry) As Boolean

        ' Records a bank or cash entry through spBankAndCashEntryAdd. Here each parameter is built
        ' and filled before being added to the collection, which has the same effect as the
        ' add-then-assign style of the other workers; with a stored procedure the parameters are
        ' matched by name, not by position.
        Dim objCmd As New SqlCommand("spBankAndCashEntryAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = New SqlParameter("@Type", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.sType
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objParam.Value = objBankandCashEntry.dTransDate
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@BankCode", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.sBankCode
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.sRefNo
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Amount", SqlDbType.Money)
        objParam.Value = objBankandCashEntry.fAmount
        objCmd.Parameters.Add(objParam)
        ' The parameter name starts with a digit after the @ sign and is passed as it stands, so
        ' it has to match the procedure's parameter name exactly.
        objParam = New SqlParameter("@3rdParty", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.s3rdParty
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@IncludeInReturn", SqlDbType.Bit)
        objParam.Value = objBankandCashEntry.bIncludeInReturn
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Detail", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.sDetail
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@Payee", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.sPayee
        objCmd.Parameters.Add(objParam)

        'Nominal
        objParam = New SqlParameter("@NominalIsSplit", SqlDbType.Bit)
        ' The split flag itself is always sent, so the procedure can tell which of the nominal
        ' parameters that follow are present.
        objParam.Value = objBankandCashEntry.bNominalIsSplit
        objCmd.Parameters.Add(objParam)
        ' When the flag is True, @NominalSplit and @AmountSplit carry the split codes and amounts
        ' as strings and @NominalCode is not sent. When it is False only @NominalCode is sent. For
        ' example, bNominalIsSplit = False sends @NominalIsSplit = 0 plus @NominalCode, and the
        ' object's split fields are ignored.
        If objBankandCashEntry.bNominalIsSplit = True Then
            objParam = New SqlParameter("@NominalSplit", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.sNominalSplit
            objCmd.Parameters.Add(objParam)
            objParam = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.sAmountSplit
            objCmd.Parameters.Add(objParam)
        Else
            objParam = New SqlParameter("@NominalCode", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.sNominalCode
            objCmd.Parameters.Add(objParam)
        End If

        'Foreign Currency Values
        objParam = New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)
        ' The foreign currency pair is sent whichever nominal branch was taken above.
        objParam.Value = objBankandCashEntry.sForeignCurr
        objCmd.Parameters.Add(objParam)
        objParam = New SqlParameter("@ForeignAmt", SqlDbType.Money)
        objParam.Value = objBankandCashEntry.fForeignAmt
        objCmd.Parameters.Add(objParam)

        ' The scalar is read as the new entry's number; a positive value is written to lTransNo
        ' and anything else returns False.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objBankandCashEntry.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function

    '##SUMMARY Adds a Bank and Cash entry transaction
    Public Shared Function dbBankAndCashEntryAdd(ByRef objBankandCashEntry As clsBankAndCashEntry) As Boolean
        '##ARGS objBankandCashEntry The transaction to add   
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' Like the other wrappers, this overload disposes its connection in the Finally whether
        ' the worker returns or throws.
        If objDBConn Is Nothing Then
            General.LogError("Database connection not available")
            Return (False)
        End If

        ' The connection from OpenDBConn is passed on and is closed once the call returns.
        Try
            Return (DataAccess.dbBankAndCashEntryAdd(objDBConn, objBankandCashEntry))
        Finally
            objDBConn.Dispose()
        End Try
    End Function

    'Add a Purchase Invoice entry transaction
    Public Shared Function dbPurchaseInvoiceAdd(ByRef objDBConn As SqlConnection, ByRef objPurchaseInvoice As clsPurchaseInvoice) As Boolean

        ' Records a purchase invoice through spPurchaseInvoiceAdd on the caller's open connection,
        ' which the caller supplies and keeps; the procedure's scalar result decides success as in
        ' the other workers.
        Dim objCmd As New SqlCommand("spPurchaseInvoiceAdd", objDBConn)
        Dim objParam As SqlParameter
        Dim iNewTranNo As Long

        objCmd.CommandType = CommandType.StoredProcedure
        'Basic values
        objParam = objCmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime))
        objParam.Value = objPurchaseInvoice.dTransDate
        objParam = objCmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sRefNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@3rdParty", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.s3rdParty
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail1", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sDetail1
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail2", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sDetail2
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail3", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sDetail3
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail4", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sDetail4
        objParam = objCmd.Parameters.Add(New SqlParameter("@Detail5", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sDetail5
        objParam = objCmd.Parameters.Add(New SqlParameter("@IsPaid", SqlDbType.Bit))
        ' bIsPaid, sBankCode and sChequeNo are all sent whatever their combination; nothing here
        ' clears the bank and cheque fields when the invoice is not marked paid.
        objParam.Value = objPurchaseInvoice.bIsPaid
        objParam = objCmd.Parameters.Add(New SqlParameter("@IncludeInReturn", SqlDbType.Bit))
        objParam.Value = objPurchaseInvoice.bIncludeInReturn
        objParam = objCmd.Parameters.Add(New SqlParameter("@BankCode", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sBankCode
        objParam = objCmd.Parameters.Add(New SqlParameter("@ChequeNo", SqlDbType.NVarChar))
        objParam.Value = objPurchaseInvoice.sChequeNo
        objParam = objCmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money))
        ' Amount, VAT, discount and total are each sent as given, and the total is not recomputed
        ' from the other three. For example, an amount of 100, VAT of 20 and a discount of 5 reach
        ' the procedure alongside whatever fTotalAmount holds.
        objParam.Value = objPurchaseInvoice.fAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@VatAmt", SqlDbType.Money))
        objParam.Value = objPurchaseInvoice.fVatAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@DiscAmount", SqlDbType.Money))
        objParam.Value = objPurchaseInvoice.fDiscAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@TotalAmount", SqlDbType.Money))
        objParam.Value = objPurchaseInvoice.fTotalAmount
        objParam = objCmd.Parameters.Add(New SqlParameter("@AnalysisIsSplit", SqlDbType.Bit))
        objParam.Value = objPurchaseInvoice.bAnalysisIsSplit
        ' When the analysis is split, the codes and amounts go as two strings and @AnalysisCode is
        ' left out; otherwise only @AnalysisCode is sent.
        If objPurchaseInvoice.bAnalysisIsSplit = True Then
            objParam = objCmd.Parameters.Add(New SqlParameter("@AnalysisCodeSplit", SqlDbType.NVarChar))
            objParam.Value = objPurchaseInvoice.sAnalysisCodeSplit
            objParam = objCmd.Parameters.Add(New SqlParameter("@AnalysisAmountSplit", SqlDbType.NVarChar))
            objParam.Value = objPurchaseInvoice.sAnalysisAmountSplit
        Else
            objParam = objCmd.Parameters.Add(New SqlParameter("@AnalysisCode", SqlDbType.NVarChar))
            objParam.Value = objPurchaseInvoice.sAnalysisCode
        End If

        objParam = objCmd.Parameters.Add(New SqlParameter("@VatIsSplit", SqlDbType.Bit))
        objParam.Value = objPurchaseInvoice.bVatIsSplit
        ' The VAT split is decided independently of the analysis split, so four combinations are
        ' possible. With the analysis not split and the VAT split, the call sends @AnalysisCode,
        ' @VatCodeSplit and @VatAmountSplit, but neither @AnalysisCodeSplit nor @VatCode.
        If objPurchaseInvoice.bVatIsSplit = True Then
            objParam = objCmd.Parameters.Add(New SqlParameter("@VatCodeSplit", SqlDbType.NVarChar))
            objParam.Value = objPurchaseInvoice.sVatCodeSplit
            objParam = objCmd.Parameters.Add(New SqlParameter("@VatAmountSplit", SqlDbType.NVarChar))
            objParam.Value = objPurchaseInvoice.sVatAmountSplit
        Else
            objParam = objCmd.Parameters.Add(New SqlParameter("@VatCode", SqlDbType.NVarChar))
            objParam.Value = objPurchaseInvoice.sVatCode
        End If

        ' A positive scalar becomes the invoice's lTransNo; zero, a negative value or a Nothing
        ' result returns False and leaves the object unchanged.
        iNewTranNo = objCmd.ExecuteScalar
        If iNewTranNo > 0 Then
            objPurchaseInvoice.lTransNo = iNewTranNo
            Return (True)
        Else
            Return (False)
        End If
    End Function


#End Region


End Class
