'''<summary>
'''Represents a strongly typed in-memory cache of data: the CLIENTEXTRADETAILS table as PribetiaDataSet9TableAdapters.CLIENTEXTRADETAILSTableAdapter fills it.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PribetiaDataSet9"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PribetiaDataSet9
    Inherits Global.System.Data.DataSet
    
    Private tableCLIENTEXTRADETAILS As CLIENTEXTRADETAILSDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "PribetiaDataSet9"
        Me.tableCLIENTEXTRADETAILS = New CLIENTEXTRADETAILSDataTable()
        MyBase.Tables.Add(Me.tableCLIENTEXTRADETAILS)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENTEXTRADETAILS() As CLIENTEXTRADETAILSDataTable
        Get
            Return Me.tableCLIENTEXTRADETAILS
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CLIENTEXTRADETAILSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("CLIENTEXTRADETAILS")
            Me.Columns.Add("AccountNo", GetType(String))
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
