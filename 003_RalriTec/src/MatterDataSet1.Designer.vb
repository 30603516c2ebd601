'''<summary>
'''Represents a strongly typed in-memory cache of data: the MATTERS table as MatterDataSet1TableAdapters.MATTERSTableAdapter fills it.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MatterDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MatterDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableMATTERS As MATTERSDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "MatterDataSet1"
        Me.tableMATTERS = New MATTERSDataTable()
        MyBase.Tables.Add(Me.tableMATTERS)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MATTERS() As MATTERSDataTable
        Get
            Return Me.tableMATTERS
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class MATTERSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("MATTERS")
            Me.Columns.Add("AccountNo", GetType(String))
            Me.Columns.Add("MatterNo", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("OurRef", GetType(String))
            Me.Columns.Add("YourRef", GetType(String))
            Me.Columns.Add("Type", GetType(String))
            Me.Columns.Add("SubType", GetType(String))
            Me.Columns.Add("Staff", GetType(String))
            Me.Columns.Add("Current1", GetType(String))
            Me.Columns.Add("Current2", GetType(String))
            Me.Columns.Add("Deposit1", GetType(String))
            Me.Columns.Add("Deposit2", GetType(String))
            Me.Columns.Add("CreateDate", GetType(Date))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("Agreed", GetType(String))
            Me.Columns.Add("Archived", GetType(Boolean))
        End Sub
    End Class
End Class
