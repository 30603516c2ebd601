'''<summary>
'''Represents a strongly typed in-memory cache of data: the SplitClientMatter table that a client/matter split lookup builds row by row.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SplitClientMatter"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SplitClientMatter
    Inherits Global.System.Data.DataSet
    
    Private tableSplitClientMatter As SplitClientMatterDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "SplitClientMatter"
        Me.tableSplitClientMatter = New SplitClientMatterDataTable()
        MyBase.Tables.Add(Me.tableSplitClientMatter)
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SplitClientMatter() As SplitClientMatterDataTable
        Get
            Return Me.tableSplitClientMatter
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SplitClientMatterDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("SplitClientMatter")
            Me.Columns.Add("Client", GetType(String))
            Me.Columns.Add("Matter", GetType(String))
            Me.Columns.Add("Amount", GetType(Double))
        End Sub
    End Class
End Class
