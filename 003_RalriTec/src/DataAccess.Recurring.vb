' Database helpers for recurring purchase payments, recurring bank payments, recurring journal
' transactions, client addresses and reference lookups, each running one SQL Server stored
' procedure. Most operations come as a pair of overloads. One takes an already open SqlConnection,
' builds and runs the command, and lets exceptions escape. The other opens a connection with
' OpenDBConn, delegates to the first, and closes the connection in a Finally block. A caller that
' batches several operations can open one connection and call the connection-taking overloads
' directly. Results come back as Boolean, while new IDs, loaded fields and looked-up values are
' written into the passed object or ByRef parameters.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Windows.Forms

Partial Public Class DataAccess

    ''' <summary>
    ''' Opens its own connection and hands it to the overload that takes a connection. If OpenDBConn
    ''' gives Nothing, the failure is only logged and the call still goes ahead, so the delegated
    ''' command fails with an exception. The Catch logs that exception and the function reaches End
    ''' Function with no Return, which makes VB return the Boolean default, False.
    ''' </summary>
    Public Shared Function dbRecurringPurchasePaymentAdd(ByRef objRecurringPurchasePayment As clsRecurringPurchasePayment) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        ' There is no early return here, so a missing connection surfaces later as an exception
        ' from the delegated call.
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbRecurringPurchasePaymentAdd(dbConn, objRecurringPurchasePayment)
        Catch ex As Exception
            ' Every exception ends here and is not rethrown, so callers only ever see False on
            ' failure.
            General.LogError(ex)
        Finally
            ' Close has its own Try, so a failure while closing, including a
            ' NullReferenceException when no connection was opened, never replaces the result or
            ' the exception already logged.
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Runs the parameterless procedure and converts the first column of its first row to Boolean.
    ''' When no row comes back, ExecuteScalar gives Nothing and CBool(Nothing) is False; a database
    ''' NULL would instead throw InvalidCastException.
    ''' </summary>
    Public Shared Function dbCalcRecurringPurchasePaysDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim dbcmd As New SqlCommand("spCalcRecurringPurchasePaysDue", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure

        Return CBool(dbcmd.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Same open, delegate, log and close pattern as the purchase payment wrapper, so any failure
    ''' returns False.
    ''' </summary>
    Public Shared Function dbCalcRecurringPurchasePaysDue() As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbCalcRecurringPurchasePaysDue(dbConn)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Runs the apply procedure in the same way as the calc procedure, and turns its scalar result
    ''' into a Boolean by the same CBool rules.
    ''' </summary>
    Public Shared Function dbApplyRecurringPurchasePaysDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim dbcmd As New SqlCommand("spApplyRecurringPurchasePaysDue", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure

        Return CBool(dbcmd.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Wraps the apply call with its own connection; exceptions are logged and become a False
    ''' result.
    ''' </summary>
    Public Shared Function dbApplyRecurringPurchasePaysDue() As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbApplyRecurringPurchasePaysDue(dbConn)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Sends one typed parameter per field of the recurring payment and reads the scalar result as
    ''' the new record ID. The ID is stored in the passed object before the test, so if no row is
    ''' returned, CLng(Nothing) gives 0, the object's lID becomes 0 and the method returns False.
    ''' </summary>
    Public Shared Function dbRecurringBankPaymentAdd(ByRef objDBConn As SqlConnection, ByRef objRecurringBankPayment As clsRecurringChequePayment) As Boolean
        Dim dbcmd As New SqlCommand("spRecurringBankPaymentAdd", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.NVarChar)).Value = objRecurringBankPayment.sDescription
        dbcmd.Parameters.Add(New SqlParameter("@RefNo", SqlDbType.NVarChar)).Value = objRecurringBankPayment.sRefNo
        dbcmd.Parameters.Add(New SqlParameter("@Payee", SqlDbType.NVarChar)).Value = objRecurringBankPayment.sPayee
        dbcmd.Parameters.Add(New SqlParameter("@Detail", SqlDbType.NVarChar)).Value = objRecurringBankPayment.sDetail
        dbcmd.Parameters.Add(New SqlParameter("@Amount", SqlDbType.Money)).Value = objRecurringBankPayment.fAmount
        dbcmd.Parameters.Add(New SqlParameter("@TPRCode", SqlDbType.NVarChar)).Value = objRecurringBankPayment.s3rdParty
        dbcmd.Parameters.Add(New SqlParameter("@TPRFlag", SqlDbType.NVarChar)).Value = objRecurringBankPayment.bIncludeInReturn
        dbcmd.Parameters.Add(New SqlParameter("@LogCode", SqlDbType.NVarChar)).Value = objRecurringBankPayment.sLogCode
        dbcmd.Parameters.Add(New SqlParameter("@NomCode", SqlDbType.NVarChar)).Value = objRecurringBankPayment.sNomCode
        dbcmd.Parameters.Add(New SqlParameter("@DateStart", SqlDbType.DateTime)).Value = objRecurringBankPayment.dStart
        dbcmd.Parameters.Add(New SqlParameter("@Interval", SqlDbType.Int)).Value = objRecurringBankPayment.iInterval
        dbcmd.Parameters.Add(New SqlParameter("@Iterations", SqlDbType.Int)).Value = objRecurringBankPayment.iIterations
        objRecurringBankPayment.lID = CLng(dbcmd.ExecuteScalar)
        Return objRecurringBankPayment.lID > 0
    End Function
    ''' <summary>
    ''' Connection-owning wrapper for the bank payment add; on any exception it logs it and returns
    ''' False, and the object's lID may not have been set.
    ''' </summary>
    Public Shared Function dbRecurringBankPaymentAdd(ByRef objRecurringBankPayment As clsRecurringChequePayment) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbRecurringBankPaymentAdd(dbConn, objRecurringBankPayment)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Inserts a client address from the object's fields and writes the scalar result back as lID.
    ''' A positive ID means success; for example, a returned 42 sets lID to 42 and gives True, while
    ''' no row gives 0 and False.
    ''' </summary>
    Public Shared Function dbClientAddressAdd(ByRef objDBConn As SqlConnection, ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbcmd As New SqlCommand("spClientAddressAdd", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objClientAddress.sAccountNo
        dbcmd.Parameters.Add(New SqlParameter("@Surname", SqlDbType.NVarChar)).Value = objClientAddress.sSurname
        dbcmd.Parameters.Add(New SqlParameter("@Forename", SqlDbType.NVarChar)).Value = objClientAddress.sForename
        dbcmd.Parameters.Add(New SqlParameter("@Contact", SqlDbType.NVarChar)).Value = objClientAddress.sContact
        dbcmd.Parameters.Add(New SqlParameter("@Address1", SqlDbType.NVarChar)).Value = objClientAddress.sAddress1
        dbcmd.Parameters.Add(New SqlParameter("@Address2", SqlDbType.NVarChar)).Value = objClientAddress.sAddress2
        dbcmd.Parameters.Add(New SqlParameter("@Address3", SqlDbType.NVarChar)).Value = objClientAddress.sAddress3
        dbcmd.Parameters.Add(New SqlParameter("@Address4", SqlDbType.NVarChar)).Value = objClientAddress.sAddress4
        dbcmd.Parameters.Add(New SqlParameter("@PhoneH", SqlDbType.NVarChar)).Value = objClientAddress.sPhoneH
        dbcmd.Parameters.Add(New SqlParameter("@PhoneW", SqlDbType.NVarChar)).Value = objClientAddress.sPhoneW
        dbcmd.Parameters.Add(New SqlParameter("@PhoneM", SqlDbType.NVarChar)).Value = objClientAddress.sPhoneM
        dbcmd.Parameters.Add(New SqlParameter("@Fax", SqlDbType.NVarChar)).Value = objClientAddress.sFax
        dbcmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.NVarChar)).Value = objClientAddress.sEmail
        objClientAddress.lID = CLng(dbcmd.ExecuteScalar)
        Return objClientAddress.lID > 0
    End Function
    ''' <summary>
    ''' Unlike the payment wrappers, this has no Catch, so exceptions reach the caller after the
    ''' Finally has closed the connection.
    ''' </summary>
    Public Shared Function dbClientAddressAdd(ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If
        Try
            Return dbClientAddressAdd(dbConn, objClientAddress)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Updates the address row identified by lID with every field in the object, so the caller
    ''' should load the record or fill all fields before calling.
    ''' </summary>
    Public Shared Function dbClientAddressEdit(ByRef objDBConn As SqlConnection, ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbcmd As New SqlCommand("spClientAddressEdit", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        ' The @ID parameter is declared Int, so lID must fit in a 32-bit integer for the command
        ' to run.
        dbcmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.Int)).Value = objClientAddress.lID
        dbcmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = objClientAddress.sAccountNo
        dbcmd.Parameters.Add(New SqlParameter("@Surname", SqlDbType.NVarChar)).Value = objClientAddress.sSurname
        dbcmd.Parameters.Add(New SqlParameter("@Forename", SqlDbType.NVarChar)).Value = objClientAddress.sForename
        dbcmd.Parameters.Add(New SqlParameter("@Contact", SqlDbType.NVarChar)).Value = objClientAddress.sContact
        dbcmd.Parameters.Add(New SqlParameter("@Address1", SqlDbType.NVarChar)).Value = objClientAddress.sAddress1
        dbcmd.Parameters.Add(New SqlParameter("@Address2", SqlDbType.NVarChar)).Value = objClientAddress.sAddress2
        dbcmd.Parameters.Add(New SqlParameter("@Address3", SqlDbType.NVarChar)).Value = objClientAddress.sAddress3
        dbcmd.Parameters.Add(New SqlParameter("@Address4", SqlDbType.NVarChar)).Value = objClientAddress.sAddress4
        dbcmd.Parameters.Add(New SqlParameter("@PhoneH", SqlDbType.NVarChar)).Value = objClientAddress.sPhoneH
        dbcmd.Parameters.Add(New SqlParameter("@PhoneW", SqlDbType.NVarChar)).Value = objClientAddress.sPhoneW
        dbcmd.Parameters.Add(New SqlParameter("@PhoneM", SqlDbType.NVarChar)).Value = objClientAddress.sPhoneM
        dbcmd.Parameters.Add(New SqlParameter("@Fax", SqlDbType.NVarChar)).Value = objClientAddress.sFax
        dbcmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.NVarChar)).Value = objClientAddress.sEmail

        ' Success is reported as soon as the procedure completes. The scalar is converted to a
        ' string but does not change the return value, so a failure can only appear as an
        ' exception.
        Dim returnStr As String = CStr(dbcmd.ExecuteScalar)
        Return True
    End Function
    ''' <summary>
    ''' No Catch here, so exceptions from the edit reach the caller once the connection is closed.
    ''' </summary>
    Public Shared Function dbClientAddressEdit(ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If
        Try
            Return dbClientAddressEdit(dbConn, objClientAddress)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function


    ''' <summary>
    ''' Fills the object from the first row returned for its lID. It returns False and leaves the
    ''' fields unchanged when no row matches.
    ''' </summary>
    Public Shared Function dbClientAddressLoad(ByRef objDBConn As SqlConnection, ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbcmd As New SqlCommand("spClientAddressLoad", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.Int)).Value = objClientAddress.lID

        ' ExecuteReader is called outside the Try, so a failure to run the procedure escapes to
        ' the caller rather than being logged and returned as False.
        Dim dr As SqlDataReader = dbcmd.ExecuteReader
        Try
            If dr.Read Then

                ' IIf evaluates both branches, which does no harm here because dr.Item returns
                ' DBNull for a null column instead of throwing; a null column becomes a Nothing
                ' string.
                objClientAddress.sAccountNo = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("AccountNo")), dr.Item("AccountNo"), Nothing))
                objClientAddress.sSurname = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Surname")), dr.Item("Surname"), Nothing))
                objClientAddress.sForename = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Forename")), dr.Item("Forename"), Nothing))
                objClientAddress.sContact = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Contact")), dr.Item("Contact"), Nothing))
                objClientAddress.sAddress1 = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Address1")), dr.Item("Address1"), Nothing))
                objClientAddress.sAddress2 = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Address2")), dr.Item("Address2"), Nothing))
                objClientAddress.sAddress3 = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Address3")), dr.Item("Address3"), Nothing))
                objClientAddress.sAddress4 = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Address4")), dr.Item("Address4"), Nothing))
                ' The phone columns are named differently from the fields: PhoneHome, PhoneWork
                ' and Mobile feed sPhoneH, sPhoneW and sPhoneM.
                objClientAddress.sPhoneH = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("PhoneHome")), dr.Item("PhoneHome"), Nothing))
                objClientAddress.sPhoneW = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("PhoneWork")), dr.Item("PhoneWork"), Nothing))
                objClientAddress.sPhoneM = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Mobile")), dr.Item("Mobile"), Nothing))
                objClientAddress.sFax = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Fax")), dr.Item("Fax"), Nothing))
                objClientAddress.sEmail = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Email")), dr.Item("Email"), Nothing))

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' A missing column (GetOrdinal throws) or a failed conversion is logged and reported
            ' as False, even if some fields were already assigned.
            General.LogError(ex.ToString)
            Return False
        Finally
            ' The reader is closed before the connection is released. Without MARS a SqlConnection
            ' allows only one open reader, so leaving it open would block later commands on a
            ' shared connection.
            dr.Close()
            dr = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Wrapper without a Catch: exceptions propagate after the connection is closed.
    ''' </summary>
    Public Shared Function dbClientAddressLoad(ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If
        Try
            Return dbClientAddressLoad(dbConn, objClientAddress)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns True whenever the procedure yields a first-row value, including a database NULL,
    ''' because DBNull is not Nothing. It returns False only when no row or no result set comes
    ''' back.
    ''' </summary>
    Public Shared Function dbClientAddressDelete(ByRef objDBConn As SqlConnection, ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbcmd As New SqlCommand("spClientAddressDelete", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.Int)).Value = objClientAddress.lID
        If dbcmd.ExecuteScalar IsNot Nothing Then Return True

        Return False
    End Function
    ''' <summary>
    ''' Opens and closes its own connection around the delete; exceptions are not caught here.
    ''' </summary>
    Public Shared Function dbClientAddressDelete(ByRef objClientAddress As clsClientAddress) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If
        Try
            Return dbClientAddressDelete(dbConn, objClientAddress)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Binds the combo box to the addresses of one account, built from a list that starts with a
    ''' fixed entry followed by one entry per returned row.
    ''' </summary>
    Public Shared Function dbGetClientAddresses(ByRef objDBConn As SqlConnection, ByRef cbo As ComboBox, ByVal sAccountNo As String) As Boolean
        Dim dbcmd As New SqlCommand("spGetClientAddresses", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@AccountNo", SqlDbType.NVarChar)).Value = sAccountNo


        Dim data As New List(Of clsComboListItem)
        ' The Default entry with code "0" is always first, so the list is never empty, even for an
        ' account with no stored addresses.
        data.Add(New clsComboListItem("0", "Default"))

        Dim dr As SqlDataReader = dbcmd.ExecuteReader()
        Try
            While dr.Read()
                ' ID is turned into text with ToString to form the item's code; a NULL FullAddress
                ' would make CStr throw, and the exception escapes after the Finally closes the
                ' reader.
                data.Add(New clsComboListItem(dr("ID").ToString, CStr(dr("FullAddress"))))
            End While
        Finally
            dr.Close()
            dr = Nothing
        End Try

        ' The display and value members are set before DataSource, so the control binds the new
        ' list once using those property names.
        cbo.DisplayMember = "Description"
        cbo.ValueMember = "Code"
        cbo.DataSource = data

        ' This is the only return path, so the result is always True; failures show up as
        ' exceptions.
        Return True

    End Function
    ''' <summary>
    ''' Wrapper without a Catch; OpenDBConn failures are logged and the delegated call then throws
    ''' to the caller.
    ''' </summary>
    Public Shared Function dbGetClientAddresses(ByRef cbo As ComboBox, ByVal sAccountNo As String) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If
        Try
            Return dbGetClientAddresses(dbConn, cbo, sAccountNo)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Looks up a reference and, on a match, fills four ByRef outputs from the first row. With no
    ''' match, the outputs keep their incoming values and False is returned.
    ''' </summary>
    Public Shared Function dbValidateRef(ByRef objDBConn As SqlConnection, ByVal sRef As String, ByRef sClient As String, ByRef sMatter As String, ByRef sClientMatter As String, ByRef sClientMatterDesc As String) As Boolean

        Dim dbcmd As New SqlCommand("spValidateRef", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@Ref", SqlDbType.NVarChar)).Value = sRef

        Dim dr As SqlDataReader = dbcmd.ExecuteReader
        Try
            If dr.Read Then
                sClient = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("AccountNo")), dr.Item("AccountNo"), Nothing))
                sMatter = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("MatterNo")), dr.Item("MatterNo"), Nothing))
                ' Built from the two values just read; for example, AccountNo "A100" and MatterNo
                ' "7" give "A100/7". A null account gives "/7", because & treats Nothing as an
                ' empty string.
                sClientMatter = sClient & "/" & sMatter
                sClientMatterDesc = CStr(IIf(Not dr.IsDBNull(dr.GetOrdinal("Description")), dr.Item("Description"), Nothing))
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' A missing column or a failed conversion is logged and reported as False; some
            ' outputs may already have been overwritten.
            General.LogError(ex.ToString)
            Return False
        Finally
            dr.Close()
            dr = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Exceptions are logged and the function falls through to return False. The nested Finally
    ''' clears dbConn whether or not Close succeeds.
    ''' </summary>
    Public Shared Function dbValidateRef(ByVal sRef As String, ByRef sClient As String, ByRef sMatter As String, ByRef sClientMatter As String, ByRef sClientMatterDesc As String) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbValidateRef(dbConn, sRef, sClient, sMatter, sClientMatter, sClientMatterDesc)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            Finally
                dbConn = Nothing
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Passes the schedule and the six debit and credit split strings to the procedure unchanged;
    ''' the method does no parsing or checking of those strings.
    ''' </summary>
    Public Shared Function dbRecurringJournalTransAdd(ByRef objDBConn As SqlConnection, ByRef objRecurringJournalTransaction As clsRecurringJournalTransaction) As Boolean
        Dim dbcmd As New SqlCommand("spRecurringJournalTransactionAdd", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@Description", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sDescription
        dbcmd.Parameters.Add(New SqlParameter("@TransDate", SqlDbType.DateTime)).Value = objRecurringJournalTransaction.dStart
        dbcmd.Parameters.Add(New SqlParameter("@Interval", SqlDbType.Int)).Value = objRecurringJournalTransaction.iInterval
        dbcmd.Parameters.Add(New SqlParameter("@Iterations", SqlDbType.Int)).Value = objRecurringJournalTransaction.iIterations
        dbcmd.Parameters.Add(New SqlParameter("@DrCodeSplit", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sDRCodeSplit
        dbcmd.Parameters.Add(New SqlParameter("@DrDetailSplit", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sDRDetailSplit
        dbcmd.Parameters.Add(New SqlParameter("@DrAmountSplit", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sDRAmountSplit
        dbcmd.Parameters.Add(New SqlParameter("@CrCodeSplit", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sCRCodeSplit
        dbcmd.Parameters.Add(New SqlParameter("@CrDetailSplit", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sCRDetailSplit
        dbcmd.Parameters.Add(New SqlParameter("@CrAmountSplit", SqlDbType.NVarChar)).Value = objRecurringJournalTransaction.sCRAmountSplit
        ' Only a positive scalar counts as success. Unlike the bank payment and address adds, the
        ' returned value is not stored back into the transaction object.
        Dim returnValue As Long = CLng(dbcmd.ExecuteScalar)
        If returnValue > 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' No Catch: exceptions from the journal add reach the caller once the connection is closed.
    ''' </summary>
    Public Shared Function dbRecurringJournalTransAdd(ByRef objRecurringJournalTransaction As clsRecurringJournalTransaction) As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If
        Try
            Return dbRecurringJournalTransAdd(dbConn, objRecurringJournalTransaction)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Runs the parameterless procedure and converts its scalar to Boolean, with no row giving
    ''' False.
    ''' </summary>
    Public Shared Function dbCalcRecurringJournalsDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim dbcmd As New SqlCommand("spCalcRecurringJournalsDue", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure

        Return CBool(dbcmd.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Connection-owning form; failures are logged and give False.
    ''' </summary>
    Public Shared Function dbCalcRecurringJournalsDue() As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbCalcRecurringJournalsDue(dbConn)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same scalar-to-Boolean handling as the calc procedure.
    ''' </summary>
    Public Shared Function dbApplyRecurringJournalsDue(ByRef objDBConn As SqlConnection) As Boolean
        Dim dbcmd As New SqlCommand("spApplyRecurringJournalsDue", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure

        Return CBool(dbcmd.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Connection-owning form of the journal apply; failures are logged and give False.
    ''' </summary>
    Public Shared Function dbApplyRecurringJournalsDue() As Boolean
        Dim dbConn As SqlConnection
        dbConn = OpenDBConn()
        If (dbConn Is Nothing) Then
            General.LogError("Database connection not available")
        End If

        Try
            Return dbApplyRecurringJournalsDue(dbConn)
        Catch ex As Exception
            General.LogError(ex)
        Finally
            Try
                dbConn.Close()
            Catch ex As Exception
            End Try
            dbConn = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Needs an open connection from the caller, because no self-opening overload exists for
    ''' cancel. lID goes into an Int parameter, so it must fit in 32 bits, and the scalar result
    ''' follows the same CBool rules as the other procedures.
    ''' </summary>
    Public Shared Function dbRecurringJournalTransactionCancel(ByRef objDBConn As SqlConnection, ByVal lID As Long) As Boolean
        Dim dbcmd As New SqlCommand("spRecurringJournalTransactionCancel", objDBConn)
        dbcmd.CommandType = CommandType.StoredProcedure
        dbcmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.Int)).Value = lID
        Return CBool(dbcmd.ExecuteScalar)
    End Function
End Class
