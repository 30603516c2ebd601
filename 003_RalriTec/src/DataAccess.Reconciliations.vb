' Data access for purchase allocations, bank reconciliations and system settings, all done through
' stored procedures. Each operation comes as a pair of overloads. One takes an already-open
' connection, builds a StoredProcedure command, executes it and maps any rows to objects; it
' leaves the connection open so a caller can run several of these calls on one connection. The
' other opens its own connection with OpenDBConn, delegates to the first, logs any exception
' through General.LogError instead of rethrowing, and closes the connection in Finally. Readers
' are closed before returning, because the connection cannot run another command while a reader is
' still open on it.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class DataAccess


#Region "Transactions"

    ''' <summary>
    ''' Runs spDoPurchaseAllocations for one purchase payment number and amount. The two split
    ''' strings are passed through unchanged, so their format is whatever the procedure expects.
    ''' Success is judged from the returned scalar: for example, 17 gives True, while 0 or a
    ''' negative value gives False.
    ''' </summary>
    Public Shared Function dbDoPurchaseAllocations(ByRef objDBConn As SqlClient.SqlConnection, lPurchasePaymentNo As Long, fAmount As Double, sInvNoSplit As String, sAmountSplit As String) As Boolean
        Dim lID As Long
        Dim objCmd As New SqlClient.SqlCommand("spDoPurchaseAllocations", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@TransNo", SqlDbType.Int)
        objParam.Value = lPurchasePaymentNo
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@Amount", SqlDbType.Money)
        objParam.Value = fAmount
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@InvNoSplit", SqlDbType.NVarChar)
        objParam.Value = sInvNoSplit
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        objParam.Value = sAmountSplit
        objCmd.Parameters.Add(objParam)

        ' ExecuteScalar returns the first column of the first result row as Object, and the
        ' assignment converts it implicitly to Long.
        lID = objCmd.ExecuteScalar()

        If lID > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Convenience overload that owns its connection. If the call throws, the exception is logged
    ''' and the function ends without reaching a Return, so the caller gets False, the same as a
    ''' normal failure.
    ''' </summary>
    Public Shared Function dbDoPurchaseAllocations(lPurchasePaymentNo As Long, fAmount As Double, sInvNoSplit As String, sAmountSplit As String) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbDoPurchaseAllocations(objDBConn, lPurchasePaymentNo, fAmount, sInvNoSplit, sAmountSplit)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            ' The nested Try swallows any error from Close. A failure there therefore cannot
            ' replace the value already returned or the exception already logged.
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function


#Region "Reconciliations"

    ''' <summary>
    ''' Lists the office-side reconciliation items for one bank code between the opening and closing
    ''' dates. It builds one clsReconciliationItem per row, in the order the procedure returns them.
    ''' When there are no rows the result is an empty list, not Nothing.
    ''' </summary>
    Public Shared Function dbGetOfficeReconciliationItems(ByRef objDBConn As SqlClient.SqlConnection, sBankCode As String, dOpening As Date, dClosing As Date) As List(Of clsReconciliationItem)
        Dim objCmd As New SqlClient.SqlCommand("spGetOfficeReconciliationItems", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@BankCode", SqlDbType.NVarChar)
        objParam.Value = sBankCode
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@OpeningDate", SqlDbType.DateTime)
        objParam.Value = dOpening
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@ClosingDate", SqlDbType.DateTime)
        objParam.Value = dClosing
        objCmd.Parameters.Add(objParam)

        Dim objItemsList As New List(Of clsReconciliationItem)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        While objReader.Read
            Dim objNewItem As New clsReconciliationItem
            With objNewItem
                ' Columns are looked up by name, so the procedure must return Number, Date, RefNo,
                ' Detail, Payee, Amount, NomCode and Type, or GetOrdinal throws. A DBNull becomes
                ' Nothing, which for a value-type field means its default, such as 0. NomCode is
                ' stored as sAnalysisCode.
                .lTransNo = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Number")), objReader("Number"), Nothing)
                .dTransDate = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Date")), objReader("Date"), Nothing)
                .sRefNo = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("RefNo")), objReader("RefNo"), Nothing)
                .sDetail = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Detail")), objReader("Detail"), Nothing)
                .sPayee = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Payee")), objReader("Payee"), Nothing)
                .fAmount = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Amount")), objReader("Amount"), Nothing)
                .sAnalysisCode = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("NomCode")), objReader("NomCode"), Nothing)
                .sType = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Type")), objReader("Type"), Nothing)
            End With
            objItemsList.Add(objNewItem)
        End While
        ' Closing the reader here frees the caller's connection for its next command.
        objReader.Close()
        objReader = Nothing
        Return objItemsList
    End Function
    ''' <summary>
    ''' Wrapper around the item query. On an exception it returns Nothing rather than an empty list,
    ''' so callers have to handle both results.
    ''' </summary>
    Public Shared Function dbGetOfficeReconciliationItems(sBankCode As String, dOpening As Date, dClosing As Date) As List(Of clsReconciliationItem)
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetOfficeReconciliationItems(objDBConn, sBankCode, dOpening, dClosing)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    Public Shared Function dbGetCashEntryTranTypeID(ByRef objDBConn As SqlClient.SqlConnection, lCashNo As Long, ByRef TransTypeID As Enums.enumTRANSTYPEID, ByRef lRetTransNo As Long) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spGetRecEntryTranTypeID", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@CashNo", SqlDbType.Int)
        objParam.Value = lCashNo
        objCmd.Parameters.Add(objParam)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        If objReader.Read Then
            ' Reads by column position rather than name: column 0 is the transaction type and
            ' column 1 is the returned transaction number.
            TransTypeID = IIf(Not objReader.IsDBNull(0), objReader(0), Nothing)
            lRetTransNo = IIf(Not objReader.IsDBNull(1), objReader(1), Nothing)
        End If
        objReader.Close()
        objReader = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Wrapper that owns its connection. On an exception it returns False, and the ByRef arguments
    ''' may be unchanged or only partly set.
    ''' </summary>
    Public Shared Function dbGetCashEntryTranTypeID(lCashNo As Long, ByRef TransTypeID As Enums.enumTRANSTYPEID, ByRef lRetTransNo As Long) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetCashEntryTranTypeID(objDBConn, lCashNo, TransTypeID, lRetTransNo)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                objDBConn.Close()
            Catch ex As Exception
            Finally
                objDBConn = Nothing
            End Try
        End Try
    End Function

    Public Shared Function dbGetClientBankEntryTranTypeID(ByRef objDBConn As SqlClient.SqlConnection, lClientBankNo As Long, ByRef TransTypeID As Enums.enumTRANSTYPEID, ByRef lRetTransNo As Long) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spGetRecEntryTranTypeID", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@ClientBankNo", SqlDbType.Int)
        objParam.Value = lClientBankNo
        objCmd.Parameters.Add(objParam)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        While objReader.Read
            TransTypeID = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("TransTypeID")), objReader("TransTypeID"), Nothing)
            lRetTransNo = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("RetTransNo")), objReader("RetTransNo"), Nothing)
        End While
        objReader.Close()
        objReader = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Wrapper with the same connection handling. On an exception it returns False.
    ''' </summary>
    Public Shared Function dbGetClientBankEntryTranTypeID(lClientBankNo As Long, ByRef TransTypeID As Enums.enumTRANSTYPEID, ByRef lRetTransNo As Long) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetClientBankEntryTranTypeID(objDBConn, lClientBankNo, TransTypeID, lRetTransNo)
        Catch ex As Exception
            General.LogError(ex)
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
    ''' Lists the client-side reconciliation items for a bank code and date range through
    ''' spGetClientReconciliationItems. The procedure must supply the columns Number, Date, RefNo,
    ''' Detail, Amount and Type. No NomCode column is read, so sAnalysisCode keeps its default.
    ''' </summary>
    Public Shared Function dbGetClientReconciliationItems(ByRef objDBConn As SqlClient.SqlConnection, sBankCode As String, dOpening As Date, dClosing As Date) As List(Of clsReconciliationItem)
        Dim objCmd As New SqlClient.SqlCommand("spGetClientReconciliationItems", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@BankCode", SqlDbType.NVarChar)
        objParam.Value = sBankCode
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@OpeningDate", SqlDbType.DateTime)
        objParam.Value = dOpening
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@ClosingDate", SqlDbType.DateTime)
        objParam.Value = dClosing
        objCmd.Parameters.Add(objParam)

        Dim objItemsList As New List(Of clsReconciliationItem)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        While objReader.Read
            Dim objNewItem As New clsReconciliationItem
            With objNewItem
                .lTransNo = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Number")), objReader("Number"), Nothing)
                .dTransDate = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Date")), objReader("Date"), Nothing)
                .sRefNo = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("RefNo")), objReader("RefNo"), Nothing)
                .sDetail = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Detail")), objReader("Detail"), Nothing)
                .sPayee = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Detail")), objReader("Detail"), Nothing)
                .fAmount = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Amount")), objReader("Amount"), Nothing)
                .sType = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Type")), objReader("Type"), Nothing)
            End With
            objItemsList.Add(objNewItem)
        End While
        ' The reader is closed before returning so the shared connection can be reused.
        objReader.Close()
        objReader = Nothing
        Return objItemsList
    End Function
    ''' <summary>
    ''' Wrapper that returns Nothing when an exception is logged.
    ''' </summary>
    Public Shared Function dbGetClientReconciliationItems(sBankCode As String, dOpening As Date, dClosing As Date) As List(Of clsReconciliationItem)
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetClientReconciliationItems(objDBConn, sBankCode, dOpening, dClosing)
        Catch ex As Exception
            General.LogError(ex)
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
    ''' Fetches the reconciliation that spGetLastReconciliation returns for a reconciliation type.
    ''' Only the first row is read, so which reconciliation counts as last depends on the
    ''' procedure's ordering. The row supplies the type, the opening and closing dates, and the
    ''' opening and closing balances.
    ''' </summary>
    Public Shared Function dbGetLastReconciliation(ByRef objDBConn As SqlClient.SqlConnection, sRecType As String) As clsReconciliation
        Dim objCmd As New SqlClient.SqlCommand("spGetLastReconciliation", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@RecType", SqlDbType.NVarChar)
        objParam.Value = sRecType
        objCmd.Parameters.Add(objParam)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        Dim objReconciliation As clsReconciliation
        If objReader.Read Then
            objReconciliation = New clsReconciliation()
            objReconciliation.sRecType = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("RecType")), objReader("RecType"), Nothing)
            objReconciliation.dOpening = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("OpeningBalDate")), objReader("OpeningBalDate"), Nothing)
            objReconciliation.dClosing = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("ClosingBalDate")), objReader("ClosingBalDate"), Nothing)
            objReconciliation.fOpeningBal = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("OpeningBal")), objReader("OpeningBal"), Nothing)
            objReconciliation.fClosingBal = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("ClosingBal")), objReader("ClosingBal"), Nothing)
        Else
            ' Returning Nothing for no rows lets callers tell the case of no earlier
            ' reconciliation apart from a loaded one.
            objReconciliation = Nothing
        End If
        objReader.Close()
        objReader = Nothing
        Return objReconciliation
    End Function
    ''' <summary>
    ''' Besides the no-rows case, this also returns Nothing when an exception is logged, so a caller
    ''' sees the two cases the same way.
    ''' </summary>
    Public Shared Function dbGetLastReconciliation(sRecType As String) As clsReconciliation
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetLastReconciliation(objDBConn, sRecType)
        Catch ex As Exception
            General.LogError(ex)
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
    ''' Saves a reconciliation through spReconciliationAdd. It passes the type, both dates and
    ''' balances, and the transaction-number and date split strings from the object. ExecuteScalar
    ''' gives Nothing only when there is no result row, so a returned 0, or a DBNull in the first
    ''' column, still counts as success here.
    ''' </summary>
    Public Shared Function dbReconciliationAdd(ByRef objDBConn As SqlClient.SqlConnection, objReconciliation As clsReconciliation) As Boolean
        Dim objCmd As New SqlClient.SqlCommand("spReconciliationAdd", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure
        Dim objParam As New SqlClient.SqlParameter("@RecType", SqlDbType.NVarChar)
        objParam.Value = objReconciliation.sRecType
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@OpeningBalDate", SqlDbType.DateTime)
        objParam.Value = objReconciliation.dOpening
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@OpeningBal", SqlDbType.Money)
        objParam.Value = objReconciliation.fOpeningBal
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@ClosingBalDate", SqlDbType.DateTime)
        objParam.Value = objReconciliation.dClosing
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@ClosingBal", SqlDbType.Money)
        objParam.Value = objReconciliation.fClosingBal
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("TransNoSplit", SqlDbType.NVarChar)
        objParam.Value = objReconciliation.sTransNoSplit
        objCmd.Parameters.Add(objParam)
        objParam = New SqlClient.SqlParameter("@DateSplit", SqlDbType.NVarChar)
        objParam.Value = objReconciliation.sDateSplit
        objCmd.Parameters.Add(objParam)

        ' Success only needs some first column in a result row; its value is not examined.
        If objCmd.ExecuteScalar() IsNot Nothing Then
            Return True
        Else
            ' On failure every field of the reconciliation is logged, so the rejected values can
            ' be traced without a debugger.
            General.LogError("Error in dbReconciliationAdd (objCmd.ExecuteScalar() Returned FALSE):" & vbNewLine & _
                             "RecType=" & objReconciliation.sRecType & vbNewLine & _
                             "dOpening=" & objReconciliation.dOpening.ToString & vbNewLine & _
                             "fOpeningBal=" & objReconciliation.fOpeningBal & vbNewLine & _
                             "dClosing=" & objReconciliation.dClosing & vbNewLine & _
                             "fClosingBal=" & objReconciliation.fClosingBal & vbNewLine & _
                             "sTransNoSplit=" & objReconciliation.sTransNoSplit & vbNewLine & _
                             "sDateSplit=" & objReconciliation.sDateSplit)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Wrapper that owns its connection. On an exception it logs the same field dump and then the
    ''' exception itself, and returns False.
    ''' </summary>
    Public Shared Function dbReconciliationAdd(objReconciliation As clsReconciliation) As Boolean
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbReconciliationAdd(objDBConn, objReconciliation)
        Catch ex As Exception
            General.LogError("Error in dbReconciliationAdd (Exception):" & vbNewLine & _
                             "RecType=" & objReconciliation.sRecType & vbNewLine & _
                             "dOpening=" & objReconciliation.dOpening.ToString & vbNewLine & _
                             "fOpeningBal=" & objReconciliation.fOpeningBal & vbNewLine & _
                             "dClosing=" & objReconciliation.dClosing & vbNewLine & _
                             "fClosingBal=" & objReconciliation.fClosingBal & vbNewLine & _
                             "sTransNoSplit=" & objReconciliation.sTransNoSplit & vbNewLine & _
                             "sDateSplit=" & objReconciliation.sDateSplit)
            General.LogError(ex)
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

#Region "System Settings"

    ''' <summary>
    ''' Lists all setting categories from spGetSettingsCategories, mapping the ID and Description
    ''' columns. No rows gives an empty list.
    ''' </summary>
    Public Shared Function dbGetSettingsCategories(ByRef objDBConn As SqlClient.SqlConnection) As List(Of clsSystemSettingCategory)
        Dim objCmd As New SqlClient.SqlCommand("spGetSettingsCategories", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objSystemSettingCategoriesList As New List(Of clsSystemSettingCategory)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        While objReader.Read
            Dim objSystemSetting As New clsSystemSettingCategory
            With objSystemSetting
                .lID = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("ID")), objReader("ID"), Nothing)
                .sDescription = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("Description")), objReader("Description"), Nothing)
            End With
            objSystemSettingCategoriesList.Add(objSystemSetting)
        End While
        objReader.Close()
        objReader = Nothing
        Return objSystemSettingCategoriesList
    End Function
    ''' <summary>
    ''' Wrapper; an exception is logged and Nothing is returned instead of a list.
    ''' </summary>
    Public Shared Function dbGetSettingsCategories() As List(Of clsSystemSettingCategory)
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetSettingsCategories(objDBConn)
        Catch ex As Exception
            General.LogError(ex)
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
    ''' Reads every system setting as a key, a type and a current value from the SettingKey,
    ''' SettingType and CurrentValue columns. No conversion based on SettingType is done here; the
    ''' value is stored as read.
    ''' </summary>
    Public Shared Function dbGetAllSystemSettings(ByRef objDBConn As SqlClient.SqlConnection) As List(Of clsSystemSetting)
        Dim objCmd As New SqlClient.SqlCommand("spGetAllSystemSettings", objDBConn)
        objCmd.CommandType = CommandType.StoredProcedure

        Dim objSystemSettingList As New List(Of clsSystemSetting)
        Dim objReader As SqlClient.SqlDataReader = objCmd.ExecuteReader()
        While objReader.Read
            Dim objSystemSetting As New clsSystemSetting
            With objSystemSetting
                .sKey = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("SettingKey")), objReader("SettingKey"), Nothing)
                .sType = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("SettingType")), objReader("SettingType"), Nothing)
                .sCurrentValue = IIf(Not objReader.IsDBNull(objReader.GetOrdinal("CurrentValue")), objReader("CurrentValue"), Nothing)
            End With
            objSystemSettingList.Add(objSystemSetting)
        End While
        objReader.Close()
        objReader = Nothing
        Return objSystemSettingList
    End Function
    ''' <summary>
    ''' Wrapper with its own connection; after a logged exception it returns Nothing.
    ''' </summary>
    Public Shared Function dbGetAllSystemSettings() As List(Of clsSystemSetting)
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()
        If objDBConn Is Nothing Then General.LogError("Database connection not available")
        Try
            Return dbGetAllSystemSettings(objDBConn)
        Catch ex As Exception
            General.LogError(ex)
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

#End Region

End Class
