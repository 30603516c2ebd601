' Reads and updates single transaction records through stored procedures, one record object per
' call, keyed by its lTransNo. Every operation comes in two overloads. One runs on a connection
' the caller has already opened. The other opens a connection with OpenDBConn, delegates to the
' first overload, and closes the connection afterwards. Load methods copy the first returned row
' into the object's fields, replacing NULL columns with defaults. Edit methods always send
' @TransNo and add a "...New" parameter only for a field whose current value differs from its
' matching _save field, so the _save fields must hold the pre-edit values when an edit is called.
Imports System.Data.SqlClient
Imports RalriTec.General

Partial Public Class DataAccess

#Region "Disbursement"
    ''' <summary>
    ''' Pushes changed disbursement fields to spDisbursementEdit and reports success from the scalar
    ''' result. The caller supplies the open connection and remains its owner; nothing here closes
    ''' it. Exceptions raised by the command are not caught and reach the caller.
    ''' </summary>
    Public Shared Function dbDisbursementEdit(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean
        Dim objCMD As New SqlCommand("spDisbursementEdit", objDBConn)
        Dim objParam As SqlParameter

        objCMD.CommandType = CommandType.StoredProcedure

        ' The row key is sent on every call, unconditionally. An object with no changed fields
        ' still runs the procedure, with @TransNo as its only parameter. The key is bound under
        ' the NVarChar type.
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objDisbursement.lTransNo
        objCMD.Parameters.Add(objParam)
        ' A parameter is added only when the live value differs from its _save snapshot. For
        ' example, fAmount 120.5 with fAmount_save 100 adds @AmountNew = 120.5, while equal values
        ' omit the parameter entirely. The Double comparison is exact.
        If objDisbursement.fAmount <> objDisbursement.fAmount_save Then
            objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
            objParam.Value = objDisbursement.fAmount
            objCMD.Parameters.Add(objParam)
        End If

        ' VB string comparison treats Nothing and "" as equal, so moving a field between those two
        ' values is not seen as a change and sends nothing.
        If objDisbursement.sRefNo <> objDisbursement.sRefNo_save Then
            objParam = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sRefNo
            objCMD.Parameters.Add(objParam)
        End If


        ' s3rdParty is bound as @3rdPartyNew; the client transaction edit below reuses this
        ' parameter name for its sTPRCode field.
        If objDisbursement.s3rdParty <> objDisbursement.s3rdParty_save Then
            objParam = New SqlParameter("@3rdPartyNew", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.s3rdParty
            objCMD.Parameters.Add(objParam)
        End If

        ' The flag is sent as SQL Bit, and only when it was toggled.
        If objDisbursement.bIncludeInReturn <> objDisbursement.bIncludeInReturn_save Then
            objParam = New SqlParameter("@IncludeInReturnNew", SqlDbType.Bit)
            objParam.Value = objDisbursement.bIncludeInReturn
            objCMD.Parameters.Add(objParam)
        End If

        If objDisbursement.sOutlayAnal <> objDisbursement.sOutlayAnal_save Then
            objParam = New SqlParameter("@OutlayAnalNew", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sOutlayAnal
            objCMD.Parameters.Add(objParam)
        End If
        If objDisbursement.sBankCode <> objDisbursement.sBankCode_save Then
            objParam = New SqlParameter("@BankCodeNew", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sBankCode
            objCMD.Parameters.Add(objParam)
        End If
        ' The Date comparison includes the time of day. A value that differs only in its time
        ' portion still counts as changed and is sent.
        If objDisbursement.dTransDate <> objDisbursement.dTransDate_save Then
            objParam = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
            objParam.Value = objDisbursement.dTransDate
            objCMD.Parameters.Add(objParam)
        End If

        ' sDisbType maps to @TypeNew, the same parameter name the client transaction edit uses for
        ' sType.
        If objDisbursement.sDisbType <> objDisbursement.sDisbType_save Then
            objParam = New SqlParameter("@TypeNew", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sDisbType
            objCMD.Parameters.Add(objParam)
        End If
        ' The five detail lines are compared and sent independently; changing only sDetail3 sends
        ' only @Detail3New.
        If objDisbursement.sDetail1 <> objDisbursement.sDetail1_save Then
            objParam = New SqlParameter("@Detail1New", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sDetail1
            objCMD.Parameters.Add(objParam)
        End If

        If objDisbursement.sDetail2 <> objDisbursement.sDetail2_save Then
            objParam = New SqlParameter("@Detail2New", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sDetail2
            objCMD.Parameters.Add(objParam)
        End If

        If objDisbursement.sDetail3 <> objDisbursement.sDetail3_save Then
            objParam = New SqlParameter("@Detail3New", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sDetail3
            objCMD.Parameters.Add(objParam)
        End If

        If objDisbursement.sDetail4 <> objDisbursement.sDetail4_save Then
            objParam = New SqlParameter("@Detail4New", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sDetail4
            objCMD.Parameters.Add(objParam)
        End If

        If objDisbursement.sDetail5 <> objDisbursement.sDetail5_save Then
            objParam = New SqlParameter("@Detail5New", SqlDbType.NVarChar)
            objParam.Value = objDisbursement.sDetail5
            objCMD.Parameters.Add(objParam)
        End If

        Dim lReturnValue As Object
        ' ExecuteScalar returns the first column of the first row the procedure produces, or
        ' Nothing when it produces no row.
        lReturnValue = objCMD.ExecuteScalar()
        ' Success means a row came back. A row whose first column is NULL yields DBNull.Value,
        ' which is not Nothing, so that case also returns True. The returned value itself is never
        ' inspected.
        If lReturnValue IsNot Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Opens a connection with OpenDBConn and hands it to the overload above. The connection is
    ''' closed before returning.
    ''' </summary>
    Public Shared Function dbDisbursementEdit(ByRef objDisbursement As clsDisbursement) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' When OpenDBConn gives Nothing, the failure is logged and the caller gets False. That is
        ' the same result as an edit that returned no row, so only the error log tells the two
        ' cases apart.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        ' Assigning to the function name instead of using Return lets the Finally block close the
        ' connection before the value is handed back. If the inner call throws, the connection is
        ' still closed and the exception continues to the caller.
        Try
            dbDisbursementEdit = dbDisbursementEdit(objDBConn, objDisbursement)
        Finally
            objDBConn.Close()
        End Try


    End Function
#End Region

#Region "CashReceived"
    ''' <summary>
    ''' Uses the same change-detection scheme as the disbursement edit, against spCashReceivedEdit.
    ''' Only the amount, reference, date and the five detail lines can be sent. The client, matter,
    ''' nominal and log codes filled by dbCashReceivedLoad have no parameter here.
    ''' </summary>
    Public Shared Function dbCashReceivedEdit(ByRef objDBConn As SqlConnection, ByRef objCashReceived As clsCashReceived) As Boolean
        Dim objCMD As New SqlCommand("spCashReceivedEdit", objDBConn)
        Dim objParam As SqlParameter

        objCMD.CommandType = CommandType.StoredProcedure

        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objCashReceived.lTransNo
        objCMD.Parameters.Add(objParam)
        ' The amount is bound as SQL Money from a Double field and sent only when it differs from
        ' fAmount_save.
        If objCashReceived.fAmount <> objCashReceived.fAmount_save Then
            objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
            objParam.Value = objCashReceived.fAmount
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.sRefNo <> objCashReceived.sRefNo_save Then
            objParam = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
            objParam.Value = objCashReceived.sRefNo
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.dTransDate <> objCashReceived.dTransDate_save Then
            objParam = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
            objParam.Value = objCashReceived.dTransDate
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.sDetail1 <> objCashReceived.sDetail1_save Then
            objParam = New SqlParameter("@Detail1New", SqlDbType.NVarChar)
            objParam.Value = objCashReceived.sDetail1
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.sDetail2 <> objCashReceived.sDetail2_save Then
            objParam = New SqlParameter("@Detail2New", SqlDbType.NVarChar)
            objParam.Value = objCashReceived.sDetail2
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.sDetail3 <> objCashReceived.sDetail3_save Then
            objParam = New SqlParameter("@Detail3New", SqlDbType.NVarChar)
            objParam.Value = objCashReceived.sDetail3
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.sDetail4 <> objCashReceived.sDetail4_save Then
            objParam = New SqlParameter("@Detail4New", SqlDbType.NVarChar)
            objParam.Value = objCashReceived.sDetail4
            objCMD.Parameters.Add(objParam)
        End If

        If objCashReceived.sDetail5 <> objCashReceived.sDetail5_save Then
            objParam = New SqlParameter("@Detail5New", SqlDbType.NVarChar)
            objParam.Value = objCashReceived.sDetail5
            objCMD.Parameters.Add(objParam)
        End If

        Dim lReturnValue As Object
        ' As in the disbursement edit, the result is only tested against Nothing, so any returned
        ' row, even one with a NULL first column, counts as success.
        lReturnValue = objCMD.ExecuteScalar()
        If lReturnValue IsNot Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Opens a connection with OpenDBConn and hands it to the overload above. The connection is
    ''' closed before returning.
    ''' </summary>
    Public Shared Function dbCashReceivedEdit(ByRef objCashReceived As clsCashReceived) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' A missing connection is logged and reported as False without throwing.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        Try
            ' Assigning to the function name keeps the result while the Finally block closes the
            ' connection, even if the inner call throws.
            dbCashReceivedEdit = dbCashReceivedEdit(objDBConn, objCashReceived)
        Finally
            objDBConn.Close()
        End Try


    End Function
    ''' <summary>
    ''' Fills a cash-received object from the first row of spCashReceivedLoad. Columns are looked up
    ''' by name, so the procedure must return every column named below; otherwise GetOrdinal throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Shared Function dbCashReceivedLoad(ByRef objDBConn As SqlConnection, ByRef objCashReceived As clsCashReceived) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objCMD As New SqlCommand("spCashReceivedLoad", objDBConn)
        Dim objParam As SqlParameter

        objCMD.CommandType = CommandType.StoredProcedure

        ' The key is taken from the object itself, so lTransNo must be set before the call; every
        ' other field is overwritten from the row.
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objCashReceived.lTransNo
        objCMD.Parameters.Add(objParam)

        ' The reader occupies the connection until it is closed. By default a SqlConnection allows
        ' only one open reader at a time, so the reader is closed before returning.
        objDataReader = objCMD.ExecuteReader()

        ' Only the first row is read. If the procedure returns no row, the object keeps whatever
        ' values it had and the method still returns True, so True does not mean the transaction
        ' was found.
        If objDataReader.Read() = True Then
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Date")) Then
                objCashReceived.dTransDate = CType(objDataReader.Item("Date"), Date)
            Else
                ' CType(Nothing, Date) is the default Date value, Date.MinValue, which is what a
                ' NULL date becomes.
                objCashReceived.dTransDate = CType(Nothing, Date)
            End If
            ' AccNo fills sClient and MatterNo fills sMatter; a NULL in either becomes an empty
            ' string.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AccNo")) Then
                objCashReceived.sClient = CType(objDataReader.Item("AccNo"), String)
            Else
                objCashReceived.sClient = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MatterNo")) Then
                objCashReceived.sMatter = CType(objDataReader.Item("MatterNo"), String)
            Else
                objCashReceived.sMatter = ""
            End If
            ' NomCode and LogCode are stored as loaded, but the cash-received edit has no
            ' parameters for them.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("NomCode")) Then
                objCashReceived.sNomCode = CType(objDataReader.Item("NomCode"), String)
            Else
                objCashReceived.sNomCode = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("LogCode")) Then
                objCashReceived.sLogCode = CType(objDataReader.Item("LogCode"), String)
            Else
                objCashReceived.sLogCode = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("RefNo")) Then
                objCashReceived.sRefNo = CType(objDataReader.Item("RefNo"), String)
            Else
                objCashReceived.sRefNo = ""
            End If
            ' The column value is converted to Double. A NULL amount becomes 0.0, which cannot be
            ' told apart from a stored zero afterwards.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Amount")) Then
                objCashReceived.fAmount = CType(objDataReader.Item("Amount"), Double)
            Else
                objCashReceived.fAmount = 0.0
            End If
            ' The columns Detail1 to Detail5 map one to one onto sDetail1 to sDetail5, each
            ' defaulting to an empty string.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail1")) Then
                objCashReceived.sDetail1 = CType(objDataReader.Item("Detail1"), String)
            Else
                objCashReceived.sDetail1 = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail2")) Then
                objCashReceived.sDetail2 = CType(objDataReader.Item("Detail2"), String)
            Else
                objCashReceived.sDetail2 = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail3")) Then
                objCashReceived.sDetail3 = CType(objDataReader.Item("Detail3"), String)
            Else
                objCashReceived.sDetail3 = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail4")) Then
                objCashReceived.sDetail4 = CType(objDataReader.Item("Detail4"), String)
            Else
                objCashReceived.sDetail4 = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail5")) Then
                objCashReceived.sDetail5 = CType(objDataReader.Item("Detail5"), String)
            Else
                objCashReceived.sDetail5 = ""
            End If
        End If

        ' Closing the reader releases the connection, so the caller can run further commands on
        ' it.
        objDataReader.Close()
        objDataReader = Nothing

        ' Reaching this line always returns True; a False from this operation can only come from
        ' the overload that opens the connection.
        Return True

    End Function
    ''' <summary>
    ''' Opens a connection with OpenDBConn and hands it to the overload above. The connection is
    ''' closed before returning.
    ''' </summary>
    Public Shared Function dbCashReceivedLoad(ByRef objCashReceived As clsCashReceived) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' A missing connection is logged and reported as False.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        Try
            dbCashReceivedLoad = dbCashReceivedLoad(objDBConn, objCashReceived)
        Finally
            objDBConn.Close()
        End Try


    End Function
#End Region

#Region "ClientTrans"
    ''' <summary>
    ''' Fills a client transaction object from the first row of spClientTransactionLoad. The same
    ''' lookup-by-name and missing-row rules apply as for the cash-received load, but the single
    ''' Amount column is spread over four amount fields.
    ''' </summary>
    Public Shared Function dbClientTransLoad(ByRef objDBConn As SqlConnection, ByRef objClientTran As clsClientTran) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objCMD As New SqlCommand("spClientTransactionLoad", objDBConn)
        Dim objParam As SqlParameter

        objCMD.CommandType = CommandType.StoredProcedure

        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objClientTran.lTransNo
        objCMD.Parameters.Add(objParam)

        objDataReader = objCMD.ExecuteReader()

        If objDataReader.Read() = True Then
            ' A NULL date becomes Date.MinValue, as in the other loads.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Date")) Then
                objClientTran.dTransDate = CType(objDataReader.Item("Date"), Date)
            Else
                objClientTran.dTransDate = CType(Nothing, Date)
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AccNo")) Then
                objClientTran.sClient = CType(objDataReader.Item("AccNo"), String)
            Else
                objClientTran.sClient = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MatterNo")) Then
                objClientTran.sMatter = CType(objDataReader.Item("MatterNo"), String)
            Else
                objClientTran.sMatter = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("RefNo")) Then
                objClientTran.sRefNo = CType(objDataReader.Item("RefNo"), String)
            Else
                objClientTran.sRefNo = ""
            End If
            ' CorD must be read before Amount, because the Amount branch below chooses its
            ' destination field from sCorD.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("CorD")) Then
                objClientTran.sCorD = CType(objDataReader.Item("CorD"), String)
            Else
                objClientTran.sCorD = ""
            End If
            ' Type fills sType and Staff fills sStaff; sType can later be edited, sStaff cannot.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) Then
                objClientTran.sType = CType(objDataReader.Item("Type"), String)
            Else
                objClientTran.sType = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Staff")) Then
                objClientTran.sStaff = CType(objDataReader.Item("Staff"), String)
            Else
                objClientTran.sStaff = ""
            End If
            ' The one Amount column is routed into one of four fields by sCorD. For example, CorD
            ' "D2" with Amount 150 sets fAmountD2 to 150 and leaves fAmountC1, fAmountC2 and
            ' fAmountD1 at their previous values.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Amount")) Then
                Select Case objClientTran.sCorD
                    Case "C1"
                        objClientTran.fAmountC1 = CType(objDataReader.Item("Amount"), Double)
                    Case "C2"
                        objClientTran.fAmountC2 = CType(objDataReader.Item("Amount"), Double)
                    Case "D1"
                        objClientTran.fAmountD1 = CType(objDataReader.Item("Amount"), Double)
                    Case "D2"
                        objClientTran.fAmountD2 = CType(objDataReader.Item("Amount"), Double)
                    ' Any other code puts the amount in fAmountC1, including the empty string that
                    ' a NULL CorD produces.
                    Case Else
                        objClientTran.fAmountC1 = CType(objDataReader.Item("Amount"), Double)
                End Select
            Else
                objClientTran.fAmountC1 = 0.0
                objClientTran.fAmountC2 = 0.0
                objClientTran.fAmountD1 = 0.0
                objClientTran.fAmountD2 = 0.0
            End If
            ' The column named Detail, not Detail1, fills sDetail1.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail")) Then
                objClientTran.sDetail1 = CType(objDataReader.Item("Detail"), String)
            Else
                objClientTran.sDetail1 = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail2")) Then
                objClientTran.sDetail2 = CType(objDataReader.Item("Detail2"), String)
            Else
                objClientTran.sDetail2 = ""
            End If
            ' The loaded bIsTransfer later decides which procedure dbClientTransEdit calls.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("IsTransfer")) Then
                objClientTran.bIsTransfer = CType(objDataReader.Item("IsTransfer"), Boolean)
            Else
                objClientTran.bIsTransfer = False
            End If

            ' TprCode fills sTPRCode, which dbClientTransEdit sends back as @3rdPartyNew.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("TprCode")) Then
                objClientTran.sTPRCode = CType(objDataReader.Item("TprCode"), String)
            Else
                objClientTran.sTPRCode = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("IncludeInReturn")) Then
                objClientTran.bIncludeInReturn = CType(objDataReader.Item("IncludeInReturn"), Boolean)
            Else
                objClientTran.bIncludeInReturn = False
            End If
        End If

        ' The reader is closed so the connection is free for the caller's next command.
        objDataReader.Close()
        objDataReader = Nothing

        ' Returns True whether or not a row was found.
        Return True

    End Function
    ''' <summary>
    ''' Opens a connection with OpenDBConn and hands it to the overload above. The connection is
    ''' closed before returning.
    ''' </summary>
    Public Shared Function dbClientTransLoad(ByRef objClientTran As clsClientTran) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' A missing connection is logged and reported as False.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        Try
            dbClientTransLoad = dbClientTransLoad(objDBConn, objClientTran)
        Finally
            objDBConn.Close()
        End Try


    End Function
    ''' <summary>
    ''' Sends changed client transaction fields, using the same _save comparison as the other edits.
    ''' Two things are read from the object at call time: the target procedure, chosen by
    ''' bIsTransfer, and the amount field to compare, chosen by sCorD.
    ''' </summary>
    Public Shared Function dbClientTransEdit(ByRef objDBConn As SqlConnection, ByRef objClientTran As clsClientTran) As Boolean
        Dim objCMD As SqlCommand
        ' Transfers go to spClientTransferEdit and all other entries to spClientTransactionEdit.
        ' Both procedures receive the same set of parameters.
        If objClientTran.bIsTransfer = True Then
            objCMD = New SqlCommand("spClientTransferEdit", objDBConn)
        Else
            objCMD = New SqlCommand("spClientTransactionEdit", objDBConn)
        End If
        Dim objParam As SqlParameter

        objCMD.CommandType = CommandType.StoredProcedure

        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objClientTran.lTransNo
        objCMD.Parameters.Add(objParam)

        ' Only the amount field matching sCorD is compared and sent as @AmountNew. For example,
        ' with sCorD "C2", fAmountC2 200 and fAmountC2_save 180, @AmountNew = 200 is sent, while a
        ' change made only to fAmountD1 would be ignored.
        Select Case objClientTran.sCorD
            Case "C1"
                If objClientTran.fAmountC1 <> objClientTran.fAmountC1_save Then
                    objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
                    objParam.Value = objClientTran.fAmountC1
                    objCMD.Parameters.Add(objParam)
                End If
            Case "C2"
                If objClientTran.fAmountC2 <> objClientTran.fAmountC2_save Then
                    objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
                    objParam.Value = objClientTran.fAmountC2
                    objCMD.Parameters.Add(objParam)
                End If
            Case "D1"
                If objClientTran.fAmountD1 <> objClientTran.fAmountD1_save Then
                    objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
                    objParam.Value = objClientTran.fAmountD1
                    objCMD.Parameters.Add(objParam)
                End If
            Case "D2"
                If objClientTran.fAmountD2 <> objClientTran.fAmountD2_save Then
                    objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
                    objParam.Value = objClientTran.fAmountD2
                    objCMD.Parameters.Add(objParam)
                End If
            ' Unknown codes fall back to fAmountC1, which is the field dbClientTransLoad fills for
            ' such codes.
            Case Else
                If objClientTran.fAmountC1 <> objClientTran.fAmountC1_save Then
                    objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
                    objParam.Value = objClientTran.fAmountC1
                    objCMD.Parameters.Add(objParam)
                End If
        End Select
        ' Client and matter travel as a pair: if either differs from its snapshot, both are sent.
        ' For example, changing only sMatter from M1 to M2 sends @MatterNew = M2 and also
        ' @ClientNew carrying the unchanged client. Or evaluates both comparisons, which has no
        ' side effect here.
        If objClientTran.sClient <> objClientTran.sClient_save Or objClientTran.sMatter <> objClientTran.sMatter_save Then
            objParam = New SqlParameter("@ClientNew", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sClient
            objCMD.Parameters.Add(objParam)
            objParam = New SqlParameter("@MatterNew", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sMatter
            objCMD.Parameters.Add(objParam)
        End If
        ' The reference is compared against sRefNo_save and sent only when it differs.
        If objClientTran.sRefNo <> objClientTran.sRefNo_save Then
            objParam = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sRefNo
            objCMD.Parameters.Add(objParam)
        End If
        ' sTPRCode is bound under @3rdPartyNew, the name the disbursement edit uses for s3rdParty.
        If objClientTran.sTPRCode <> objClientTran.sTPRCode_save Then
            objParam = New SqlParameter("@3rdPartyNew", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sTPRCode
            objCMD.Parameters.Add(objParam)
        End If

        ' The flag is sent as SQL Bit, and only when it was toggled.
        If objClientTran.bIncludeInReturn <> objClientTran.bIncludeInReturn_save Then
            objParam = New SqlParameter("@IncludeInReturnNew", SqlDbType.Bit)
            objParam.Value = objClientTran.bIncludeInReturn
            objCMD.Parameters.Add(objParam)
        End If

        ' The date comparison includes the time of day.
        If objClientTran.dTransDate <> objClientTran.dTransDate_save Then
            objParam = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
            objParam.Value = objClientTran.dTransDate
            objCMD.Parameters.Add(objParam)
        End If

        ' This object has two detail lines, so only @Detail1New and @Detail2New can be sent.
        If objClientTran.sDetail1 <> objClientTran.sDetail1_save Then
            objParam = New SqlParameter("@Detail1New", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sDetail1
            objCMD.Parameters.Add(objParam)
        End If

        If objClientTran.sDetail2 <> objClientTran.sDetail2_save Then
            objParam = New SqlParameter("@Detail2New", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sDetail2
            objCMD.Parameters.Add(objParam)
        End If

        ' sType goes out as @TypeNew. sCorD, sStaff and bIsTransfer are never sent as parameters.
        If objClientTran.sType <> objClientTran.sType_save Then
            objParam = New SqlParameter("@TypeNew", SqlDbType.NVarChar)
            objParam.Value = objClientTran.sType
            objCMD.Parameters.Add(objParam)
        End If

        Dim lReturnValue As Object
        lReturnValue = objCMD.ExecuteScalar()
        ' True whenever a row comes back, as in the other edits.
        If lReturnValue IsNot Nothing Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Opens a connection with OpenDBConn and hands it to the overload above. The connection is
    ''' closed before returning.
    ''' </summary>
    Public Shared Function dbClientTransEdit(ByRef objClientTran As clsClientTran) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' A missing connection is logged and reported as False.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        Try
            ' Assigning to the function name keeps the result while the Finally block closes the
            ' connection, even if the inner call throws.
            dbClientTransEdit = dbClientTransEdit(objDBConn, objClientTran)
        Finally
            objDBConn.Close()
        End Try


    End Function
#End Region

#Region "BankandCashEntries"
    ''' <summary>
    ''' Fills a bank or cash entry from the first row of spBankandCashEntryLoad. The same rules
    ''' apply as for the other loads: columns are looked up by name, and a missing row leaves the
    ''' object unchanged while the method still returns True.
    ''' </summary>
    Public Shared Function dbBankandCashEntryLoad(ByRef objDBConn As SqlConnection, ByRef objBankandCashEntry As clsBankAndCashEntry) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objCMD As New SqlCommand("spBankandCashEntryLoad", objDBConn)
        Dim objParam As SqlParameter

        objCMD.CommandType = CommandType.StoredProcedure

        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objBankandCashEntry.lTransNo
        objCMD.Parameters.Add(objParam)

        objDataReader = objCMD.ExecuteReader()

        If objDataReader.Read() = True Then
            ' A NULL date becomes Date.MinValue.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Date")) Then
                objBankandCashEntry.dTransDate = CType(objDataReader.Item("Date"), Date)
            Else
                objBankandCashEntry.dTransDate = CType(Nothing, Date)
            End If
            ' Here NomCode fills sNominalCode and LogCode fills sBankCode, whereas the
            ' cash-received load keeps LogCode in sLogCode.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("NomCode")) Then
                objBankandCashEntry.sNominalCode = CType(objDataReader.Item("NomCode"), String)
            Else
                objBankandCashEntry.sNominalCode = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("LogCode")) Then
                objBankandCashEntry.sBankCode = CType(objDataReader.Item("LogCode"), String)
            Else
                objBankandCashEntry.sBankCode = ""
            End If
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("RefNo")) Then
                objBankandCashEntry.sRefNo = CType(objDataReader.Item("RefNo"), String)
            Else
                objBankandCashEntry.sRefNo = ""
            End If
            ' The column value is converted to Double, and a NULL amount becomes 0.0.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Amount")) Then
                objBankandCashEntry.fAmount = CType(objDataReader.Item("Amount"), Double)
            Else
                objBankandCashEntry.fAmount = 0.0
            End If
            ' TprCode fills s3rdParty. A NULL becomes CStr(0), which is the string "0", not the
            ' empty string every other text column here defaults to.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("TprCode")) Then
                objBankandCashEntry.s3rdParty = CType(objDataReader.Item("TprCode"), String)
            Else
                objBankandCashEntry.s3rdParty = CStr(0)
            End If
            ' A NULL flag reads as False.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("IncludeInReturn")) Then
                objBankandCashEntry.bIncludeInReturn = CType(objDataReader.Item("IncludeInReturn"), Boolean)
            Else
                objBankandCashEntry.bIncludeInReturn = False
            End If

            ' The single Detail column fills sDetail; this entry type has no numbered detail
            ' lines.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Detail")) Then
                objBankandCashEntry.sDetail = CType(objDataReader.Item("Detail"), String)
            Else
                objBankandCashEntry.sDetail = ""
            End If

            ' Payee and Type both default to an empty string when NULL.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Payee")) Then
                objBankandCashEntry.sPayee = CType(objDataReader.Item("Payee"), String)
            Else
                objBankandCashEntry.sPayee = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) Then
                objBankandCashEntry.sType = CType(objDataReader.Item("Type"), String)
            Else
                objBankandCashEntry.sType = ""
            End If

        End If

        ' The reader is closed so the connection is free for the caller's next command.
        objDataReader.Close()
        objDataReader = Nothing

        ' Returns True whether or not a row was found.
        Return True

    End Function

    ''' <summary>
    ''' Opens a connection with OpenDBConn and hands it to the overload above. The connection is
    ''' closed before returning.
    ''' </summary>
    Public Shared Function dbBankandCashEntryLoad(ByRef objBankandCashEntry As clsBankAndCashEntry) As Boolean

        Dim objDBConn As SqlConnection

        objDBConn = OpenDBConn()

        ' A missing connection is logged and reported as False.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        Try
            ' Assigning to the function name keeps the result while the Finally block closes the
            ' connection, even if the inner call throws.
            dbBankandCashEntryLoad = dbBankandCashEntryLoad(objDBConn, objBankandCashEntry)
        Finally
            objDBConn.Close()
        End Try


    End Function

#End Region


End Class
