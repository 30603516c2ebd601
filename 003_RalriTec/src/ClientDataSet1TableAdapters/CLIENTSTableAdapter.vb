Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Namespace ClientDataSet1TableAdapters

''' <summary>
''' Typed table adapter that fills the CLIENTS table of ClientDataSet1 from one parameterised
''' SELECT. The adapter, the connection and the command array are not built in the constructor; each
''' is built by its property on first use.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class CLIENTSTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Created by the Adapter property and carries the table mapping. Each fill method reassigns
    ''' its SelectCommand before use.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Built by InitConnection from the application settings, unless the Connection setter assigns
    ''' a connection first.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' Holds one query command, and both fill methods use index 0.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' True by default, so FillByArchivedStatus replaces the table's rows instead of appending
        ' to them.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' The first read builds the adapter and its table mapping; later reads return the same
            ' instance.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' The first read creates a connection from the application settings; nothing here
            ' opens it.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            ' Stored first because reading CommandCollection below may run InitCommandCollection.
            ' That routine reads Connection and would otherwise create a settings-based connection
            ' instead of using this value.
            Me._connection = value
            ' Reading Adapter here also forces InitAdapter, so the adapter exists after any
            ' assignment. Each command the adapter already has is moved to the new connection.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Points every command in the collection at the new connection, skipping empty slots.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    Me.CommandCollection(i).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' The command array and its parameter are built on the first read only.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        ' Fill names an unnamed result set "Table" by default, so this mapping sends the query
        ' result into the dataset's CLIENTS table. Each column keeps its own name.
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "CLIENTS"
        tableMapping.ColumnMappings.Add("AccountNo", "AccountNo")
        tableMapping.ColumnMappings.Add("Surname", "Surname")
        tableMapping.ColumnMappings.Add("Forename", "Forename")
        tableMapping.ColumnMappings.Add("Contact", "Contact")
        tableMapping.ColumnMappings.Add("Address1", "Address1")
        tableMapping.ColumnMappings.Add("Address2", "Address2")
        tableMapping.ColumnMappings.Add("Address3", "Address3")
        tableMapping.ColumnMappings.Add("Address4", "Address4")
        tableMapping.ColumnMappings.Add("PhoneHome", "PhoneHome")
        tableMapping.ColumnMappings.Add("PhoneWork", "PhoneWork")
        tableMapping.ColumnMappings.Add("Mobile", "Mobile")
        tableMapping.ColumnMappings.Add("Fax", "Fax")
        tableMapping.ColumnMappings.Add("Email", "Email")
        tableMapping.ColumnMappings.Add("FeeEarner", "FeeEarner")
        tableMapping.ColumnMappings.Add("ClientType", "ClientType")
        tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
        tableMapping.ColumnMappings.Add("Comments", "Comments")
        tableMapping.ColumnMappings.Add("Archived", "Archived")
        tableMapping.ColumnMappings.Add("Field1", "Field1")
        tableMapping.ColumnMappings.Add("Field2", "Field2")
        tableMapping.ColumnMappings.Add("Field3", "Field3")
        tableMapping.ColumnMappings.Add("Field4", "Field4")
        tableMapping.ColumnMappings.Add("Field5", "Field5")
        tableMapping.ColumnMappings.Add("Field6", "Field6")
        tableMapping.ColumnMappings.Add("Field7", "Field7")
        tableMapping.ColumnMappings.Add("Field8", "Field8")
        tableMapping.ColumnMappings.Add("Field9", "Field9")
        tableMapping.ColumnMappings.Add("Field10", "Field10")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' Only the connection string is set here. SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it again afterwards.
        Me._connection.ConnectionString = My.MySettings.Default.PribetiaConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitCommandCollection()
        ' An upper bound of 0 gives an array of exactly one command.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        ' The LEFT OUTER JOIN keeps clients that have no CLIENTEXTRADETAILS row; for them, Field1
        ' to Field10 arrive as DBNull. The WHERE clause turns @ArchivedStatus into a filter: 'U'
        ' returns rows with Archived = 0, 'A' rows with Archived = 1, and 'L' every row. Any other
        ' value matches no branch and returns no rows. For example, 'A' over clients archived 0, 1
        ' and 1 yields the last two.
        Me._commandCollection(0).CommandText = "SELECT     CLIENTS.AccountNo, CLIENTS.Surname, CLIENTS.Forename, CLIENTS.Contact, CLIENTS.Address1, CLIENTS.Address2, CLIENTS.Address3, " & vbCrLf & _
            "                      CLIENTS.Address4, CLIENTS.PhoneHome, CLIENTS.PhoneWork, CLIENTS.Mobile, CLIENTS.Fax, CLIENTS.Email, CLIENTS.FeeEarner, " & vbCrLf & _
            "                      CLIENTS.ClientType, CLIENTS.CreateDate, CLIENTS.Comments, CLIENTS.Archived," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field1," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field2," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field3," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field4," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field5," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field6," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field7," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field8," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field9," & vbCrLf & _
            "CLIENTEXTRADETAILS.Field10" & vbCrLf & _
            vbCrLf & _
            "FROM         CLIENTS LEFT OUTER JOIN" & vbCrLf & _
            "                      CLIENTEXTRADETAILS ON CLIENTS.AccountNo = CLIENTEXTRADETAILS.AccountNo" & vbCrLf & _
            "WHERE     ([Archived] = 0 AND @ArchivedStatus = 'U') OR" & vbCrLf & _
            "                      ([Archived] = 1 AND @ArchivedStatus = 'A') OR" & vbCrLf & _
            "                      (@ArchivedStatus = 'L')"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        ' Input VarChar parameter of size 1024 that carries the status code; the fill methods set
        ' its value on each call.
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArchivedStatus", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overridable Overloads Function FillByArchivedStatus(ByVal dataTable As ClientDataSet1.CLIENTSDataTable, ByVal ArchivedStatus As String) As Integer
        ' The select command is assigned on every call, since InitAdapter gives the adapter none.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' A null status is rejected before the query runs, while an empty string passes through to
        ' the query.
        If (ArchivedStatus Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ArchivedStatus")
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArchivedStatus, String)
        End If
        ' With ClearBeforeFill set to False, the new rows are added to whatever the table already
        ' holds.
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        ' The result is the count Fill reports for rows added or refreshed in the table.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overridable Overloads Function GetData(ByVal ArchivedStatus As String) As ClientDataSet1.CLIENTSDataTable
        ' Runs the same query as FillByArchivedStatus but always into a new table, so
        ' ClearBeforeFill does not apply and the row count from Fill is dropped.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (ArchivedStatus Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ArchivedStatus")
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ArchivedStatus, String)
        End If
        Dim dataTable As ClientDataSet1.CLIENTSDataTable = New ClientDataSet1.CLIENTSDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class
End Namespace
