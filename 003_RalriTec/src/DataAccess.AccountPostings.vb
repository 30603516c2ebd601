' Moves matter, disbursement and cash-received records between the application's objects and SQL
' Server stored procedures. Each operation comes as a pair: a worker that takes an already open
' SqlConnection, and a wrapper that gets a connection from OpenDBConn, calls the worker and closes
' the connection in a Finally block. The worker builds a stored-procedure command and binds one
' parameter per object field. The add workers read the scalar the procedure returns and, when it
' is positive, copy it into the object's lTransNo, so the caller finds the new transaction number
' on the object it passed in. The edit worker sends only fields that differ from their _save
' copies, and the matter loader fills the object from the first returned row.
Imports System.Data.SqlClient

Partial Public Class DataAccess

    ''' <summary>
    ''' Load existing matter data
    ''' </summary>
    ''' <param name="objDBConn">Open connection to database</param>
    ''' <param name="objMatter">Class to hold matter data</param>
    Public Shared Function dbMatterLoad(ByRef objDBConn As SqlConnection, ByRef objMatter As clsMatter) As Boolean

        ' The command runs on the caller's connection, which this worker neither opens nor closes.
        ' ExecuteReader throws if that connection is not already open, so the caller must open it
        ' first.
        Dim objDBComm As New SqlCommand("spMatterLoad", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        Dim objDBDataRdr As SqlDataReader

        ' With StoredProcedure the command text is a procedure name and parameters are matched by
        ' name, so the order in which they are added below does not matter.
        objDBComm.CommandType = Data.CommandType.StoredProcedure
        ' objDBCommParms is the command's own collection, so each Add attaches directly to the
        ' command that runs.
        objDBCommParms = objDBComm.Parameters()

        ' @MatterNo varchar(10)
        objDBCommParm = New SqlParameter("@MatterNo", SqlDbType.NVarChar)
        ' The parameter is NVarChar with no Size set, so SqlClient takes its length from the value
        ' given.
        objDBCommParm.Value = objMatter.sMatterNo
        objDBCommParms.Add(objDBCommParm)

        ' While this reader is open it occupies the connection, and another command on the same
        ' connection cannot run until it is closed unless multiple active result sets are enabled.
        objDBDataRdr = objDBComm.ExecuteReader

        ' Only the first row is read and any further rows are ignored. When no row comes back,
        ' objMatter keeps whatever values it already held and the function still returns True, so
        ' True does not mean the matter was found.
        If objDBDataRdr.Read() Then

            ' Every field follows this pattern: a database NULL becomes Nothing, otherwise the
            ' column value is used. IIf is an ordinary function, so both branches are evaluated
            ' each time; reading a NULL column just yields DBNull.Value, which is then discarded.
            ' GetOrdinal throws if the named column is absent, so a column missing from the
            ' procedure's output stops the load with an exception. IIf returns Object, so each
            ' assignment relies on late conversion into the field's declared type.
            objMatter.sAccountNo = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("AccountNo")), Nothing, objDBDataRdr("AccountNo"))
            objMatter.sDescription = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Description")), Nothing, objDBDataRdr("Description"))
            objMatter.sOurRef = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("OurRef")), Nothing, objDBDataRdr("OurRef"))
            objMatter.sYourref = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("YourRef")), Nothing, objDBDataRdr("YourRef"))
            objMatter.sType = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Type")), Nothing, objDBDataRdr("Type"))
            objMatter.sSubType = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("SubType")), Nothing, objDBDataRdr("SubType"))
            objMatter.sStaff = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Staff")), Nothing, objDBDataRdr("Staff"))
            objMatter.sCurrent1 = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Current1")), Nothing, objDBDataRdr("Current1"))
            objMatter.sCurrent2 = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Current2")), Nothing, objDBDataRdr("Current2"))
            objMatter.sDeposit1 = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Deposit1")), Nothing, objDBDataRdr("Deposit1"))
            objMatter.sDeposit2 = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Deposit2")), Nothing, objDBDataRdr("Deposit2"))
            ' If dCreate is a value type such as Date, assigning Nothing stores that type's
            ' default value, not an empty marker, so a NULL CreateDate cannot be told apart from a
            ' real default date afterwards.
            objMatter.dCreate = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("CreateDate")), Nothing, objDBDataRdr("CreateDate"))
            objMatter.sComments = IIf(objDBDataRdr.IsDBNull(objDBDataRdr.GetOrdinal("Comments")), Nothing, objDBDataRdr("Comments"))

        End If

        ' Closing the reader releases the connection so that the caller can run further commands
        ' on it.
        objDBDataRdr.Close()
        objDBDataRdr = Nothing
        ' Once the reader has been read the result is True; failures reach the caller only as
        ' exceptions.
        Return True

    End Function

    ''' <summary>
    ''' Load existing matter data (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objMatter">Class to hold matter data</param>
    Public Shared Function dbMatterLoad(ByRef objMatter As clsMatter) As Boolean

        ' x starts as False, its default, and changes only if the worker returns normally.
        Dim x As Boolean
        ' The worker needs an open connection, so whatever OpenDBConn returns is passed on as is.
        Dim objDBConn As SqlConnection = OpenDBConn()

        ' LogError records the missing connection but does not return, so control still continues
        ' into the Try block with objDBConn set to Nothing.
        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' The connection from OpenDBConn is passed on and is closed by this method once the call ends.
        Try
            ' An exception from the worker propagates to the caller after the Finally block runs,
            ' and the Return below is then not reached.
            x = dbMatterLoad(objDBConn, objMatter)
        Finally
            ' The Nothing check lets the Finally block finish without a second exception when no
            ' connection was obtained.
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
        Return x

    End Function

#Region "Disbursements"

    ''' <summary>
    ''' Create new disbursement record
    ''' </summary>
    ''' <param name="objDBConn">Open DB connection</param>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbDisbursementAdd(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean

        ' Adds a disbursement through spDisbursementAdd and returns True only when the procedure
        ' hands back a positive transaction number.
        Dim objDBComm As New SqlCommand("spDisbursementAdd", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        Dim lResults As Long

        objDBComm.CommandType = Data.CommandType.StoredProcedure
        objDBCommParms = objDBComm.Parameters()

        ' @IsMemo bit,    
        objDBCommParm = New SqlParameter("@IsMemo", SqlDbType.Bit)
        ' Boolean fields are bound as Bit, so True and False arrive as 1 and 0.
        objDBCommParm.Value = objDisbursement.bIsMemo
        objDBCommParms.Add(objDBCommParm)

        ' @TransDate datetime,   
        objDBCommParm = New SqlParameter("@TransDate", SqlDbType.DateTime)
        ' SQL Server's datetime type covers a narrower range than the .NET Date, so an unset
        ' dTransDate fails when the command executes rather than here.
        objDBCommParm.Value = objDisbursement.dTransDate
        objDBCommParms.Add(objDBCommParm)

        ' @BankCode varchar (10),    
        objDBCommParm = New SqlParameter("@BankCode", SqlDbType.NVarChar)
        ' All text parameters in this file use NVarChar with no Size, so each one is sized from
        ' its own value at execution.
        objDBCommParm.Value = objDisbursement.sBankCode
        objDBCommParms.Add(objDBCommParm)

        ' @RefNo varchar (20),    
        objDBCommParm = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sRefNo
        objDBCommParms.Add(objDBCommParm)

        ' @Amount money,    
        objDBCommParm = New SqlParameter("@Amount", SqlDbType.Money)
        ' fAmount is bound as Money, a fixed-point type; SqlClient converts the value when
        ' sending, and a value outside the Money range fails at execution.
        objDBCommParm.Value = objDisbursement.fAmount
        objDBCommParms.Add(objDBCommParm)

        ' @Client varchar (10),    
        objDBCommParm = New SqlParameter("@Client", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sClient
        objDBCommParms.Add(objDBCommParm)

        ' @Matter varchar (10),    
        objDBCommParm = New SqlParameter("@Matter", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sMatter
        objDBCommParms.Add(objDBCommParm)

        ' @3rdParty varchar (10),    
        objDBCommParm = New SqlParameter("@3rdParty", SqlDbType.NVarChar)
        ' The third-party code goes to @3rdParty here, while the linked-disbursement procedures
        ' receive the same s3rdParty field as @SuppCode.
        objDBCommParm.Value = objDisbursement.s3rdParty
        objDBCommParms.Add(objDBCommParm)

        ' @IncludeInReturn bit,    
        objDBCommParm = New SqlParameter("@IncludeInReturn", SqlDbType.Bit)
        objDBCommParm.Value = objDisbursement.bIncludeInReturn
        objDBCommParms.Add(objDBCommParm)

        ' @Detail1 nvarchar (40),    
        objDBCommParm = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail1
        objDBCommParms.Add(objDBCommParm)

        ' @Detail2 nvarchar (40),    
        objDBCommParm = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail2
        objDBCommParms.Add(objDBCommParm)

        ' @Detail3 nvarchar (40),    
        objDBCommParm = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail3
        objDBCommParms.Add(objDBCommParm)

        ' @Detail4 nvarchar (40),    
        objDBCommParm = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail4
        objDBCommParms.Add(objDBCommParm)

        ' @Detail5 nvarchar (40),    
        objDBCommParm = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail5
        objDBCommParms.Add(objDBCommParm)

        ' @DisbType varchar (1),    
        objDBCommParm = New SqlParameter("@DisbType", SqlDbType.NVarChar)
        ' sDisbType also decides below whether a VAT code is sent.
        objDBCommParm.Value = objDisbursement.sDisbType
        objDBCommParms.Add(objDBCommParm)

        ' @OutlayAnal varchar (3),    
        objDBCommParm = New SqlParameter("@OutlayAnal", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sOutlayAnal
        objDBCommParms.Add(objDBCommParm)

        ' @ForeignCurr varchar(3),    
        objDBCommParm = New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sForeignCurr
        objDBCommParms.Add(objDBCommParm)

        ' @ForeignAmt float    
        objDBCommParm = New SqlParameter("@ForeignAmt", SqlDbType.Float)
        ' fForeignAmt is bound as Float, a double-precision value, unlike Amount, which uses
        ' Money.
        objDBCommParm.Value = objDisbursement.fForeignAmt
        objDBCommParms.Add(objDBCommParm)

        ' @VatCode varchar (1),    
        If objDisbursement.sDisbType = "E" Then
            objDBCommParm = New SqlParameter("@VatCode", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sVatCode
            objDBCommParms.Add(objDBCommParm)
        End If

        ' ExecuteScalar returns the first column of the first row as Object, and the assignment
        ' converts it to Long. No row gives Nothing, which converts to 0 and so yields False; a
        ' database NULL cannot convert to Long and throws InvalidCastException.
        lResults = objDBComm.ExecuteScalar()

        ' A positive scalar is taken as the new transaction number and written back to the object.
        ' For example, a returned 1042 sets lTransNo to 1042 and returns True, while 0 or a
        ' negative value returns False and leaves lTransNo unchanged.
        If lResults > 0 Then
            objDisbursement.lTransNo = lResults
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Create new disbursement record  (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbDisbursementAdd(ByRef objDisbursement As clsDisbursement) As Boolean

        ' x stays False unless the worker returns normally.
        Dim x As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' The connection from OpenDBConn is passed on and is closed here once the call ends. An exception from
        ' the call reaches the caller unlogged.
        Try
            x = dbDisbursementAdd(objDBConn, objDisbursement)
        Finally
            ' The connection is closed whether the worker returned or threw.
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
        Return x

    End Function

#End Region

#Region "Update Account Postings"

#Region "Disbursements on Account"

    ''' <summary>
    ''' Create new linked disbursement record
    ''' </summary>
    ''' <param name="objDBConn">Open DB connection</param>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbLinkedDisbursementAdd(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean

        ' The linked variant sends invoice-paid, analysis-code and discount fields that
        ' dbDisbursementAdd does not, and it binds @VatCode on every call instead of only for type
        ' "E".
        Dim objDBComm As New SqlCommand("spLinkedDisbursementAdd", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        Dim lResults As Long

        objDBComm.CommandType = Data.CommandType.StoredProcedure
        objDBCommParms = objDBComm.Parameters()

        ' @InvoicePaid bit,    
        objDBCommParm = New SqlParameter("@InvoicePaid", SqlDbType.Bit)
        ' bInvPaid feeds @InvoicePaid; because the field name and the parameter name differ, a
        ' search on one will not find the other.
        objDBCommParm.Value = objDisbursement.bInvPaid
        objDBCommParms.Add(objDBCommParm)

        ' @TransDate datetime,   
        objDBCommParm = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objDBCommParm.Value = objDisbursement.dTransDate
        objDBCommParms.Add(objDBCommParm)

        ' @RefNo varchar(20),   
        objDBCommParm = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sRefNo
        objDBCommParms.Add(objDBCommParm)

        ' @Amount money,    
        objDBCommParm = New SqlParameter("@Amount", SqlDbType.Money)
        objDBCommParm.Value = objDisbursement.fAmount
        objDBCommParms.Add(objDBCommParm)

        ' @VatCode varchar(1),    
        objDBCommParm = New SqlParameter("@VatCode", SqlDbType.NVarChar)
        ' @VatCode is bound on every call here, whatever the value of sDisbType.
        objDBCommParm.Value = objDisbursement.sVatCode
        objDBCommParms.Add(objDBCommParm)

        ' @Client varchar(10),    
        objDBCommParm = New SqlParameter("@Client", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sClient
        objDBCommParms.Add(objDBCommParm)

        ' @Matter varchar(10),    
        objDBCommParm = New SqlParameter("@Matter", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sMatter
        objDBCommParms.Add(objDBCommParm)

        ' @SuppCode varchar(10),    
        objDBCommParm = New SqlParameter("@SuppCode", SqlDbType.NVarChar)
        ' s3rdParty is sent as @SuppCode.
        objDBCommParm.Value = objDisbursement.s3rdParty
        objDBCommParms.Add(objDBCommParm)

        ' @IncludeInReturn bit,    
        objDBCommParm = New SqlParameter("@IncludeInReturn", SqlDbType.Bit)
        objDBCommParm.Value = objDisbursement.bIncludeInReturn
        objDBCommParms.Add(objDBCommParm)

        ' @OutlayAnal varchar(3),    
        objDBCommParm = New SqlParameter("@OutlayAnal", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sOutlayAnal
        objDBCommParms.Add(objDBCommParm)

        ' @Detail1 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail1
        objDBCommParms.Add(objDBCommParm)

        ' @Detail2 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail2
        objDBCommParms.Add(objDBCommParm)

        ' @Detail3 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail3
        objDBCommParms.Add(objDBCommParm)

        ' @Detail4 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail4
        objDBCommParms.Add(objDBCommParm)

        ' @Detail5 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail5
        objDBCommParms.Add(objDBCommParm)

        ' @DisbType varchar(1),    
        objDBCommParm = New SqlParameter("@DisbType", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDisbType
        objDBCommParms.Add(objDBCommParm)

        ' @AnalysisCode varchar(20),    
        objDBCommParm = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sAnalysisCode
        objDBCommParms.Add(objDBCommParm)

        ' @DiscountAmount money    
        objDBCommParm = New SqlParameter("@DiscountAmount", SqlDbType.Money)
        ' fDiscAmount feeds @DiscountAmount; clsCashReceived holds its discount in a field named
        ' fDiscountAmount instead.
        objDBCommParm.Value = objDisbursement.fDiscAmount
        objDBCommParms.Add(objDBCommParm)

        ' @BankCode varchar(10)    
        objDBCommParm = New SqlParameter("@BankCode", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sBankCode
        objDBCommParms.Add(objDBCommParm)

        ' @ForeignCurr varchar(3)
        objDBCommParm = New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sForeignCurr
        objDBCommParms.Add(objDBCommParm)

        ' @ForeignAmt float
        objDBCommParm = New SqlParameter("@ForeignAmt", SqlDbType.Float)
        objDBCommParm.Value = objDisbursement.fForeignAmt
        objDBCommParms.Add(objDBCommParm)

        ' The result is handled as in dbDisbursementAdd: a positive scalar becomes lTransNo, and
        ' zero, a negative value or no row gives False.
        lResults = objDBComm.ExecuteScalar()

        If lResults > 0 Then
            objDisbursement.lTransNo = lResults
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Create new linked disbursement record  (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbLinkedDisbursementAdd(ByRef objDisbursement As clsDisbursement) As Boolean

        Dim x As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' The connection from OpenDBConn is passed on and is closed here once the call ends.
        Try
            ' The worker's exceptions are not caught here, so they reach the caller once the
            ' connection is closed.
            x = dbLinkedDisbursementAdd(objDBConn, objDisbursement)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
        Return x

    End Function

    ''' <summary>
    ''' Edit individual linked disbursement on account record
    ''' </summary>
    ''' <param name="objDBConn">Open DB connection</param>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbLinkedDisbursementEdit(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean

        ' Unlike the add workers, this edit reads no transaction number back; it sends the record
        ' key plus only the fields that changed.
        Dim objDBComm As New SqlCommand("spLinkedDisbursementEdit", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        ' fResults is Object because the scalar is only tested for presence and is never
        ' converted.
        Dim fResults As Object

        objDBComm.CommandType = Data.CommandType.StoredProcedure
        objDBCommParms = objDBComm.Parameters()

        ' @TransNo bigint,  
        objDBCommParm = New SqlParameter("@TransNo", SqlDbType.NVarChar)
        ' lTransNo identifies the record to edit and is always sent. Because it is bound as
        ' NVarChar, the number is sent as text.
        objDBCommParm.Value = objDisbursement.lTransNo
        objDBCommParms.Add(objDBCommParm)

        ' @AmountNew money    
        If objDisbursement.fAmount <> objDisbursement.fAmount_save Then
            objDBCommParm = New SqlParameter("@AmountNew", SqlDbType.Money)
            objDBCommParm.Value = objDisbursement.fAmount
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @RefNoNew nvarchar(40) 
        If objDisbursement.sRefNo <> objDisbursement.sRefNo_save Then
            objDBCommParm = New SqlParameter("@RefNoNew", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sRefNo
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @OutlayAnalNew varchar(3)   
        If objDisbursement.sOutlayAnal <> objDisbursement.sOutlayAnal_save Then
            objDBCommParm = New SqlParameter("@OutlayAnalNew", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sOutlayAnal
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @TransDateNew datetime    
        If objDisbursement.dTransDate <> objDisbursement.dTransDate_save Then
            objDBCommParm = New SqlParameter("@TransDateNew", SqlDbType.DateTime)
            objDBCommParm.Value = objDisbursement.dTransDate
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @Detail1New nvarchar(40)    
        If objDisbursement.sDetail1 <> objDisbursement.sDetail1_save Then
            objDBCommParm = New SqlParameter("@Detail1New", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sDetail1
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @Detail2New nvarchar(40)    
        If objDisbursement.sDetail2 <> objDisbursement.sDetail2_save Then
            objDBCommParm = New SqlParameter("@Detail2New", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sDetail2
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @Detail3New nvarchar(40)    
        If objDisbursement.sDetail3 <> objDisbursement.sDetail3_save Then
            objDBCommParm = New SqlParameter("@Detail3New", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sDetail3
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @Detail4New nvarchar(40)    
        If objDisbursement.sDetail4 <> objDisbursement.sDetail4_save Then
            objDBCommParm = New SqlParameter("@Detail4New", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sDetail4
            objDBCommParms.Add(objDBCommParm)
        End If

        ' @Detail5New nvarchar(40)
        If objDisbursement.sDetail5 <> objDisbursement.sDetail5_save Then
            objDBCommParm = New SqlParameter("@Detail5New", SqlDbType.NVarChar)
            objDBCommParm.Value = objDisbursement.sDetail5
            objDBCommParms.Add(objDBCommParm)
        End If

        ' ExecuteScalar returns Nothing only when the procedure produces no result row. A row
        ' whose first column is NULL still returns DBNull.Value, which is not Nothing and so
        ' counts as success.
        fResults = objDBComm.ExecuteScalar()

        If fResults IsNot Nothing Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Edit individual linked disbursement on account record (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbLinkedDisbursementEdit(ByRef objDisbursement As clsDisbursement) As Boolean

        Dim x As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' The connection from OpenDBConn is passed on and is closed here once the call ends.
        Try
            ' x keeps its False default if the worker throws, but the exception itself still
            ' propagates to the caller.
            x = dbLinkedDisbursementEdit(objDBConn, objDisbursement)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
        Return x

    End Function

    ''' <summary>
    ''' Create new linked disbursement record and split between clients / matters
    ''' </summary>
    ''' <param name="objDBConn">Open DB connection</param>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbLinkedDisbursementMultAdd(ByRef objDBConn As SqlConnection, ByRef objDisbursement As clsDisbursement) As Boolean

        ' The split variant sends three split strings in place of single client and matter values,
        ' and it omits the foreign currency pair that dbLinkedDisbursementAdd sends.
        Dim objDBComm As New SqlCommand("spLinkedDisbursementMultAdd", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        Dim lResults As Long

        objDBComm.CommandType = Data.CommandType.StoredProcedure
        objDBCommParms = objDBComm.Parameters()

        ' @InvoicePaid bit,    
        objDBCommParm = New SqlParameter("@InvoicePaid", SqlDbType.Bit)
        objDBCommParm.Value = objDisbursement.bInvPaid
        objDBCommParms.Add(objDBCommParm)

        ' @TransDate datetime,   
        objDBCommParm = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objDBCommParm.Value = objDisbursement.dTransDate
        objDBCommParms.Add(objDBCommParm)

        ' @RefNo varchar(20),   
        objDBCommParm = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sRefNo
        objDBCommParms.Add(objDBCommParm)

        ' @Amount money,    
        objDBCommParm = New SqlParameter("@Amount", SqlDbType.Money)
        objDBCommParm.Value = objDisbursement.fAmount
        objDBCommParms.Add(objDBCommParm)

        ' @BankCode varchar(10),
        objDBCommParm = New SqlParameter("@BankCode", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sBankCode
        objDBCommParms.Add(objDBCommParm)

        ' @VatCode varchar(1),    
        objDBCommParm = New SqlParameter("@VatCode", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sVatCode
        objDBCommParms.Add(objDBCommParm)

        ' @AnalysisCode varchar(20),    
        objDBCommParm = New SqlParameter("@AnalysisCode", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sAnalysisCode
        objDBCommParms.Add(objDBCommParm)

        ' @ClientSplit nvarchar(60)    
        objDBCommParm = New SqlParameter("@ClientSplit", SqlDbType.NVarChar)
        ' The three split values are passed through exactly as given. This method neither parses
        ' them nor checks that they line up with each other or with fAmount.
        objDBCommParm.Value = objDisbursement.sClientSplit
        objDBCommParms.Add(objDBCommParm)

        ' @MatterSplit nvarchar(60)    
        objDBCommParm = New SqlParameter("@MatterSplit", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sMatterSplit
        objDBCommParms.Add(objDBCommParm)

        ' @AmountSplit nvarchar(60)    
        objDBCommParm = New SqlParameter("@AmountSplit", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sAmountSplit
        objDBCommParms.Add(objDBCommParm)

        ' @SuppCode varchar(10),    
        objDBCommParm = New SqlParameter("@SuppCode", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.s3rdParty
        objDBCommParms.Add(objDBCommParm)

        ' @IncludeInReturn bit,    
        objDBCommParm = New SqlParameter("@IncludeInReturn", SqlDbType.Bit)
        objDBCommParm.Value = objDisbursement.bIncludeInReturn
        objDBCommParms.Add(objDBCommParm)

        ' @OutlayAnal varchar(3),    
        objDBCommParm = New SqlParameter("@OutlayAnal", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sOutlayAnal
        objDBCommParms.Add(objDBCommParm)

        ' @Detail1 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail1
        objDBCommParms.Add(objDBCommParm)

        ' @Detail2 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail2
        objDBCommParms.Add(objDBCommParm)

        ' @Detail3 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail3
        objDBCommParms.Add(objDBCommParm)

        ' @Detail4 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail4
        objDBCommParms.Add(objDBCommParm)

        ' @Detail5 nvarchar(40),    
        objDBCommParm = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDetail5
        objDBCommParms.Add(objDBCommParm)

        ' @DisbType varchar(1),    
        objDBCommParm = New SqlParameter("@DisbType", SqlDbType.NVarChar)
        objDBCommParm.Value = objDisbursement.sDisbType
        objDBCommParms.Add(objDBCommParm)

        ' @DiscountAmount money    
        objDBCommParm = New SqlParameter("@DiscountAmount", SqlDbType.Money)
        objDBCommParm.Value = objDisbursement.fDiscAmount
        objDBCommParms.Add(objDBCommParm)

        ' A positive scalar becomes lTransNo and gives True. Zero, a negative value or no row
        ' gives False, and a database NULL throws during the Long conversion.
        lResults = objDBComm.ExecuteScalar()

        If lResults > 0 Then
            objDisbursement.lTransNo = lResults
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Create new linked disbursement record and split between clients / matters (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objDisbursement">Class containing posting data</param>
    Public Shared Function dbLinkedDisbursementMultAdd(ByRef objDisbursement As clsDisbursement) As Boolean

        Dim x As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' The connection from OpenDBConn is passed on and is closed here once the call ends.
        Try
            ' The worker's exceptions propagate once the Finally block has closed the connection.
            x = dbLinkedDisbursementMultAdd(objDBConn, objDisbursement)
        Finally
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try
        Return x

    End Function

#End Region

#Region "Cash Received on Account"

    ''' <summary>
    ''' Create new linked cash received record
    ''' </summary>
    ''' <param name="objDBConn">Open DB connection</param>
    ''' <param name="objCashReceived">Class containing posting data</param>
    Public Shared Function dbCashReceivedAdd(ByRef objDBConn As SqlConnection, ByRef objCashReceived As clsCashReceived) As Boolean

        ' Binds the clsCashReceived fields, including the foreign currency pair, and returns the
        ' new transaction number through lTransNo.
        Dim objDBComm As New SqlCommand("spCashReceivedAdd", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        Dim lResults As Long

        objDBComm.CommandType = Data.CommandType.StoredProcedure
        objDBCommParms = objDBComm.Parameters()

        ' @TransDate datetime,
        objDBCommParm = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objDBCommParm.Value = objCashReceived.dTransDate
        objDBCommParms.Add(objDBCommParm)

        ' @RefNo varchar(20),  
        objDBCommParm = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sRefNo
        objDBCommParms.Add(objDBCommParm)

        ' @Client varchar(10),
        objDBCommParm = New SqlParameter("@Client", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sClient
        objDBCommParms.Add(objDBCommParm)

        ' @Matter varchar(10),
        objDBCommParm = New SqlParameter("@Matter", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sMatter
        objDBCommParms.Add(objDBCommParm)

        ' @Detail1 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail1
        objDBCommParms.Add(objDBCommParm)

        ' @Detail2 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail2
        objDBCommParms.Add(objDBCommParm)

        ' @Detail3 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail3
        objDBCommParms.Add(objDBCommParm)

        ' @Detail4 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail4
        objDBCommParms.Add(objDBCommParm)

        ' @Detail5 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail5
        objDBCommParms.Add(objDBCommParm)

        ' @Amount money, 
        objDBCommParm = New SqlParameter("@Amount", SqlDbType.Money)
        ' Amount and DiscountAmount are both Money and are sent independently; this method does
        ' not relate one to the other.
        objDBCommParm.Value = objCashReceived.fAmount
        objDBCommParms.Add(objDBCommParm)

        ' @DiscountAmount money,
        objDBCommParm = New SqlParameter("@DiscountAmount", SqlDbType.Money)
        objDBCommParm.Value = objCashReceived.fDiscountAmount
        objDBCommParms.Add(objDBCommParm)

        ' @ForeignCurr varchar(3),
        objDBCommParm = New SqlParameter("@ForeignCurr", SqlDbType.NVarChar)
        ' The currency code and the foreign amount are sent together, and nothing here checks that
        ' one is set when the other is.
        objDBCommParm.Value = objCashReceived.sForeignCurr
        objDBCommParms.Add(objDBCommParm)

        ' @ForeignAmt float
        objDBCommParm = New SqlParameter("@ForeignAmt", SqlDbType.Float)
        objDBCommParm.Value = objCashReceived.fForeignAmt
        objDBCommParms.Add(objDBCommParm)

        ' The conversion follows the same rules as in the disbursement adds: no row gives 0 and
        ' False, and a database NULL throws when converted to Long.
        lResults = objDBComm.ExecuteScalar()

        If lResults > 0 Then

            objCashReceived.lTransNo = lResults
            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' Create new linked cash received record  (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objCashReceived">Class containing posting data</param>
    Public Shared Function dbCashReceivedAdd(ByRef objCashReceived As clsCashReceived) As Boolean

        ' x stays False unless the worker returns normally.
        Dim x As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' Unlike the disbursement wrappers, this one catches exceptions. The error goes to
        ' LogError and x stays False, so the caller gets the same False it would get for a zero
        ' result and cannot tell the two cases apart from the return value.
        Try
            x = dbCashReceivedAdd(objDBConn, objCashReceived)
        Catch ex As Exception
            ' A missing connection, a failed procedure and a failed scalar conversion all end here
            ' as a logged error and a False result instead of an exception.
            LogError(ex)
        Finally
            ' The connection is closed whether the worker returned, threw, or was never given a
            ' connection.
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try

        Return x

    End Function

    ''' <summary>
    ''' Create new linked cash received record and split between clients / matters
    ''' </summary>
    ''' <param name="objDBConn">Open DB connection</param>
    ''' <param name="objCashReceived">Class containing posting data</param>
    Public Shared Function dbCashReceivedMultAdd(ByRef objDBConn As SqlConnection, ByRef objCashReceived As clsCashReceived) As Boolean

        ' Binds single client and matter values and no split strings. These are the same fields as
        ' dbCashReceivedAdd except the foreign currency pair.
        Dim objDBComm As New SqlCommand("spCashReceivedMultAdd", objDBConn)
        Dim objDBCommParm As SqlParameter
        Dim objDBCommParms As SqlParameterCollection
        Dim lResults As Long

        objDBComm.CommandType = Data.CommandType.StoredProcedure
        objDBCommParms = objDBComm.Parameters()

        ' @TransDate datetime,
        objDBCommParm = New SqlParameter("@TransDate", SqlDbType.DateTime)
        objDBCommParm.Value = objCashReceived.dTransDate
        objDBCommParms.Add(objDBCommParm)

        ' @RefNo varchar(20),  
        objDBCommParm = New SqlParameter("@RefNo", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sRefNo
        objDBCommParms.Add(objDBCommParm)

        ' @Client varchar(10),
        objDBCommParm = New SqlParameter("@Client", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sClient
        objDBCommParms.Add(objDBCommParm)

        ' @Matter varchar(10),
        objDBCommParm = New SqlParameter("@Matter", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sMatter
        objDBCommParms.Add(objDBCommParm)

        ' @Detail1 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail1", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail1
        objDBCommParms.Add(objDBCommParm)

        ' @Detail2 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail2", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail2
        objDBCommParms.Add(objDBCommParm)

        ' @Detail3 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail3", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail3
        objDBCommParms.Add(objDBCommParm)

        ' @Detail4 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail4", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail4
        objDBCommParms.Add(objDBCommParm)

        ' @Detail5 nvarchar(40),
        objDBCommParm = New SqlParameter("@Detail5", SqlDbType.NVarChar)
        objDBCommParm.Value = objCashReceived.sDetail5
        objDBCommParms.Add(objDBCommParm)

        ' @Amount money, 
        objDBCommParm = New SqlParameter("@Amount", SqlDbType.Money)
        objDBCommParm.Value = objCashReceived.fAmount
        objDBCommParms.Add(objDBCommParm)

        ' @DiscountAmount money,
        objDBCommParm = New SqlParameter("@DiscountAmount", SqlDbType.Money)
        objDBCommParm.Value = objCashReceived.fDiscountAmount
        objDBCommParms.Add(objDBCommParm)

        ' A positive scalar is stored as lTransNo and gives True. Zero, a negative value or no row
        ' gives False, and a database NULL throws during the Long conversion.
        lResults = objDBComm.ExecuteScalar()

        If lResults > 0 Then

            objCashReceived.lTransNo = lResults
            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' Create new linked cash received record and split between clients / matters (overload: manage own DB connection)
    ''' </summary>
    ''' <param name="objCashReceived">Class containing posting data</param>
    Public Shared Function dbCashReceivedMultAdd(ByRef objCashReceived As clsCashReceived) As Boolean

        Dim x As Boolean
        Dim objDBConn As SqlConnection = OpenDBConn()

        If objDBConn Is Nothing Then
            LogError("Database connection not available")
        End If

        ' The wrapper catches and logs the same way as dbCashReceivedAdd's wrapper, so any
        ' exception from the worker surfaces to the caller only as False.
        Try
            x = dbCashReceivedMultAdd(objDBConn, objCashReceived)
        Catch ex As Exception
            LogError(ex)
        Finally
            ' The Nothing check keeps this Finally block from raising a second exception when
            ' OpenDBConn returned no connection.
            If objDBConn IsNot Nothing Then objDBConn.Close()
        End Try

        Return x

    End Function

#End Region

#End Region

End Class
