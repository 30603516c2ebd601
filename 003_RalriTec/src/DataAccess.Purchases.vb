' Reads and writes bank and cash entries, purchase invoices, lodgements and suppliers through
' named SQL Server stored procedures. Each operation comes as a pair of overloads. One takes an
' open SqlConnection, builds a stored-procedure command, copies fields of a domain object into
' parameters (or, for the load, copies the first result row back into the object) and executes it.
' The other gets a connection from OpenDBConn and passes it to the first. The two edit methods for
' entries and invoices compare each field with its "_save" twin and send only the fields that
' differ, so those twins must hold the last stored values before an edit is called.
#Region "Imports"

Imports RalriTec.General
Imports System.Data.SqlClient

#End Region

Partial Public Class DataAccess

#Region "General"

#Region "Bank and Cash Entry"

    Public Shared Function dbBankandCashEntryEdit(ByRef objDBConn As SqlConnection, ByRef objBankandCashEntry As clsBankAndCashEntry) As Boolean
        ' The command text is the procedure name, so the CommandType set below is required; as
        ' plain text the name alone would not run as a procedure call.
        Dim objCmd As New SqlClient.SqlCommand("spBankandCashEntryEdit", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Transaction No
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        ' lTransNo is a Long, but the parameter is typed NVarChar, so the number is sent as text,
        ' for example 1042 becomes "1042".
        objParam.Value = objBankandCashEntry.lTransNo
        objCmd.Parameters.Add(objParam)

        ' A trace of the change test: fAmount 120 against fAmount_save 100 adds @AmountNew = 120,
        ' while 100 against 100 adds nothing. Leaving a parameter out relies on the procedure
        ' handling a missing parameter, since none is sent as NULL here.
        If objBankandCashEntry.fAmount <> objBankandCashEntry.fAmount_save Then
            'Amount
            objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
            objParam.Value = objBankandCashEntry.fAmount
            objCmd.Parameters.Add(objParam)
        End If

        ' VB string comparison treats Nothing and "" as equal, so moving between those two values
        ' counts as no change and sends no @RefNoNew. The same holds for the other string fields
        ' below.
        If objBankandCashEntry.sRefNo <> objBankandCashEntry.sRefNo_save Then
            'Ref No
            objParam = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.sRefNo
            objCmd.Parameters.Add(objParam)
        End If

        If objBankandCashEntry.s3rdParty <> objBankandCashEntry.s3rdParty_save Then
            'Supplier
            objParam = New SqlParameter("@3rdPartyNew", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.s3rdParty
            objCmd.Parameters.Add(objParam)
        End If

        ' When the flag is unchanged nothing is sent, so the stored flag can only be changed by
        ' making bIncludeInReturn differ from bIncludeInReturn_save.
        If objBankandCashEntry.bIncludeInReturn <> objBankandCashEntry.bIncludeInReturn_save Then
            'Include In Return
            objParam = New SqlParameter("@IncludeInReturnNew", SqlDbType.Bit)
            objParam.Value = objBankandCashEntry.bIncludeInReturn
            objCmd.Parameters.Add(objParam)
        End If

        ' Dates are compared to the full value, so a change only in the time part still counts as
        ' a change and sends @TransDateNew.
        If objBankandCashEntry.dTransDate <> objBankandCashEntry.dTransDate_save Then
            'Trans Date
            objParam = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
            objParam.Value = objBankandCashEntry.dTransDate
            objCmd.Parameters.Add(objParam)
        End If

        If objBankandCashEntry.sDetail <> objBankandCashEntry.sDetail_save Then
            'Detail
            objParam = New SqlParameter("@DetailNew", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.sDetail
            objCmd.Parameters.Add(objParam)
        End If

        If objBankandCashEntry.sPayee <> objBankandCashEntry.sPayee_save Then
            'Payee
            objParam = New SqlParameter("@PayeeNew", SqlDbType.NVarChar)
            objParam.Value = objBankandCashEntry.sPayee
            objCmd.Parameters.Add(objParam)
        End If

        ' ExecuteScalar returns the first column of the first row. It returns Nothing when the
        ' procedure yields no result set or no rows, and DBNull.Value when that column is NULL.
        Dim sGetValue As Object = objCmd.ExecuteScalar

        ' A row whose first column is NULL still gives DBNull.Value, which is not Nothing, so it
        ' counts as success. Only an empty or missing result gives False.
        If Not sGetValue Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Convenience overload: it opens a connection with OpenDBConn and hands it to the overload
    ''' above. LogError is only called when no connection comes back; the call below still goes
    ''' ahead with whatever was returned.
    ''' </summary>
    Public Shared Function dbBankandCashEntryEdit(ByRef objBankandCashEntry As clsBankAndCashEntry) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        Dim bSuccess As Boolean

        If objDBConn Is Nothing Then LogError("Database connection not available")

        bSuccess = dbBankandCashEntryEdit(objDBConn, objBankandCashEntry)

        Return bSuccess

    End Function
    ''' <summary>
    ''' Cancels one bank or cash entry by transaction number through spBankandCashEntryCancel. It
    ''' sends no other parameter, and success is judged by whether a row comes back, as in the edit
    ''' method above.
    ''' </summary>
    Public Shared Function dbBankandCashEntryCancel(ByRef objDBConn As SqlConnection, ByRef lTransNo As Long) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spBankandCashEntryCancel", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Transaction No
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        ' As in the edit, the Long transaction number is sent under an NVarChar parameter, so it
        ' reaches the procedure as text.
        objParam.Value = lTransNo
        objCmd.Parameters.Add(objParam)

        Dim sGetValue As Object = objCmd.ExecuteScalar

        ' True means the procedure produced at least one row, even one holding NULL. False means
        ' it produced none.
        If Not sGetValue Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Wraps the cancel with a connection from OpenDBConn. It follows the same pattern as the other
    ''' single-argument overloads in this class.
    ''' </summary>
    Public Shared Function dbBankandCashEntryCancel(ByRef lTransNo As Long) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        Dim bSuccess As Boolean

        If objDBConn Is Nothing Then LogError("Database connection not available")

        bSuccess = dbBankandCashEntryCancel(objDBConn, lTransNo)

        Return bSuccess

    End Function
    ''' <summary>
    ''' Asks spCheckBankandCashEntryIsSplit whether the entry with the given transaction number is
    ''' split. It returns the procedure's scalar result converted to Boolean.
    ''' </summary>
    Public Shared Function dbCheckBankandCashEntryIsSplit(ByRef objDBConn As SqlConnection, ByRef lTransNo As Long) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spCheckBankandCashEntryIsSplit", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Transaction No
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = lTransNo
        objCmd.Parameters.Add(objParam)

        Dim sGetValue As Object = objCmd.ExecuteScalar

        ' CBool maps Nothing to False, so a procedure that returns no row reports "not split". A
        ' numeric result is True for any non-zero value, for example 1 or -1, and False for 0; a
        ' text result of "True" or "False" also converts.
        Return CBool(sGetValue)

    End Function
    ''' <summary>
    ''' Opens a connection through OpenDBConn and delegates to the check above. The Boolean it
    ''' returns is the split flag itself, not a success flag, despite the variable name.
    ''' </summary>
    Public Shared Function dbCheckBankandCashEntryIsSplit(ByRef lTransNo As Long) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        Dim bSuccess As Boolean

        If objDBConn Is Nothing Then LogError("Database connection not available")

        bSuccess = dbCheckBankandCashEntryIsSplit(objDBConn, lTransNo)

        Return bSuccess

    End Function

#End Region

#Region "Purchase Invoice"

    ''' <summary>
    ''' Fills a purchase invoice object from spPurchaseInvoiceLoad, using the object's lTransNo as
    ''' the key. It reads one row at most and copies each column into its field, putting a default
    ''' in place of any NULL. It returns True whether or not a row was found.
    ''' </summary>
    Public Shared Function dbPurchaseInvoiceLoad(ByRef objDBConn As SqlConnection, ByRef objPurchaseInvoice As clsPurchaseInvoice) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spPurchaseInvoiceLoad", objDBConn)
        Dim objParam As SqlClient.SqlParameter
        Dim objReader As SqlClient.SqlDataReader

        objCmd.CommandType = CommandType.StoredProcedure

        'Transaction No
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objPurchaseInvoice.lTransNo
        objCmd.Parameters.Add(objParam)

        ' The reader keeps the connection busy until it is closed at the end of this method, so no
        ' other command can use this connection in the meantime unless it allows multiple active
        ' result sets.
        objReader = objCmd.ExecuteReader

        ' Only the first row is read. When no row matches, no field is touched, so the object
        ' keeps whatever values it held before, including stale ones from an earlier load.
        If objReader.Read Then

            'Supplier
            If Not objReader.IsDBNull(objReader.GetOrdinal("SuppCode")) Then
                objPurchaseInvoice.s3rdParty = CStr(objReader.Item("SuppCode"))
            Else
                objPurchaseInvoice.s3rdParty = ""
            End If

            'Trans Date
            If Not objReader.IsDBNull(objReader.GetOrdinal("Date")) Then
                objPurchaseInvoice.dTransDate = CDate(objReader.Item("Date"))
            Else
                ' Assigning Nothing to a Date gives the default Date value, not a null, so callers
                ' cannot tell a NULL date from that default.
                objPurchaseInvoice.dTransDate = Nothing
            End If

            'Bank
            If Not objReader.IsDBNull(objReader.GetOrdinal("NomCode")) Then
                ' The bank code comes from the NomCode column and the nominal code from the
                ' LogCode column, so the column names and field names do not line up one to one.
                objPurchaseInvoice.sBankCode = CStr(objReader.Item("NomCode"))
            Else
                objPurchaseInvoice.sBankCode = ""
            End If

            'Nominal
            If Not objReader.IsDBNull(objReader.GetOrdinal("LogCode")) Then
                objPurchaseInvoice.sNominalCode = CStr(objReader.Item("LogCode"))
            Else
                objPurchaseInvoice.sNominalCode = ""
            End If

            'Ref No
            If Not objReader.IsDBNull(objReader.GetOrdinal("RefNo")) Then
                objPurchaseInvoice.sRefNo = CStr(objReader.Item("RefNo"))
            Else
                objPurchaseInvoice.sRefNo = ""
            End If

            'Amount
            If Not objReader.IsDBNull(objReader.GetOrdinal("Amount")) Then
                ' Amounts come back as SQL money, which maps to Decimal, and CDbl turns them into
                ' Double. Small rounding differences are possible, for example 0.1 is not exact as
                ' a Double.
                objPurchaseInvoice.fAmount = CDbl(objReader.Item("Amount"))
            Else
                objPurchaseInvoice.fAmount = 0
            End If

            'Vat Code
            If Not objReader.IsDBNull(objReader.GetOrdinal("Vat")) Then
                objPurchaseInvoice.sVatCode = CStr(objReader.Item("Vat"))
            Else
                objPurchaseInvoice.sVatCode = ""
            End If

            'Vat Amount
            If Not objReader.IsDBNull(objReader.GetOrdinal("VatAmt")) Then
                objPurchaseInvoice.fVatAmount = CDbl(objReader.Item("VatAmt"))
            Else
                objPurchaseInvoice.fVatAmount = 0
            End If

            'Total Amount
            If Not objReader.IsDBNull(objReader.GetOrdinal("TotAmt")) Then
                objPurchaseInvoice.fTotalAmount = CDbl(objReader.Item("TotAmt"))
            Else
                objPurchaseInvoice.fTotalAmount = 0
            End If

            'Allocated Amount
            If Not objReader.IsDBNull(objReader.GetOrdinal("Allocate")) Then
                ' Fields with no value default to 0 for numbers, "" for text and False for flags,
                ' so a NULL and a real zero or empty value look the same after loading.
                objPurchaseInvoice.fAllocate = CDbl(objReader.Item("Allocate"))
            Else
                objPurchaseInvoice.fAllocate = 0
            End If

            'Detail
            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail1")) Then
                objPurchaseInvoice.sDetail1 = CStr(objReader.Item("Detail1"))
            Else
                objPurchaseInvoice.sDetail1 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail2")) Then
                objPurchaseInvoice.sDetail2 = CStr(objReader.Item("Detail2"))
            Else
                objPurchaseInvoice.sDetail2 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail3")) Then
                objPurchaseInvoice.sDetail3 = CStr(objReader.Item("Detail3"))
            Else
                objPurchaseInvoice.sDetail3 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail4")) Then
                objPurchaseInvoice.sDetail4 = CStr(objReader.Item("Detail4"))
            Else
                objPurchaseInvoice.sDetail4 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Detail5")) Then
                objPurchaseInvoice.sDetail5 = CStr(objReader.Item("Detail5"))
            Else
                objPurchaseInvoice.sDetail5 = ""
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("Paid")) Then
                ' CBool on a bit column maps 1 to True and 0 to False.
                objPurchaseInvoice.bIsPaid = CBool(objReader.Item("Paid"))
            Else
                objPurchaseInvoice.bIsPaid = False
            End If

            If Not objReader.IsDBNull(objReader.GetOrdinal("AnalysisIsSplit")) Then
                objPurchaseInvoice.bAnalysisIsSplit = CBool(objReader.Item("AnalysisIsSplit"))
            Else
                objPurchaseInvoice.bAnalysisIsSplit = False
            End If

            ' The split flag read just above picks which analysis fields are loaded. A split
            ' invoice gets sAnalysisCodeSplit and sAnalysisAmountSplit; otherwise sAnalysisCode is
            ' loaded. The fields of the branch not taken keep their earlier values.
            If objPurchaseInvoice.bAnalysisIsSplit Then
                If Not objReader.IsDBNull(objReader.GetOrdinal("AnalysisCodeSplit")) Then
                    objPurchaseInvoice.sAnalysisCodeSplit = CStr(objReader.Item("AnalysisCodeSplit"))
                Else
                    objPurchaseInvoice.sAnalysisCodeSplit = ""
                End If

                If Not objReader.IsDBNull(objReader.GetOrdinal("AnalysisAmountSplit")) Then
                    ' The split amounts are kept as text, not as numbers, and are passed back
                    ' unchanged in the edit below under an NVarChar parameter.
                    objPurchaseInvoice.sAnalysisAmountSplit = CStr(objReader.Item("AnalysisAmountSplit"))
                Else
                    objPurchaseInvoice.sAnalysisAmountSplit = ""
                End If

            Else
                If Not objReader.IsDBNull(objReader.GetOrdinal("AnalysisCode")) Then
                    objPurchaseInvoice.sAnalysisCode = CStr(objReader.Item("AnalysisCode"))
                Else
                    objPurchaseInvoice.sAnalysisCode = ""
                End If

            End If

        End If

        ' The reader has to be closed before the connection can run another command; setting it to
        ' Nothing afterwards only drops the local reference.
        objReader.Close()
        objReader = Nothing

        ' The result is True whether or not a row was found, so callers cannot use it to detect a
        ' missing invoice; an error surfaces as an exception instead.
        Return True

    End Function
    ''' <summary>
    ''' Opens a connection through OpenDBConn and delegates to the load above. Its result is
    ''' likewise True whenever no exception is thrown.
    ''' </summary>
    Public Shared Function dbPurchaseInvoiceLoad(ByRef objPurchaseInvoice As clsPurchaseInvoice) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        Dim bSuccess As Boolean

        If objDBConn Is Nothing Then LogError("Database connection not available")

        bSuccess = dbPurchaseInvoiceLoad(objDBConn, objPurchaseInvoice)

        Return bSuccess

    End Function

#End Region

#Region "Lodgement"

    ''' <summary>
    ''' Runs spPerformLodgement with the bank code, lodgement date, reference, total amount and the
    ''' cash-not-to-split value. All five are always sent, with no change test. The result is True
    ''' when the procedure returns a row.
    ''' </summary>
    Public Shared Function dbPerformLodgement(ByRef objDBConn As SqlConnection, ByRef objLodgement As clsLodgement) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spPerformLodgement", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Bank Code
        objParam = New SqlParameter("@BankCode", SqlDbType.NVarChar)
        objParam.Value = objLodgement.sBankCode
        objCmd.Parameters.Add(objParam)

        'Date
        objParam = New SqlParameter("@LodgementDate", SqlDbType.DateTime)
        objParam.Value = objLodgement.dLodgement
        objCmd.Parameters.Add(objParam)

        'Ref No
        objParam = New SqlParameter("@LodgementRef", SqlDbType.NVarChar)
        objParam.Value = objLodgement.sLodgementRef
        objCmd.Parameters.Add(objParam)

        'Total Amount
        objParam = New SqlParameter("@TotalAmount", SqlDbType.Money)
        objParam.Value = objLodgement.fTotalAmount
        objCmd.Parameters.Add(objParam)

        'Cash not to Split
        objParam = New SqlParameter("@CashNoSplit", SqlDbType.NVarChar)
        ' sCashNoSplit goes through as a single NVarChar value; any structure inside it is left
        ' for the procedure to read.
        objParam.Value = objLodgement.sCashNoSplit
        objCmd.Parameters.Add(objParam)

        ' As in the other writes, success means a row came back, and a row with a NULL first
        ' column still counts.
        Dim sGetValue As Object = objCmd.ExecuteScalar

        If Not sGetValue Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Single-argument overload that supplies a connection from OpenDBConn. Unlike most other
    ''' wrappers here, it takes the lodgement ByVal, which makes no difference for a class instance.
    ''' </summary>
    Public Shared Function dbPerformLodgement(objLodgement As clsLodgement) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then LogError("Database connection not available")

        Return dbPerformLodgement(objDBConn, objLodgement)

    End Function

#End Region

#Region "Purchase Invoice"

    ''' <summary>
    ''' Updates a purchase invoice through spPurchaseInvoiceEdit. Amount, reference and the five
    ''' detail lines are sent only when they differ from their "_save" fields. The date, net, VAT
    ''' and total amounts, VAT code, analysis code and split flag are always sent, and the split
    ''' fields are added only for a split invoice.
    ''' </summary>
    Public Shared Function dbPurchaseInvoiceEdit(ByRef objDBConn As SqlConnection, ByRef objPurchaseInvoice As clsPurchaseInvoice) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spPurchaseInvoiceEdit", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Transaction No
        objParam = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        objParam.Value = objPurchaseInvoice.lTransNo
        objCmd.Parameters.Add(objParam)

        ' Example: fAmount 250 against fAmount_save 200 sends @AmountNew = 250; at 200 against 200
        ' it is left out. @NetAmount below carries fAmount in both cases.
        If objPurchaseInvoice.fAmount <> objPurchaseInvoice.fAmount_save Then
            'Amount
            objParam = New SqlParameter("@AmountNew", SqlDbType.Money)
            objParam.Value = objPurchaseInvoice.fAmount
            objCmd.Parameters.Add(objParam)
        End If

        If objPurchaseInvoice.sRefNo <> objPurchaseInvoice.sRefNo_save Then
            'Ref No
            objParam = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sRefNo
            objCmd.Parameters.Add(objParam)
        End If

        'Trans Date
        objParam = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
        objParam.Value = objPurchaseInvoice.dTransDate
        objCmd.Parameters.Add(objParam)

        ' The detail lines follow the same rule as the other string fields: comparing Nothing with
        ' "" counts as unchanged, so no parameter is added.
        If objPurchaseInvoice.sDetail1 <> objPurchaseInvoice.sDetail1_save Then
            'Detail 1
            objParam = New SqlParameter("@Detail1New", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sDetail1
            objCmd.Parameters.Add(objParam)
        End If

        If objPurchaseInvoice.sDetail2 <> objPurchaseInvoice.sDetail2_save Then
            'Detail 2
            objParam = New SqlParameter("@Detail2New", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sDetail2
            objCmd.Parameters.Add(objParam)
        End If

        If objPurchaseInvoice.sDetail3 <> objPurchaseInvoice.sDetail3_save Then
            'Detail 3
            objParam = New SqlParameter("@Detail3New", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sDetail3
            objCmd.Parameters.Add(objParam)
        End If

        If objPurchaseInvoice.sDetail4 <> objPurchaseInvoice.sDetail4_save Then
            'Detail 4
            objParam = New SqlParameter("@Detail4New", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sDetail4
            objCmd.Parameters.Add(objParam)
        End If

        If objPurchaseInvoice.sDetail5 <> objPurchaseInvoice.sDetail5_save Then
            'Detail 5
            objParam = New SqlParameter("@Detail5New", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sDetail5
            objCmd.Parameters.Add(objParam)
        End If

        'Net Amount
        objParam = New SqlParameter("@NetAmount", SqlDbType.Money)
        objParam.Value = objPurchaseInvoice.fAmount
        objCmd.Parameters.Add(objParam)

        'Vat Amount
        objParam = New SqlParameter("@VatAmount", SqlDbType.Money)
        objParam.Value = objPurchaseInvoice.fVatAmount
        objCmd.Parameters.Add(objParam)

        'Total Amount
        objParam = New SqlParameter("@TotalAmount", SqlDbType.Money)
        objParam.Value = objPurchaseInvoice.fTotalAmount
        objCmd.Parameters.Add(objParam)

        'VAT Code
        objParam = New SqlParameter("@VatCode", SqlDbType.NVarChar)
        objParam.Value = objPurchaseInvoice.sVatCode
        objCmd.Parameters.Add(objParam)

        'Analysis Code
        objParam = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        objParam.Value = objPurchaseInvoice.sAnalysisCode
        objCmd.Parameters.Add(objParam)

        'Analysis Is Split
        objParam = New SqlParameter("@AnalysisIsSplit", SqlDbType.Bit)
        objParam.Value = objPurchaseInvoice.bAnalysisIsSplit
        objCmd.Parameters.Add(objParam)

        ' The two split parameters are added only when bAnalysisIsSplit is True. For a non-split
        ' invoice they are left out, not sent empty.
        If objPurchaseInvoice.bAnalysisIsSplit Then
            'Analysis Code Split
            objParam = New SqlParameter("@AnalysisCodeSplit", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sAnalysisCodeSplit
            objCmd.Parameters.Add(objParam)

            'Analysis Amount Split
            objParam = New SqlParameter("@AnalysisAmountSplit", SqlDbType.NVarChar)
            objParam.Value = objPurchaseInvoice.sAnalysisAmountSplit
            objCmd.Parameters.Add(objParam)
        End If

        ' Success is judged by whether ExecuteScalar returns a value: any returned row, even a
        ' NULL one, gives True, and no row gives False.
        Dim sGetValue As Object = objCmd.ExecuteScalar

        If Not sGetValue Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Wraps the invoice edit with a connection from OpenDBConn and passes its result straight
    ''' through.
    ''' </summary>
    Public Shared Function dbPurchaseInvoiceEdit(ByRef objPurchaseInvoice As clsPurchaseInvoice) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        Dim bSuccess As Boolean

        If objDBConn Is Nothing Then LogError("Database connection not available")

        bSuccess = dbPurchaseInvoiceEdit(objDBConn, objPurchaseInvoice)

        Return bSuccess

    End Function

#End Region

#End Region

#Region "Supplier"

    ''' <summary>
    ''' Inserts a supplier through spSupplierAdd, sending all fourteen fields as NVarChar parameters
    ''' in the order they appear in the class. There is no change tracking, and success means the
    ''' procedure returned a row.
    ''' </summary>
    Public Shared Function dbSupplierAdd(ByRef objDBConn As SqlConnection, ByRef objSupplier As clsSupplier) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spSupplierAdd", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Code
        objParam = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Code
        objCmd.Parameters.Add(objParam)

        'Name
        objParam = New SqlParameter("@Name", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Name
        objCmd.Parameters.Add(objParam)

        'Address1
        objParam = New SqlParameter("@Address1", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address1
        objCmd.Parameters.Add(objParam)

        'Address2
        objParam = New SqlParameter("@Address2", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address2
        objCmd.Parameters.Add(objParam)

        'Address3
        objParam = New SqlParameter("@Address3", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address3
        objCmd.Parameters.Add(objParam)

        'Address4
        objParam = New SqlParameter("@Address4", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address4
        objCmd.Parameters.Add(objParam)

        'Phone
        objParam = New SqlParameter("@Phone", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Phone
        objCmd.Parameters.Add(objParam)

        'Fax
        objParam = New SqlParameter("@Fax", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Fax
        objCmd.Parameters.Add(objParam)

        'Contact
        objParam = New SqlParameter("@Contact", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Contact
        objCmd.Parameters.Add(objParam)

        'TaxRef
        objParam = New SqlParameter("@TaxRef", SqlDbType.NVarChar)
        objParam.Value = objSupplier.TaxRef
        objCmd.Parameters.Add(objParam)

        'ServiceCode
        objParam = New SqlParameter("@ServiceCode", SqlDbType.NVarChar)
        objParam.Value = objSupplier.ServiceCode
        objCmd.Parameters.Add(objParam)

        'CorN
        objParam = New SqlParameter("@CorN", SqlDbType.NVarChar)
        objParam.Value = objSupplier.CorN
        objCmd.Parameters.Add(objParam)

        'VatCode
        objParam = New SqlParameter("@VatCode", SqlDbType.NVarChar)
        objParam.Value = objSupplier.sVatCode
        objCmd.Parameters.Add(objParam)

        'AnalysisCode
        objParam = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        objParam.Value = objSupplier.sAnalysisCode
        objCmd.Parameters.Add(objParam)

        ' A procedure that inserts but returns no result set makes ExecuteScalar return Nothing,
        ' which is reported as False even though the insert ran.
        Dim sGetValue As Object = objCmd.ExecuteScalar

        If Not sGetValue Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Unlike the other wrappers, this one catches exceptions and always tries to close the
    ''' connection it opened.
    ''' </summary>
    Public Shared Function dbSupplierAdd(objSupplier As clsSupplier) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            ' The Return runs before the Finally block, so the connection is closed after the
            ' result has been computed but before the caller receives it.
            Return dbSupplierAdd(objDBConn, objSupplier)
        Catch ex As Exception
            ' After an exception is logged, the function reaches its end without a Return and so
            ' gives the Boolean default, False. Callers therefore see an exception as a plain
            ' False.
            LogError(ex)
        Finally
            ' The close sits in its own Try with an empty Catch, so a failure there is ignored,
            ' including a NullReferenceException when OpenDBConn returned Nothing.
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try

    End Function
    Public Shared Function dbSupplierEdit(ByRef objDBConn As SqlConnection, ByRef objSupplier As clsSupplier) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spSupplierEdit", objDBConn)
        Dim objParam As SqlClient.SqlParameter

        objCmd.CommandType = CommandType.StoredProcedure

        'Code
        objParam = New SqlParameter("@Code", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Code
        objCmd.Parameters.Add(objParam)

        'Name
        objParam = New SqlParameter("@Name", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Name
        objCmd.Parameters.Add(objParam)

        'Address1
        objParam = New SqlParameter("@Address1", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address1
        objCmd.Parameters.Add(objParam)

        'Address2
        objParam = New SqlParameter("@Address2", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address2
        objCmd.Parameters.Add(objParam)

        'Address3
        objParam = New SqlParameter("@Address3", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address3
        objCmd.Parameters.Add(objParam)

        'Address4
        objParam = New SqlParameter("@Address4", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Address4
        objCmd.Parameters.Add(objParam)

        'Phone
        objParam = New SqlParameter("@Phone", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Phone
        objCmd.Parameters.Add(objParam)

        'Fax
        objParam = New SqlParameter("@Fax", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Fax
        objCmd.Parameters.Add(objParam)

        'Contact
        objParam = New SqlParameter("@Contact", SqlDbType.NVarChar)
        objParam.Value = objSupplier.Contact
        objCmd.Parameters.Add(objParam)

        'TaxRef
        objParam = New SqlParameter("@TaxRef", SqlDbType.NVarChar)
        objParam.Value = objSupplier.TaxRef
        objCmd.Parameters.Add(objParam)

        'ServiceCode
        objParam = New SqlParameter("@ServiceCode", SqlDbType.NVarChar)
        objParam.Value = objSupplier.ServiceCode
        objCmd.Parameters.Add(objParam)

        'CorN
        objParam = New SqlParameter("@CorN", SqlDbType.NVarChar)
        objParam.Value = objSupplier.CorN
        objCmd.Parameters.Add(objParam)

        'VatCode
        objParam = New SqlParameter("@VatCode", SqlDbType.NVarChar)
        objParam.Value = objSupplier.sVatCode
        objCmd.Parameters.Add(objParam)

        'AnalysisCode
        objParam = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        objParam.Value = objSupplier.sAnalysisCode
        objCmd.Parameters.Add(objParam)

        ' Success follows the same rule as the insert: True when a row comes back, False when none
        ' does.
        Dim sGetValue As Object = objCmd.ExecuteScalar

        If Not sGetValue Is Nothing Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Has the same open, delegate, log and close structure as dbSupplierAdd, so an error also
    ''' shows up to the caller as False.
    ''' </summary>
    Public Shared Function dbSupplierEdit(objSupplier As clsSupplier) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then LogError("Database connection not available")

        Try
            Return dbSupplierEdit(objDBConn, objSupplier)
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
