' Wraps SQL Server stored procedures as shared functions of the partial DataAccess class:
' cash-receipt allocation, start-up updates, database version details, and a form definition with
' its entries. Most operations come in pairs. One overload takes an open SqlConnection, builds the
' command, binds parameters and maps result rows onto the caller's objects. The other overload
' gets a connection from OpenDBConn, delegates to its twin and closes the connection in a Finally
' block. Loaders fill objects or lists passed by reference and turn each DBNull column into a
' fixed default; start-up updates load with bApplied cleared, and only those later marked applied
' are recorded back per host.
Imports System.Data.SqlClient
Imports System.Xml

Partial Public Class DataAccess

#Region "Cash Receipts"

    ''' <summary>
    ''' Runs spDoSaleAllocations on the caller's open connection and reports success from the single
    ''' scalar the procedure returns: a value above zero gives True, zero or less gives False. For
    ''' example, a returned 12 gives True and a returned 0 gives False. The invoice-number and
    ''' amount splits pass through unchanged as NVarChar text, and the procedure decides how to
    ''' split them. The connection is neither opened nor closed here.
    ''' </summary>
    Public Shared Function dbDoCashReceiptsAllocations(ByRef objDBConn As SqlConnection, ByVal lReciptPaymentNo As Long, ByVal fAmount As Double, ByVal sInvNoSplit As String, ByVal sAmountSplit As String) As Boolean

        Dim objAddCmd As SqlCommand
        Dim objNewParameter As SqlParameter
        Dim lID As Long

        objAddCmd = New SqlCommand("spDoSaleAllocations", objDBConn)
        objAddCmd.CommandType = CommandType.StoredProcedure

        ' The receipt number is bound as SqlDbType.Int, so the Long value must fit in a 32-bit
        ' integer when the command executes.
        objNewParameter = New SqlParameter("@ReciptNumber", SqlDbType.Int)
        objNewParameter.Value = lReciptPaymentNo
        objAddCmd.Parameters.Add(objNewParameter)


        objNewParameter = New SqlParameter("@Amount", SqlDbType.Money)
        objNewParameter.Value = fAmount
        objAddCmd.Parameters.Add(objNewParameter)


        objNewParameter = New SqlParameter("@InvNoSplit", SqlDbType.NVarChar)
        objNewParameter.Value = sInvNoSplit
        objAddCmd.Parameters.Add(objNewParameter)

        objNewParameter = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        objNewParameter.Value = sAmountSplit
        objAddCmd.Parameters.Add(objNewParameter)

        ' ExecuteScalar yields the first column of the first row, and the late-bound assignment
        ' converts it to Long. When no row comes back it returns Nothing, which converts to 0 and
        ' so to a False result.
        lID = objAddCmd.ExecuteScalar()

        If lID > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Opens its own connection through OpenDBConn, delegates to the connection-taking overload and
    ''' closes the connection afterwards. Any exception from the procedure is logged with LogError
    ''' and swallowed, leaving bResult at its default False, so callers see failure only as a False
    ''' return.
    ''' </summary>
    Public Shared Function dbDoCashReceiptsAllocations(ByVal lReciptPaymentNo As Long, ByVal fAmount As Double, ByVal sInvNoSplit As String, ByVal sAmountSplit As String) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        ' When no connection comes back, the error is logged and execution continues. The
        ' delegated call then throws, the Catch below logs that exception, and the function
        ' returns False.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If


        Try

            bResult = dbDoCashReceiptsAllocations(objDBConn, lReciptPaymentNo, fAmount, sInvNoSplit, sAmountSplit)

        Catch ex As Exception

            LogError(ex)

        Finally
            ' Closing runs in its own Try, so a failure to close, including on a Nothing
            ' connection, cannot replace the result or an exception already logged.
            Try
                objDBConn.Close()
            Catch
                ' Ignore exceptions
            Finally
                objDBConn = Nothing
            End Try
        End Try

        Return bResult

    End Function

    ''' <summary>
    ''' Runs spDoSaleDeAllocations for one receipt and its invoice-number split text, using the same
    ''' scalar rule as the allocation call: a returned value above zero means True. It uses the
    ''' caller's connection and leaves it open.
    ''' </summary>
    Public Shared Function dbDoCashReceiptsDeAllocations(ByRef objDBConn As SqlConnection, ByVal lReciptPaymentNo As Long, ByVal sInvNoSplit As String) As Boolean

        Dim objAddCmd As SqlCommand
        Dim objNewParameter As SqlParameter
        Dim lID As Long

        objAddCmd = New SqlCommand("spDoSaleDeAllocations", objDBConn)
        objAddCmd.CommandType = CommandType.StoredProcedure

        objNewParameter = New SqlParameter("@ReciptNumber", SqlDbType.Int)
        objNewParameter.Value = lReciptPaymentNo
        objAddCmd.Parameters.Add(objNewParameter)


        objNewParameter = New SqlParameter("@InvNoSplit", SqlDbType.NVarChar)
        objNewParameter.Value = sInvNoSplit
        objAddCmd.Parameters.Add(objNewParameter)

        lID = objAddCmd.ExecuteScalar()

        If lID > 0 Then
            Return True
        Else
            Return False
        End If


    End Function
    ''' <summary>
    ''' Self-contained counterpart to the de-allocation call, handling the connection like the
    ''' allocation wrapper. It opens, delegates, logs and swallows any exception, closes quietly,
    ''' and returns False on any failure.
    ''' </summary>
    Public Shared Function dbDoCashReceiptsDeAllocations(ByVal lReciptPaymentNo As Long, ByVal sInvNoSplit As String) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If


        Try

            bResult = dbDoCashReceiptsDeAllocations(objDBConn, lReciptPaymentNo, sInvNoSplit)

        Catch ex As Exception

            LogError(ex)

        Finally
            Try
                objDBConn.Close()
            Catch
                ' Ignore exceptions
            Finally
                objDBConn = Nothing
            End Try
        End Try

        Return bResult

    End Function

#End Region

    ''' <summary>
    ''' Runs spStartUpUpdatesLoad filtered by the client's version number, deployment type,
    ''' operation mode and host name, and appends one clsStartUpUpdate per returned row to
    ''' allStartUpUpdates of the list passed in. The list is not cleared first, so calling twice
    ''' with the same list adds the rows twice. It returns True once all rows are read; any
    ''' exception from execution, mapping or XML parsing propagates to the caller.
    ''' </summary>
    Public Shared Function dbStartUpUpdateLoad(ByRef objDBConn As SqlConnection, ByVal fVersionNumber As Double,
                                                          ByVal sDeploymentType As String, ByVal sOperationMode As String, ByVal sHostName As String, ByRef objStartUpUpdateList As clsStartUpUpdateList) As Boolean


        Dim objDataReader As SqlDataReader
        Dim objAddCmd As SqlCommand
        Dim objStartUpUpdate As clsStartUpUpdate
        Dim objXmlDoc As XmlDocument

        Dim objParam As SqlParameter


        objAddCmd = New SqlCommand("spStartUpUpdatesLoad", objDBConn)
        objAddCmd.CommandType = CommandType.StoredProcedure

        ' Sizes are left unset, so for each NVarChar parameter the provider infers the size from
        ' the string value given.
        objParam = objAddCmd.Parameters.Add(New SqlParameter("@VersionNumber", SqlDbType.Float))
        objParam.Value = fVersionNumber

        objParam = objAddCmd.Parameters.Add(New SqlParameter("@DeploymentType", SqlDbType.NVarChar))
        objParam.Value = sDeploymentType

        objParam = objAddCmd.Parameters.Add(New SqlParameter("@OperationMode", SqlDbType.NVarChar))
        objParam.Value = sOperationMode

        objParam = objAddCmd.Parameters.Add(New SqlParameter("@HostName", SqlDbType.NVarChar))
        objParam.Value = sHostName


        ' The reader is opened before the Try, so the Finally runs, and closes it, only once a
        ' reader exists. The connection stays open for the caller to close.
        objDataReader = objAddCmd.ExecuteReader()

        Try
        While objDataReader.Read

            objStartUpUpdate = New clsStartUpUpdate

            ' Each column is found by name through GetOrdinal, so a column missing from the
            ' procedure's result throws IndexOutOfRangeException instead of taking the default.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) Then
                objStartUpUpdate.lID = CLng(objDataReader("ID"))
            Else
                objStartUpUpdate.lID = CLng("")
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("VERSIONNUMBER")) Then
                objStartUpUpdate.fVersionNumber = CDbl(objDataReader("VERSIONNUMBER"))
            Else
                objStartUpUpdate.fVersionNumber = 0
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("DEPLOYMENTTYPE")) Then
                objStartUpUpdate.sDeploymentType = CStr(objDataReader("DEPLOYMENTTYPE"))
            Else
                objStartUpUpdate.sDeploymentType = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("OPERATIONMODE")) Then
                objStartUpUpdate.sOperationMode = CStr(objDataReader("OPERATIONMODE"))
            Else
                objStartUpUpdate.sOperationMode = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("COMMAND")) Then
                objStartUpUpdate.sCommand = CStr(objDataReader("COMMAND"))
            Else
                objStartUpUpdate.sCommand = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("PATH")) Then
                objStartUpUpdate.sPath = CStr(objDataReader("PATH"))
            Else
                objStartUpUpdate.sPath = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("UPDATENAME")) Then
                objStartUpUpdate.sUpdateName = CStr(objDataReader("UPDATENAME"))
            Else
                objStartUpUpdate.sUpdateName = ""
            End If

            ' The reader column USERPROMBT feeds sMsg, and the name must stay exactly as written
            ' to match the procedure's result.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("USERPROMBT")) Then
                objStartUpUpdate.sMsg = CStr(objDataReader("USERPROMBT"))
            Else
                objStartUpUpdate.sMsg = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("REQUIRERESTART")) Then
                objStartUpUpdate.bRestartRequired = CBool(objDataReader("REQUIRERESTART"))
            Else
                objStartUpUpdate.bRestartRequired = False
            End If


            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("SHOWPROGRESS")) Then
                objStartUpUpdate.bShowProgress = CBool(objDataReader("SHOWPROGRESS"))
            Else
                objStartUpUpdate.bShowProgress = False
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("SHOWPROGRESSWIDTH")) Then
                objStartUpUpdate.lShowProgressWidth = CLng(objDataReader("SHOWPROGRESSWIDTH"))
            Else
                objStartUpUpdate.lShowProgressWidth = 0
            End If

            ' Every loaded update starts unapplied. dbStartUpUpdateInstalledAdd later records only
            ' the updates whose bApplied has since been set to True, so this reset keeps freshly
            ' loaded rows from being reported as installed.
            objStartUpUpdate.bApplied = False

            ' Installation checks
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("INSTALLCHECKS")) Then

                ' The INSTALLCHECKS text must be well-formed XML, or LoadXml throws XmlException.
                ' The parsed document goes to the update's DeSerialize. A null column skips this
                ' step and leaves the update as constructed.
                objXmlDoc = New XmlDocument()
                objXmlDoc.LoadXml(CStr(objDataReader("INSTALLCHECKS")))
                objStartUpUpdate.DeSerialize(objXmlDoc)

            End If

            ' The update is appended only after all its fields are set, so a row that throws part
            ' way is not added, while rows read before it stay in the list.
            objStartUpUpdateList.allStartUpUpdates.Add(objStartUpUpdate)

        End While

        Finally
        objDataReader.Close()
        objDataReader = Nothing
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Unlike the cash-receipt wrappers, this catches no exceptions, so they reach the caller.
    ''' </summary>
    Public Shared Function dbStartUpUpdateLoad(ByVal fVersionNumber As Double, ByVal sDeploymentType As String, ByVal sOperationMode As String, ByVal sHostName As String, ByRef objStartUpUpdateList As clsStartUpUpdateList) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            ' A missing connection ends the call at once with False, before any command is built.
            Return False
        End If

        Try
            bResult = dbStartUpUpdateLoad(objDBConn, fVersionNumber, sDeploymentType, sOperationMode, sHostName, objStartUpUpdateList)
        Finally
            ' The connection is closed whether the load succeeds or throws.
            objDBConn.Close()
        End Try


        Return bResult

    End Function

    ''' <summary>
    ''' Records applied updates for a host by running spStartUpUpdateInstalledAdd once for each
    ''' entry whose bApplied is True; unapplied entries send nothing. For example, a list of four
    ''' updates in which the second and fourth were applied makes two procedure calls. It returns
    ''' True after the loop, including for an empty list. An exception from any call stops the loop,
    ''' and calls already made stay executed.
    ''' </summary>
    Public Shared Function dbStartUpUpdateInstalledAdd(ByRef objDBConn As SqlConnection, ByVal sHostName As String,
                                                                  ByVal objStartUpUpdateList As clsStartUpUpdateList) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objAddCmd As SqlCommand
        Dim objStartUpUpdate As New clsStartUpUpdate


        For Each objStartUpUpdate In objStartUpUpdateList.allStartUpUpdates
            If objStartUpUpdate.bApplied Then

                objAddCmd = New SqlCommand("spStartUpUpdateInstalledAdd", objDBConn)
                objAddCmd.CommandType = CommandType.StoredProcedure

                ' The update ID is bound as an NVarChar parameter, so the Long goes to the
                ' procedure as text.
                objAddCmd.Parameters.Add(New SqlParameter("@UPDATEID", SqlDbType.NVarChar)).Value = objStartUpUpdate.lID
                objAddCmd.Parameters.Add(New SqlParameter("@HostName", SqlDbType.NVarChar)).Value = sHostName

                ' Any result set is left unread. The reader is opened only to execute the call and
                ' closed at once, so the connection is free for the next update's command.
                objDataReader = objAddCmd.ExecuteReader()
                objDataReader.Close()
                objDataReader = Nothing

            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Opens its own connection and returns False with a logged error when none is available.
    ''' Otherwise it delegates and closes the connection in Finally, while exceptions from the
    ''' procedure propagate.
    ''' </summary>
    Public Shared Function dbStartUpUpdateInstalledAdd(ByVal sHostName As String, ByVal objStartUpUpdateList As clsStartUpUpdateList) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
            Return False
        End If

        Try
            bResult = dbStartUpUpdateInstalledAdd(objDBConn, sHostName, objStartUpUpdateList)
        Finally
            objDBConn.Close()
        End Try


        Return bResult

    End Function

    ''' <summary>
    ''' Runs spVersionLoad and copies the first returned row, if any, into objVersion; further rows
    ''' are ignored. A null Number becomes 0 and the other null columns become Nothing. With no
    ''' rows, objVersion keeps its previous values and the function still returns True.
    ''' </summary>
    Public Shared Function dbVersionLoad(ByRef objDBConn As SqlConnection, ByRef objVersion As clsVersion) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objAddCmd As SqlCommand

        objAddCmd = New SqlCommand("spVersionLoad", objDBConn)
        objAddCmd.CommandType = CommandType.StoredProcedure

        objDataReader = objAddCmd.ExecuteReader()

        If objDataReader.Read() Then
            ' IIf evaluates both branches, so the column is read even when null; that read yields
            ' DBNull, which is discarded in favour of the default.
            objVersion.fdbVersion = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Number")), objDataReader("Number"), 0)
            objVersion.sdbName = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Name")), objDataReader("Name"), Nothing)
            objVersion.sdbDescription = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")), objDataReader("Description"), Nothing)
            objVersion.ddbReleaseDate = IIf(Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ReleaseDate")), objDataReader("ReleaseDate"), Nothing)
        End If

        objDataReader.Close()
        objDataReader = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Opens a connection and delegates. Exceptions are not caught and reach the caller, and the
    ''' Finally closes the connection only when OpenDBConn returned one.
    ''' </summary>
    Public Shared Function dbVersionLoad(ByRef objVersion As clsVersion) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try
            bResult = dbVersionLoad(objDBConn, objVersion)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try


        Return bResult

    End Function

    ''' <summary>
    ''' Runs spLawSocietyFormLoad with no parameters and copies each returned row onto the same
    ''' objLawSocietyForm, so when several rows come back the last row's values remain. A null ID
    ''' becomes 0 and null text columns become empty strings. With no rows the form is left
    ''' unchanged and True is still returned.
    ''' </summary>
    Public Shared Function dbLawSocietyFormLoad(ByRef objDBConn As SqlConnection, ByRef objLawSocietyForm As clsLawSocietyForm) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objAddCmd As SqlCommand

        objAddCmd = New SqlCommand("spLawSocietyFormLoad", objDBConn)
        objAddCmd.CommandType = CommandType.StoredProcedure

        objDataReader = objAddCmd.ExecuteReader()

        While objDataReader.Read()

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) Then
                objLawSocietyForm.ID = CLng(objDataReader("ID"))
            Else
                objLawSocietyForm.ID = CLng(0)
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")) Then
                objLawSocietyForm.Description = CStr(objDataReader("Description"))
            Else
                objLawSocietyForm.Description = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("TemplateFileName")) Then
                objLawSocietyForm.TemplateFileName = CStr(objDataReader("TemplateFileName"))
            Else
                objLawSocietyForm.TemplateFileName = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("DefaultOutputFileName")) Then
                objLawSocietyForm.DefaultOutputFileName = CStr(objDataReader("DefaultOutputFileName"))
            Else
                objLawSocietyForm.DefaultOutputFileName = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("StoredProcedure")) Then
                objLawSocietyForm.StoredProcedure = CStr(objDataReader("StoredProcedure"))
            Else
                objLawSocietyForm.StoredProcedure = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("PageHeader")) Then
                objLawSocietyForm.PageHeader = CStr(objDataReader("PageHeader"))
            Else
                objLawSocietyForm.PageHeader = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("FromDateToken")) Then
                objLawSocietyForm.FromDateToken = CStr(objDataReader("FromDateToken"))
            Else
                objLawSocietyForm.FromDateToken = ""
            End If

            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ToDateToken")) Then
                objLawSocietyForm.ToDateToken = CStr(objDataReader("ToDateToken"))
            Else
                objLawSocietyForm.ToDateToken = ""
            End If

        End While

        objDataReader.Close()
        objDataReader = Nothing

        Return True

    End Function
    ''' <summary>
    ''' Same wrapper pattern as the version load: open, delegate, close in Finally when a connection
    ''' exists, with exceptions reaching the caller.
    ''' </summary>
    Public Shared Function dbLawSocietyFormLoad(ByRef objLawSocietyForm As clsLawSocietyForm) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try
            bResult = dbLawSocietyFormLoad(objDBConn, objLawSocietyForm)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try


        Return bResult

    End Function


    ''' <summary>
    ''' Runs spLawSocietyFormEntryLoad for one form ID and appends one entry per row to the caller's
    ''' list, choosing the entry class from the Type column: Label, TextBox (single or multi-value),
    ''' DateBox or CheckBox. CheckBox rows that share a ChkBoxGroupId fold into one entry whose
    ''' Items grow in row order, so the procedure's row order fixes both entry order and item order.
    ''' The list is not cleared, and rows of any other Type are dropped.
    ''' </summary>
    Public Shared Function dbLawSocietyFormEntryLoad(ByRef objDBConn As SqlConnection, ByVal lFormId As Long, ByRef objLawSocietyFormEntryList As List(Of clsLawSocietyFormEntry)) As Boolean

        Dim objDataReader As SqlDataReader
        Dim objAddCmd As SqlCommand
        Dim objLawSocietyFormEntry As clsLawSocietyFormEntry

        objAddCmd = New SqlCommand("spLawSocietyFormEntryLoad", objDBConn)
        objAddCmd.CommandType = CommandType.StoredProcedure

        ' FORMID is bound as Int, so the Long form ID must fit in 32 bits.
        objAddCmd.Parameters.Add(New SqlParameter("@FORMID", SqlDbType.Int)).Value = lFormId
        objDataReader = objAddCmd.ExecuteReader()
        ' bAddEntry is set to True for each row and cleared only when the row merges into an
        ' existing CheckBox group or its Type is unrecognised.
        Dim bAddEntry As Boolean
        While objDataReader.Read()

            bAddEntry = True
            ' Matching uses Equals on the column value, which is exact and case-sensitive for
            ' strings. And does not short-circuit, so Equals also runs for a null Type. DBNull
            ' never equals a string, so a null Type falls through every branch to the final Else
            ' and the row is skipped.
            If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) And objDataReader("Type").Equals("Label") Then

                objLawSocietyFormEntry = New clsLawSocietyFormEntryLabel
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) Then
                    objLawSocietyFormEntry.ID = CLng(objDataReader("ID"))
                Else
                    objLawSocietyFormEntry.ID = CLng(0)
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")) Then
                    objLawSocietyFormEntry.Description = CStr(objDataReader("Description"))
                Else
                    objLawSocietyFormEntry.Description = ""
                End If


                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AddVerticalSpaceAfter")) Then
                    objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(objDataReader("AddVerticalSpaceAfter"))
                Else
                    ' A null AddVerticalSpaceAfter defaults to True in every branch, while the
                    ' other flags in this method default to False.
                    objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(True)
                End If

                ' The entry was created as clsLawSocietyFormEntryLabel just above, so this
                ' conversion always succeeds and gives access to the label-only properties.
                Dim objLawSocietyFormEntryLabel As clsLawSocietyFormEntryLabel = objLawSocietyFormEntry
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("LabelHeightFactor")) Then
                    objLawSocietyFormEntryLabel.LabelHeightFactor = CType(objDataReader("LabelHeightFactor"), Integer)
                Else
                    objLawSocietyFormEntryLabel.LabelHeightFactor = 1
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("LabelOrientation")) Then
                    objLawSocietyFormEntryLabel.LabelOrientation = CStr(objDataReader("LabelOrientation"))
                Else
                    objLawSocietyFormEntryLabel.LabelOrientation = ""
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("LabelBold")) Then
                    objLawSocietyFormEntryLabel.LabelBold = CBool(objDataReader("LabelBold"))
                Else
                    objLawSocietyFormEntryLabel.LabelBold = False
                End If

            ElseIf Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) And objDataReader("Type").Equals("TextBox") Then


                ' A TextBox becomes multi-value only when MultiValue equals the string "1". A null
                ' or any other value, including a numeric 1 or a Boolean, gives a single-value
                ' entry.
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MultiValue")) And objDataReader("MultiValue").Equals("1") Then
                    objLawSocietyFormEntry = New clsLawSocietyFormEntryMulti
                Else
                    objLawSocietyFormEntry = New clsLawSocietyFormEntrySingle
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) Then
                    objLawSocietyFormEntry.ID = CLng(objDataReader("ID"))
                Else
                    objLawSocietyFormEntry.ID = CLng(0)
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")) Then
                    objLawSocietyFormEntry.Description = CStr(objDataReader("Description"))
                Else
                    objLawSocietyFormEntry.Description = ""
                End If
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Token")) Then
                    objLawSocietyFormEntry.Token = CStr(objDataReader("Token"))
                Else
                    objLawSocietyFormEntry.Token = ""
                End If
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ParameterName")) Then
                    objLawSocietyFormEntry.ParameterName = CStr(objDataReader("ParameterName"))
                Else
                    objLawSocietyFormEntry.ParameterName = ""
                End If

                ' MaxInputSize and both filler sizes default to 0 when null, and a null AddFiller
                ' defaults to False.
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MaxInputSize")) Then
                    objLawSocietyFormEntry.MaxInputSize = CType(objDataReader("MaxInputSize"), Integer)
                Else
                    objLawSocietyFormEntry.MaxInputSize = 0
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AddVerticalSpaceAfter")) Then
                    objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(objDataReader("AddVerticalSpaceAfter"))
                Else
                    objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(True)
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AddFiller")) Then
                    objLawSocietyFormEntry.AddFiller = CBool(objDataReader("AddFiller"))
                Else
                    objLawSocietyFormEntry.AddFiller = CBool(False)
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("FillerString")) Then
                    objLawSocietyFormEntry.FillerString = CStr(objDataReader("FillerString"))
                Else
                    objLawSocietyFormEntry.FillerString = ""
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("FillerOrientation")) Then
                    objLawSocietyFormEntry.FillerOrientation = CStr(objDataReader("FillerOrientation"))
                Else
                    objLawSocietyFormEntry.FillerOrientation = ""
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("FillerTotalSize")) Then
                    objLawSocietyFormEntry.FillerTotalSize = CInt(objDataReader("FillerTotalSize"))
                Else
                    objLawSocietyFormEntry.FillerTotalSize = 0
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("FillerPrefixSize")) Then
                    objLawSocietyFormEntry.FillerPrefixSize = CInt(objDataReader("FillerPrefixSize"))
                Else
                    objLawSocietyFormEntry.FillerPrefixSize = 0
                End If

                ' The concrete type chosen above decides which extra columns are read:
                ' ShowBackDateValue for single entries, and the MultiValue settings for multi
                ' entries.
                If TypeOf objLawSocietyFormEntry Is clsLawSocietyFormEntrySingle Then
                    Dim objLawSocietyFormEntrySingle = CType(objLawSocietyFormEntry, clsLawSocietyFormEntrySingle)

                    ' Like MultiValue, this flag is True only when the column holds the string
                    ' "1", and False otherwise.
                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ShowBackDateValue")) And objDataReader("ShowBackDateValue").Equals("1") Then
                        objLawSocietyFormEntrySingle.ShowBackDateValue = True
                    Else
                        objLawSocietyFormEntrySingle.ShowBackDateValue = False
                    End If
                ElseIf TypeOf objLawSocietyFormEntry Is clsLawSocietyFormEntryMulti Then

                    Dim objLawSocietyFormEntryMulti = CType(objLawSocietyFormEntry, clsLawSocietyFormEntryMulti)

                    ' A null MultiValueNumber defaults to 1. MultiValueExtraPage below follows the
                    ' same string "1" rule as ShowBackDateValue.
                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MultiValueNumber")) Then
                        objLawSocietyFormEntryMulti.MultiValueNumber = CLng(objDataReader("MultiValueNumber"))
                    Else
                        objLawSocietyFormEntryMulti.MultiValueNumber = CLng(1)
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MultiValueExtraPage")) And objDataReader("MultiValueExtraPage").Equals("1") Then
                        objLawSocietyFormEntryMulti.MultiValueExtraPage = True
                    Else
                        objLawSocietyFormEntryMulti.MultiValueExtraPage = False
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("MultiValueExtraPageTitle")) Then
                        objLawSocietyFormEntryMulti.MultiValueExtraPageTitle = CStr(objDataReader("MultiValueExtraPageTitle"))
                    Else
                        objLawSocietyFormEntryMulti.MultiValueExtraPageTitle = ""
                    End If
                End If


            ElseIf Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) And objDataReader("Type").Equals("DateBox") Then

                ' DateBox entries carry only the shared ID, description, token, parameter name and
                ' spacing fields; no size or filler columns are read for them.
                objLawSocietyFormEntry = New clsLawSocietyFormEntryDate

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) Then
                    objLawSocietyFormEntry.ID = CLng(objDataReader("ID"))
                Else
                    objLawSocietyFormEntry.ID = CLng(0)
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")) Then
                    objLawSocietyFormEntry.Description = CStr(objDataReader("Description"))
                Else
                    objLawSocietyFormEntry.Description = ""
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Token")) Then
                    objLawSocietyFormEntry.Token = CStr(objDataReader("Token"))
                Else
                    objLawSocietyFormEntry.Token = ""
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ParameterName")) Then
                    objLawSocietyFormEntry.ParameterName = CStr(objDataReader("ParameterName"))
                Else
                    objLawSocietyFormEntry.ParameterName = ""
                End If

                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AddVerticalSpaceAfter")) Then
                    objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(objDataReader("AddVerticalSpaceAfter"))
                Else
                    objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(True)
                End If

            ElseIf Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Type")) And objDataReader("Type").Equals("CheckBox") Then

                objLawSocietyFormEntry = New clsLawSocietyFormEntryCheckBox
                ' A CheckBox row with no group ID has none of its other columns read and is added
                ' as a checkbox entry with no items.
                If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxGroupId")) Then

                    Dim lLawSocietyFormEntryGroupId = CLng(objDataReader("ChkBoxGroupId"))

                    ' Check if there is already a group for thid chk box group yet
                    For Each objTempFormEntry In objLawSocietyFormEntryList
                        If TypeOf objTempFormEntry Is clsLawSocietyFormEntryCheckBox Then
                            Dim objTempLawSocietyFormEntryCheckBox = CType(objTempFormEntry, clsLawSocietyFormEntryCheckBox)
                            ' The scan covers the whole list, including entries present before
                            ' this call, so an existing group with the same ID absorbs the row.
                            ' For example, rows (group 7, A), (group 7, B), (group 9, C) leave two
                            ' entries: group 7 holding items A and B, and group 9 holding C.
                            If objTempLawSocietyFormEntryCheckBox.GroupId = lLawSocietyFormEntryGroupId Then
                                objLawSocietyFormEntry = objTempFormEntry
                                bAddEntry = False
                            End If
                        End If
                    Next

                    ' From here objLawSocietyFormEntry is either the fresh checkbox or the
                    ' existing group entry, so the settings below land on whichever entry the row
                    ' belongs to.
                    Dim objLawSocietyFormEntryCheckBox = CType(objLawSocietyFormEntry, clsLawSocietyFormEntryCheckBox)
                    objLawSocietyFormEntryCheckBox.GroupId = lLawSocietyFormEntryGroupId
                    ' Items
                    Dim objLwSocietyFormEntryCheckBoxItem = New clsLawSocietyFormEntryCheckBoxItem

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Token")) Then
                        objLwSocietyFormEntryCheckBoxItem.Token = CStr(objDataReader("Token"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.Token = ""
                    End If

                    ' ParameterName and AddVerticalSpaceAfter belong to the group entry rather
                    ' than the item, so each later row of the same group overwrites them and the
                    ' last row's values remain.
                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ParameterName")) Then
                        objLawSocietyFormEntry.ParameterName = CStr(objDataReader("ParameterName"))
                    Else
                        objLawSocietyFormEntry.ParameterName = ""
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("AddVerticalSpaceAfter")) Then
                        objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(objDataReader("AddVerticalSpaceAfter"))
                    Else
                        objLawSocietyFormEntry.AddVerticalSpaceAfter = CBool(True)
                    End If
                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ID")) Then
                        objLwSocietyFormEntryCheckBoxItem.ID = CLng(objDataReader("ID"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.ID = CLng(0)
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("Description")) Then
                        objLwSocietyFormEntryCheckBoxItem.Description = CStr(objDataReader("Description"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.Description = ""
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxChecked")) Then
                        objLwSocietyFormEntryCheckBoxItem.Checked = CBool(objDataReader("ChkBoxChecked"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.Checked = CBool(False)
                    End If


                    ' Height factor, form-required flag, title, description and token are kept per
                    ' item, so each checkbox in a group can differ in these.
                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxHeightFactor")) Then
                        objLwSocietyFormEntryCheckBoxItem.CheckBoxHeightFactor = CLng(objDataReader("ChkBoxHeightFactor"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.CheckBoxHeightFactor = CLng(1)
                    End If


                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxFormRequired")) Then
                        objLwSocietyFormEntryCheckBoxItem.FormRequired = CBool(objDataReader("ChkBoxFormRequired"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.FormRequired = CBool(False)
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxFormTitle")) Then
                        objLwSocietyFormEntryCheckBoxItem.FormTitle = CStr(objDataReader("ChkBoxFormTitle"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.FormTitle = ""
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxFormDescription")) Then
                        objLwSocietyFormEntryCheckBoxItem.FormDescription = CStr(objDataReader("ChkBoxFormDescription"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.FormDescription = ""
                    End If

                    If Not objDataReader.IsDBNull(objDataReader.GetOrdinal("ChkBoxFormToken")) Then
                        objLwSocietyFormEntryCheckBoxItem.FormToken = CStr(objDataReader("ChkBoxFormToken"))
                    Else
                        objLwSocietyFormEntryCheckBoxItem.FormToken = ""
                    End If
                    ' Each item is appended to its group's Items, so items keep the order of their
                    ' rows.
                    objLawSocietyFormEntryCheckBox.Items.Add(objLwSocietyFormEntryCheckBoxItem)

                End If

            Else
                ' For an unrecognised or null Type the row is ignored. objLawSocietyFormEntry
                ' still holds the previous row's entry, and clearing the flag keeps that entry
                ' from being added a second time.
                bAddEntry = False
            End If



            ' Rows merged into an existing CheckBox group, and rows of no known Type, are not
            ' added. Every other row adds the entry built above.
            If bAddEntry Then
                objLawSocietyFormEntryList.Add(objLawSocietyFormEntry)
            End If

        End While

        ' Closing the reader frees the connection; the connection itself is left for the caller or
        ' wrapper to close.
        objDataReader.Close()
        objDataReader = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Opens a connection, delegates, and closes it in Finally when one exists. Exceptions reach
    ''' the caller, and the caller's list keeps whatever entries were appended before a failure.
    ''' </summary>
    Public Shared Function dbLawSocietyFormEntryLoad(ByVal lFormId As Long, ByRef objLawSocietyFormEntryList As List(Of clsLawSocietyFormEntry)) As Boolean

        Dim objDBConn As SqlConnection
        Dim bResult As Boolean

        objDBConn = OpenDBConn()
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        Try
            bResult = dbLawSocietyFormEntryLoad(objDBConn, lFormId, objLawSocietyFormEntryList)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try


        Return bResult

    End Function

End Class
