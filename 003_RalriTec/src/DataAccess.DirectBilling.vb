' Adds, loads and edits direct billing transactions, and lists a supplier's unallocated purchase
' invoices, by calling stored procedures through SqlClient. Each operation comes as a pair of
' overloads: one takes an open SqlConnection and does the work, and the other gets a connection
' from OpenDBConn and hands it over. The add, edit and invoice wrappers also log exceptions with
' LogError and close the connection in a Finally block. A transaction's line items travel as
' parallel semicolon-delimited strings, one string per column (dates, details, types, VAT codes,
' amounts, VAT amounts, totals, disbursement numbers). Add and edit send these strings unchanged,
' and load splits them back into clsDirectBillingItem objects. The transaction object is changed
' in place: add and edit write the returned number into lTransNo, and load fills its fields from
' the returned row.
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class DataAccess

#Region "Direct Billing"
    ''' <summary>
    ''' Inserts one direct billing transaction through spDirectBillingAdd on the caller's
    ''' connection. The caller must have opened it; this overload neither opens nor closes it.
    ''' Returns True and stores the new number in lTransNo when the procedure's scalar result is
    ''' positive, otherwise returns False and leaves lTransNo untouched.
    ''' </summary>
    Public Shared Function dbDirectBillingAdd(ByRef objDBConn As SqlConnection, ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean

        ' Receives the procedure's scalar result, which is treated as the new transaction number,
        ' not as a row count.
        Dim recAffected As Long
        Dim sqlComm As New SqlClient.SqlCommand("spDirectBillingAdd", objDBConn)
        sqlComm.CommandType = CommandType.StoredProcedure

        Dim sqlParam As New SqlParameter("@TransDate", SqlDbType.DateTime)
        sqlParam.Value = objDirectBillingTransaction.dTransDate
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sRefNo
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@Detail", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDetail1
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@Client", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sClient
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@Matter", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sMatter
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@Amount", SqlDbType.Money)
        ' The three money amounts are rounded to two decimals before sending. Math.Round uses
        ' banker's rounding by default, so for example 10.125 is sent as 10.12, not 10.13.
        sqlParam.Value = Math.Round(objDirectBillingTransaction.fAmount, 2)
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@VatAmount", SqlDbType.Money)
        sqlParam.Value = Math.Round(objDirectBillingTransaction.fVatAmount, 2)
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TotalAmount", SqlDbType.Money)
        sqlParam.Value = Math.Round(objDirectBillingTransaction.fTotalAmount, 2)
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sAnalysisCode
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@AnalysisIsSplit", SqlDbType.Bit)
        sqlParam.Value = objDirectBillingTransaction.bAnalysisIsSplit
        sqlComm.Parameters.Add(sqlParam)

        ' The split-analysis parameters are added only when the flag is True. With no split, the
        ' call carries just the single @AnalysisCode.
        If objDirectBillingTransaction.bAnalysisIsSplit = True Then
            sqlParam = New SqlParameter("@AnalysisCodeSplit", SqlDbType.NVarChar)
            sqlParam.Value = objDirectBillingTransaction.sAnalysisCodeSplit
            sqlComm.Parameters.Add(sqlParam)

            sqlParam = New SqlParameter("@AnalysisAmountSplit", SqlDbType.NVarChar)
            sqlParam.Value = objDirectBillingTransaction.sAnalysisAmountSplit
            sqlComm.Parameters.Add(sqlParam)
        End If

        ' A client address ID of zero or less is treated as "none", and the parameter is left out
        ' of the call entirely rather than sent as zero.
        If objDirectBillingTransaction.lClientAddressID > 0 Then
            sqlParam = New SqlParameter("@ClientAddressID", SqlDbType.Int)
            sqlParam.Value = objDirectBillingTransaction.lClientAddressID
            sqlComm.Parameters.Add(sqlParam)
        End If

        ' These eight split strings hold the line items as parallel semicolon-delimited lists.
        ' Each must have the same number of segments in the same order, because
        ' dbDirectBillingLoad splits them side by side.
        sqlParam = New SqlParameter("@DateSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDateSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DetailSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDetailSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TypeSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sTypeSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sAmountSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@VatSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sVatSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@VatAmountSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sVatAmountSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TotalAmountSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sTotalAmountSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DisbNoSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDisbNoSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DisbWOSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDisbWOSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DisbWOAccSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDisbWOAccSplit
        sqlComm.Parameters.Add(sqlParam)

        ' Foreign currency and amount are sent as held. The amount goes as a Float and, unlike the
        ' money fields above, is not rounded.
        sqlParam = New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sForeignCurr
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@ForeignAmt", SqlDbType.Float)
        sqlParam.Value = objDirectBillingTransaction.fForeignAmt
        sqlComm.Parameters.Add(sqlParam)

        ' ExecuteScalar returns the first column of the first row the procedure selects. A Nothing
        ' result converts to 0, which leads to False below.
        recAffected = sqlComm.ExecuteScalar

        If recAffected > 0 Then
            objDirectBillingTransaction.lTransNo = recAffected
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Convenience overload that gets its own connection from OpenDBConn. On success it returns the
    ''' inner result. If an exception is raised, it is logged and the function ends with no Return
    ''' executed, so the caller gets False.
    ''' </summary>
    Public Shared Function dbDirectBillingAdd(ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean

        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        ' Any exception from building or running the command lands in the Catch below, so callers
        ' of this overload see False instead of an exception.
        Try
            Return dbDirectBillingAdd(objDBConn, objDirectBillingTransaction)
        Catch ex As Exception
            LogError(ex)
        Finally
            ' Closing is wrapped in its own Try so that an error from Close is swallowed and
            ' cannot replace the result already being returned. This includes the case where no
            ' connection was obtained.
            Try : objDBConn.Close()
            Catch ex As Exception
            Finally : objDBConn = Nothing
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Reads the transaction whose lTransNo is already set on the object, using
    ''' spDirectBillingLoad, and copies the first returned row into it. Each NULL column becomes ""
    ''' for text or 0.0 for amounts. It then rebuilds colDirectBillingItems from the split strings.
    ''' It returns True whether or not a row was found; with no row, every field keeps its previous
    ''' value.
    ''' </summary>
    Public Shared Function dbDirectBillingLoad(ByRef objDBConn As SqlConnection, ByRef objDirectBilling As clsDirectBillingTransaction) As Boolean
        Dim sqlComm As New SqlClient.SqlCommand("spDirectBillingLoad", objDBConn)
        sqlComm.CommandType = CommandType.StoredProcedure
        Dim sqlParam As New SqlParameter("@TransNo", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBilling.lTransNo
        sqlComm.Parameters.Add(sqlParam)
        Dim sqlDR As SqlDataReader
        sqlDR = sqlComm.ExecuteReader
        ' Only the first row is read; any further rows from the procedure are ignored.
        If sqlDR.Read = True Then
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Date")) Then
                ' The procedure's column names differ from the property names in places: Date maps
                ' to dTransDate, AccNo to sClient and MatterNo to sMatter.
                objDirectBilling.dTransDate = sqlDR.Item("Date")
            Else
                ' Assigning Nothing gives the field its type's default value instead of leaving
                ' the previous date in place.
                objDirectBilling.dTransDate = Nothing
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("RefNo")) Then
                objDirectBilling.sRefNo = sqlDR.Item("RefNo")
            Else
                objDirectBilling.sRefNo = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("AccNo")) Then
                objDirectBilling.sClient = sqlDR.Item("AccNo")
            Else
                objDirectBilling.sClient = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("MatterNo")) Then
                objDirectBilling.sMatter = sqlDR.Item("MatterNo")
            Else
                objDirectBilling.sMatter = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("NomCode")) Then
                objDirectBilling.sNomCode = sqlDR.Item("NomCode")
            Else
                objDirectBilling.sNomCode = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("LogCode")) Then
                objDirectBilling.sLogCode = sqlDR.Item("LogCode")
            Else
                objDirectBilling.sLogCode = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Amount")) Then
                objDirectBilling.fAmount = sqlDR.Item("Amount")
            Else
                objDirectBilling.fAmount = 0.0
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("VatAmount")) Then
                objDirectBilling.fVatAmount = sqlDR.Item("VatAmount")
            Else
                objDirectBilling.fVatAmount = 0.0
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("TotalAmount")) Then
                objDirectBilling.fTotalAmount = sqlDR.Item("TotalAmount")
            Else
                objDirectBilling.fTotalAmount = 0.0
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Detail1")) Then
                objDirectBilling.sDetail1 = sqlDR.Item("Detail1")
            Else
                objDirectBilling.sDetail1 = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Detail2")) Then
                objDirectBilling.sDetail2 = sqlDR.Item("Detail2")
            Else
                objDirectBilling.sDetail2 = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Detail3")) Then
                objDirectBilling.sDetail3 = sqlDR.Item("Detail3")
            Else
                objDirectBilling.sDetail3 = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Detail4")) Then
                objDirectBilling.sDetail4 = sqlDR.Item("Detail4")
            Else
                objDirectBilling.sDetail4 = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Detail5")) Then
                objDirectBilling.sDetail5 = sqlDR.Item("Detail5")
            Else
                objDirectBilling.sDetail5 = ""
            End If

            ' The split columns are copied into the object first because the parsing below
            ' consumes these same properties segment by segment.
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("DateSplit")) Then
                objDirectBilling.sDateSplit = sqlDR.Item("DateSplit")
            Else
                objDirectBilling.sDateSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("DetailSplit")) Then
                objDirectBilling.sDetailSplit = sqlDR.Item("DetailSplit")
            Else
                objDirectBilling.sDetailSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("TypeSplit")) Then
                objDirectBilling.sTypeSplit = sqlDR.Item("TypeSplit")
            Else
                objDirectBilling.sTypeSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("AmountSplit")) Then
                objDirectBilling.sAmountSplit = sqlDR.Item("AmountSplit")
            Else
                objDirectBilling.sAmountSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("VatSplit")) Then
                objDirectBilling.sVatSplit = sqlDR.Item("VatSplit")
            Else
                objDirectBilling.sVatSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("VatAmountSplit")) Then
                objDirectBilling.sVatAmountSplit = sqlDR.Item("VatAmountSplit")
            Else
                objDirectBilling.sVatAmountSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("TotalAmountSplit")) Then
                objDirectBilling.sTotalAmountSplit = sqlDR.Item("TotalAmountSplit")
            Else
                objDirectBilling.sTotalAmountSplit = ""
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("DisbNoSplit")) Then
                objDirectBilling.sDisbNoSplit = sqlDR.Item("DisbNoSplit")
            Else
                objDirectBilling.sDisbNoSplit = ""
            End If

            Dim objItem As clsDirectBillingItem
            ' The item list is always replaced with a new, empty list when a row is found, so
            ' items from an earlier load are never kept.
            objDirectBilling.colDirectBillingItems = New List(Of clsDirectBillingItem)

            ' In Visual Basic, comparing a string with Nothing also matches "", so a NULL or empty
            ' DateSplit produces no items at all.
            If Not objDirectBilling.sDateSplit = Nothing Then
                ' The loop is driven by DateSplit alone. Each pass takes the text before the first
                ' ";" in every list as one item, then cuts that segment off each list. The other
                ' seven strings must therefore contain at least as many semicolons as DateSplit,
                ' or IndexOf returns -1 and Substring throws.
                While objDirectBilling.sDateSplit.Contains(";")
                    objItem = New clsDirectBillingItem
                    ' CType converts the text by the current culture's rules for dates and
                    ' numbers. A segment that cannot be parsed raises an exception out of this
                    ' method.
                    objItem.dItemDate = CType(objDirectBilling.sDateSplit.Substring(0, objDirectBilling.sDateSplit.IndexOf(";")), DateTime)
                    objItem.sDetail = objDirectBilling.sDetailSplit.Substring(0, objDirectBilling.sDetailSplit.IndexOf(";"))
                    objItem.sType = objDirectBilling.sTypeSplit.Substring(0, objDirectBilling.sTypeSplit.IndexOf(";"))
                    objItem.sVatCode = objDirectBilling.sVatSplit.Substring(0, objDirectBilling.sVatSplit.IndexOf(";"))
                    objItem.fAmtToBill = CType(objDirectBilling.sAmountSplit.Substring(0, objDirectBilling.sAmountSplit.IndexOf(";")), Double)
                    objItem.fVatAmt = CType(objDirectBilling.sVatAmountSplit.Substring(0, objDirectBilling.sVatAmountSplit.IndexOf(";")), Double)
                    objItem.fTotal = CType(objDirectBilling.sTotalAmountSplit.Substring(0, objDirectBilling.sTotalAmountSplit.IndexOf(";")), Double)
                    objItem.lDisbNo = CType(objDirectBilling.sDisbNoSplit.Substring(0, objDirectBilling.sDisbNoSplit.IndexOf(";")), Long)
                    objDirectBilling.colDirectBillingItems.Add(objItem)

                    ' Each list drops its first segment and the ";" after it. For example,
                    ' AmountSplit "10.00;25.50" becomes "25.50" after the first pass, and the loop
                    ' stops once DateSplit has no ";" left.
                    objDirectBilling.sDateSplit = objDirectBilling.sDateSplit.Substring(objDirectBilling.sDateSplit.IndexOf(";") + 1)
                    objDirectBilling.sDetailSplit = objDirectBilling.sDetailSplit.Substring(objDirectBilling.sDetailSplit.IndexOf(";") + 1)
                    objDirectBilling.sTypeSplit = objDirectBilling.sTypeSplit.Substring(objDirectBilling.sTypeSplit.IndexOf(";") + 1)
                    objDirectBilling.sVatSplit = objDirectBilling.sVatSplit.Substring(objDirectBilling.sVatSplit.IndexOf(";") + 1)
                    objDirectBilling.sAmountSplit = objDirectBilling.sAmountSplit.Substring(objDirectBilling.sAmountSplit.IndexOf(";") + 1)
                    objDirectBilling.sVatAmountSplit = objDirectBilling.sVatAmountSplit.Substring(objDirectBilling.sVatAmountSplit.IndexOf(";") + 1)
                    objDirectBilling.sTotalAmountSplit = objDirectBilling.sTotalAmountSplit.Substring(objDirectBilling.sTotalAmountSplit.IndexOf(";") + 1)
                    objDirectBilling.sDisbNoSplit = objDirectBilling.sDisbNoSplit.Substring(objDirectBilling.sDisbNoSplit.IndexOf(";") + 1)

                End While

                ' Whatever remains after the last ";" is the final item, so n separators always
                ' give n+1 items. In the example above, the second item gets the amount 25.50.
                ' After this point the split properties on the object hold only that last segment,
                ' not the full lists.
                objItem = New clsDirectBillingItem
                objItem.dItemDate = CType(objDirectBilling.sDateSplit, DateTime)
                objItem.sDetail = objDirectBilling.sDetailSplit
                objItem.sType = objDirectBilling.sTypeSplit
                objItem.sVatCode = objDirectBilling.sVatSplit
                objItem.fAmtToBill = CType(objDirectBilling.sAmountSplit, Double)
                objItem.fVatAmt = CType(objDirectBilling.sVatAmountSplit, Double)
                objItem.fTotal = CType(objDirectBilling.sTotalAmountSplit, Double)
                objItem.lDisbNo = CType(objDirectBilling.sDisbNoSplit, Long)
                objDirectBilling.colDirectBillingItems.Add(objItem)

            End If

            ' The analysis flag is read after the items and decides which analysis columns are
            ' loaded.
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("AnalysisIsSplit")) Then
                objDirectBilling.bAnalysisIsSplit = sqlDR.Item("AnalysisIsSplit")
            Else
                objDirectBilling.bAnalysisIsSplit = False
            End If

            ' Only one side is filled: split code and amount lists when the flag is set, the
            ' single code otherwise. The properties of the other side keep whatever they held
            ' before the call.
            If objDirectBilling.bAnalysisIsSplit = True Then
                If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("AnalysisCodeSplit")) Then
                    objDirectBilling.sAnalysisCodeSplit = sqlDR.Item("AnalysisCodeSplit")
                Else
                    objDirectBilling.sAnalysisCodeSplit = ""
                End If
                If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("AnalysisAmountSplit")) Then
                    objDirectBilling.sAnalysisAmountSplit = sqlDR.Item("AnalysisAmountSplit")
                Else
                    objDirectBilling.sAnalysisAmountSplit = ""
                End If
            Else
                If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("AnalysisCode")) Then
                    objDirectBilling.sAnalysisCode = sqlDR.Item("AnalysisCode")
                Else
                    objDirectBilling.sAnalysisCode = ""
                End If
            End If
        End If
        ' The reader is closed here, but the connection stays open for the caller to manage.
        sqlDR.Close()
        sqlDR = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Wrapper that gets a connection from OpenDBConn and passes it straight to the worker. It has
    ''' no Try block, so any exception from the load reaches the caller.
    ''' </summary>
    Public Shared Function dbDirectBillingLoad(ByRef objDirectBilling As clsDirectBillingTransaction) As Boolean
        Dim objDBConn As SqlClient.SqlConnection
        objDBConn = OpenDBConn
        Return dbDirectBillingLoad(objDBConn, objDirectBilling)
    End Function

    ''' <summary>
    ''' Updates an existing transaction, identified by lTransNo, through spDirectBillingEdit on the
    ''' caller's open connection. New header values go in the *New parameters. Success is judged as
    ''' in the add overload: a positive scalar result returns True and is written back into
    ''' lTransNo.
    ''' </summary>
    Public Shared Function dbDirectBillingEdit(ByRef objDBConn As SqlConnection, ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean

        Dim recAffected As Long
        Dim sqlComm As New SqlClient.SqlCommand("spDirectBillingEdit", objDBConn)
        sqlComm.CommandType = CommandType.StoredProcedure

        ' The key is sent as an Int. A lTransNo that does not fit in an Int raises an error when
        ' the command runs.
        Dim sqlParam As New SqlParameter("@TransNo", SqlDbType.Int)
        sqlParam.Value = objDirectBillingTransaction.lTransNo
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
        sqlParam.Value = objDirectBillingTransaction.dTransDate
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sRefNo
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DetailNew", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDetail1
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@ClientNew", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sClient
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@MatterNew", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sMatter
        sqlComm.Parameters.Add(sqlParam)

        ' Here the amounts are sent as held. No Math.Round is applied, unlike the add overload.
        sqlParam = New SqlParameter("@Amount", SqlDbType.Money)
        sqlParam.Value = objDirectBillingTransaction.fAmount
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@VatAmount", SqlDbType.Money)
        sqlParam.Value = objDirectBillingTransaction.fVatAmount
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TotalAmount", SqlDbType.Money)
        sqlParam.Value = objDirectBillingTransaction.fTotalAmount
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sAnalysisCode
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@AnalysisIsSplit", SqlDbType.Bit)
        sqlParam.Value = objDirectBillingTransaction.bAnalysisIsSplit
        sqlComm.Parameters.Add(sqlParam)

        ' As in add, the split-analysis parameters are sent only when the flag is set. This
        ' overload has no client address or foreign currency parameters.
        If objDirectBillingTransaction.bAnalysisIsSplit = True Then
            sqlParam = New SqlParameter("@AnalysisCodeSplit", SqlDbType.NVarChar)
            sqlParam.Value = objDirectBillingTransaction.sAnalysisCodeSplit
            sqlComm.Parameters.Add(sqlParam)

            sqlParam = New SqlParameter("@AnalysisAmountSplit", SqlDbType.NVarChar)
            sqlParam.Value = objDirectBillingTransaction.sAnalysisAmountSplit
            sqlComm.Parameters.Add(sqlParam)
        End If


        ' The line items again go as parallel semicolon-delimited strings, and they must stay
        ' aligned with each other for dbDirectBillingLoad to split them. This overload has no
        ' write-off split parameters.
        sqlParam = New SqlParameter("@DateSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDateSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DetailSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDetailSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TypeSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sTypeSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sAmountSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@VatSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sVatSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@VatAmountSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sVatAmountSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@TotalAmountSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sTotalAmountSplit
        sqlComm.Parameters.Add(sqlParam)

        sqlParam = New SqlParameter("@DisbNoSplit", SqlDbType.NVarChar)
        sqlParam.Value = objDirectBillingTransaction.sDisbNoSplit
        sqlComm.Parameters.Add(sqlParam)

        ' The scalar result decides success and becomes the transaction number stored back on the
        ' object below.
        recAffected = sqlComm.ExecuteScalar

        If recAffected > 0 Then
            objDirectBillingTransaction.lTransNo = recAffected
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Connection-owning wrapper for the edit, built like the add wrapper. An exception is logged
    ''' and the function returns False; errors from closing the connection are swallowed.
    ''' </summary>
    Public Shared Function dbDirectBillingEdit(ByRef objDirectBillingTransaction As clsDirectBillingTransaction) As Boolean

        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try
            Return dbDirectBillingEdit(objDBConn, objDirectBillingTransaction)
        Catch ex As Exception
            LogError(ex)
        Finally
            Try : objDBConn.Close()
            Catch ex As Exception
            Finally : objDBConn = Nothing
            End Try
        End Try

    End Function
#End Region

#Region "Unallocated Purchase Invoices"

    ''' <summary>
    ''' Returns one clsPurchaseInvoice for each row that spGetUnallocatedPurchaseInvoices yields for
    ''' the given supplier code, using the caller's open connection. If there are no rows, the
    ''' result is an empty list, never Nothing.
    ''' </summary>
    Public Shared Function dbGetUnallocatedPurchaseInvoices(ByRef objDBConn As SqlConnection, ByVal sSuppCode As String) As List(Of clsPurchaseInvoice)
        Dim arrUnalPurchaseInvoices As New List(Of clsPurchaseInvoice)
        Dim objPurchaseInvoice As clsPurchaseInvoice
        Dim sqlComm As New SqlClient.SqlCommand("spGetUnallocatedPurchaseInvoices", objDBConn)
        sqlComm.CommandType = CommandType.StoredProcedure
        Dim sqlParam As New SqlParameter("@Suppcode", SqlDbType.NVarChar)
        sqlParam.Value = sSuppCode
        sqlComm.Parameters.Add(sqlParam)
        Dim sqlDR As SqlClient.SqlDataReader = sqlComm.ExecuteReader
        ' Every row is read. NULL columns become 0 or "" instead of raising.
        While sqlDR.Read = True
            objPurchaseInvoice = New clsPurchaseInvoice
            ' The supplier on each invoice comes from the argument, not from a column, so every
            ' invoice in the list carries exactly the code passed in.
            objPurchaseInvoice.s3rdParty = sSuppCode
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Number")) Then
                ' The Number column is stored as lTransNo; a NULL number becomes 0.
                objPurchaseInvoice.lTransNo = sqlDR.Item("Number")
            Else
                objPurchaseInvoice.lTransNo = 0
            End If
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("RefNo")) Then
                objPurchaseInvoice.sRefNo = sqlDR.Item("RefNo")
            Else
                objPurchaseInvoice.sRefNo = ""
            End If

            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Detail1")) Then
                objPurchaseInvoice.sDetail1 = sqlDR.Item("Detail1")
            Else
                objPurchaseInvoice.sDetail1 = ""
            End If

            ' TotAmt holds the invoice total and Allocate the amount already allocated; each
            ' becomes 0 when NULL.
            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("TotAmt")) Then
                objPurchaseInvoice.fTotalAmount = sqlDR.Item("TotAmt")
            Else
                objPurchaseInvoice.fTotalAmount = 0
            End If

            If Not sqlDR.IsDBNull(sqlDR.GetOrdinal("Allocate")) Then
                objPurchaseInvoice.fAllocate = sqlDR.Item("Allocate")

            Else
                objPurchaseInvoice.fAllocate = 0

            End If
            arrUnalPurchaseInvoices.Add(objPurchaseInvoice)
        End While
        ' The reader is closed before the list is returned so the caller's connection can be used
        ' for the next command.
        sqlDR.Close()
        sqlDR = Nothing

        Return arrUnalPurchaseInvoices
    End Function
    ''' <summary>
    ''' Opens its own connection and returns the worker's list. If an exception occurs, it is logged
    ''' and the function ends without a Return, so the caller gets Nothing rather than an empty
    ''' list.
    ''' </summary>
    Public Shared Function dbGetUnallocatedPurchaseInvoices(ByVal sSuppCode As String) As List(Of clsPurchaseInvoice)
        Dim objDBConn As SqlClient.SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If
        Try
            Return dbGetUnallocatedPurchaseInvoices(objDBConn, sSuppCode)
        Catch ex As Exception
            LogError(ex)
        Finally
            ' The connection is closed in all cases, and any error from Close is swallowed so it
            ' cannot hide the list or the error already logged.
            Try : objDBConn.Close()
            Catch ex As Exception
            Finally : objDBConn = Nothing
            End Try
        End Try

    End Function

#End Region

End Class
