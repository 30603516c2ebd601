'''<summary>
'''Represents a strongly typed in-memory cache of data: the CLIENTADDRESS table as dsClientAddressTableAdapters.CLIENTADDRESSTableAdapter fills it.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClientAddress"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClientAddress
    Inherits Global.System.Data.DataSet
    
    Private tableCLIENTADDRESS As CLIENTADDRESSDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsClientAddress"
        Me.tableCLIENTADDRESS = New CLIENTADDRESSDataTable()
        MyBase.Tables.Add(Me.tableCLIENTADDRESS)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENTADDRESS() As CLIENTADDRESSDataTable
        Get
            Return Me.tableCLIENTADDRESS
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CLIENTADDRESSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("CLIENTADDRESS")
            Me.Columns.Add("ID", GetType(Integer))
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
        End Sub
    End Class
End Class
