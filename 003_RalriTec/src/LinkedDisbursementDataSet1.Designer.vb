Option Strict Off
Option Explicit On

'''<summary>
'''Strongly typed DataSet holding the DISBURSEMENTS table filled by LinkedDisbursementDataSet1TableAdapters.DISBURSEMENTSTableAdapter.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlRootAttribute("LinkedDisbursementDataSet1"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class LinkedDisbursementDataSet1
    Inherits Global.System.Data.DataSet

    Private tableDISBURSEMENTS As DISBURSEMENTSDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.DataSetName = "LinkedDisbursementDataSet1"
        Me.tableDISBURSEMENTS = New DISBURSEMENTSDataTable()
        MyBase.Tables.Add(Me.tableDISBURSEMENTS)
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DISBURSEMENTS() As DISBURSEMENTSDataTable
        Get
            Return Me.tableDISBURSEMENTS
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class DISBURSEMENTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DISBURSEMENTSRow)

        Private columnNumber As Global.System.Data.DataColumn
        Private columnRefNo As Global.System.Data.DataColumn
        Private columnDate As Global.System.Data.DataColumn
        Private columnAccNo As Global.System.Data.DataColumn
        Private columnMatterNo As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSuppCode As Global.System.Data.DataColumn
        Private columnNomCode As Global.System.Data.DataColumn
        Private columnLogCode As Global.System.Data.DataColumn
        Private columnOutlay As Global.System.Data.DataColumn
        Private columnVat As Global.System.Data.DataColumn
        Private columnAmount As Global.System.Data.DataColumn
        Private columnVatAmount As Global.System.Data.DataColumn
        Private columnTotalAmount As Global.System.Data.DataColumn
        Private columnDetail1 As Global.System.Data.DataColumn
        Private columnDetail2 As Global.System.Data.DataColumn
        Private columnDetail3 As Global.System.Data.DataColumn
        Private columnDetail4 As Global.System.Data.DataColumn
        Private columnDetail5 As Global.System.Data.DataColumn
        Private columnBilled As Global.System.Data.DataColumn
        Private columnInvoice As Global.System.Data.DataColumn
        Private columnType As Global.System.Data.DataColumn
        Private columnChequeNo As Global.System.Data.DataColumn
        Private columnForeignCurr As Global.System.Data.DataColumn
        Private columnForeignAmt As Global.System.Data.DataColumn
        Private columnForeignVat As Global.System.Data.DataColumn
        Private columnForeignTotal As Global.System.Data.DataColumn
        Private columnTransID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "DISBURSEMENTS"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MatterNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatterNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SuppCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuppCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NomCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OutlayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutlay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VatAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVatAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Detail1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Detail2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Detail3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Detail4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Detail5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilled
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ChequeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChequeNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ForeignCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignCurr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ForeignAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ForeignVatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignVat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ForeignTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TransIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate)
            Me.columnAccNo = New Global.System.Data.DataColumn("AccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccNo)
            Me.columnMatterNo = New Global.System.Data.DataColumn("MatterNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatterNo)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSuppCode = New Global.System.Data.DataColumn("SuppCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppCode)
            Me.columnNomCode = New Global.System.Data.DataColumn("NomCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomCode)
            Me.columnLogCode = New Global.System.Data.DataColumn("LogCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogCode)
            Me.columnOutlay = New Global.System.Data.DataColumn("Outlay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutlay)
            Me.columnVat = New Global.System.Data.DataColumn("Vat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVat)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnVatAmount = New Global.System.Data.DataColumn("VatAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatAmount)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnDetail1 = New Global.System.Data.DataColumn("Detail1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail1)
            Me.columnDetail2 = New Global.System.Data.DataColumn("Detail2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail2)
            Me.columnDetail3 = New Global.System.Data.DataColumn("Detail3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail3)
            Me.columnDetail4 = New Global.System.Data.DataColumn("Detail4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail4)
            Me.columnDetail5 = New Global.System.Data.DataColumn("Detail5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail5)
            Me.columnBilled = New Global.System.Data.DataColumn("Billed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilled)
            Me.columnInvoice = New Global.System.Data.DataColumn("Invoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnChequeNo = New Global.System.Data.DataColumn("ChequeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeNo)
            Me.columnForeignCurr = New Global.System.Data.DataColumn("ForeignCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignCurr)
            Me.columnForeignAmt = New Global.System.Data.DataColumn("ForeignAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignAmt)
            Me.columnForeignVat = New Global.System.Data.DataColumn("ForeignVat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignVat)
            Me.columnForeignTotal = New Global.System.Data.DataColumn("ForeignTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTotal)
            Me.columnTransID = New Global.System.Data.DataColumn("TransID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransID)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DISBURSEMENTSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DISBURSEMENTSRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DISBURSEMENTSRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
