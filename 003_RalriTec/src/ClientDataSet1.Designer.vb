'''<summary>
'''Represents a strongly typed in-memory cache of data: the CLIENTS table with the client extra detail fields, as ClientDataSet1TableAdapters.CLIENTSTableAdapter fills it.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ClientDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ClientDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableCLIENTS As CLIENTSDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "ClientDataSet1"
        Me.tableCLIENTS = New CLIENTSDataTable()
        MyBase.Tables.Add(Me.tableCLIENTS)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENTS() As CLIENTSDataTable
        Get
            Return Me.tableCLIENTS
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CLIENTSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("CLIENTS")
            Me.Columns.Add("AccountNo", GetType(String))
            Me.Columns.Add("Surname", GetType(String))
            Me.Columns.Add("Forename", GetType(String))
            Me.Columns.Add("Contact", GetType(String))
            Me.Columns.Add("Address1", GetType(String))
            Me.Columns.Add("Address2", GetType(String))
            Me.Columns.Add("Address3", GetType(String))
            Me.Columns.Add("Address4", GetType(String))
            Me.Columns.Add("PhoneHome", GetType(String))
            Me.Columns.Add("PhoneWork", GetType(String))
            Me.Columns.Add("Mobile", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("Email", GetType(String))
            Me.Columns.Add("FeeEarner", GetType(String))
            Me.Columns.Add("ClientType", GetType(String))
            Me.Columns.Add("CreateDate", GetType(Date))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("Archived", GetType(Boolean))
            Me.Columns.Add("Field1", GetType(String))
            Me.Columns.Add("Field2", GetType(String))
            Me.Columns.Add("Field3", GetType(String))
            Me.Columns.Add("Field4", GetType(String))
            Me.Columns.Add("Field5", GetType(String))
            Me.Columns.Add("Field6", GetType(String))
            Me.Columns.Add("Field7", GetType(String))
            Me.Columns.Add("Field8", GetType(String))
            Me.Columns.Add("Field9", GetType(String))
            Me.Columns.Add("Field10", GetType(String))
        End Sub
    End Class
End Class
