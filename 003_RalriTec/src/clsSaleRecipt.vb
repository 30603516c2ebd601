''' <summary>
''' Carries one sales receipt for allocation: invoice number, client, matter, type, date, total,
''' amount already allocated and amount still to allocate. Properties pass values straight to their
''' private fields with no checks and no derived values.
''' </summary>
Public Class clsSaleRecipt

    ''' <summary>
    ''' Here the invoice number is a Long, whereas clsSaleInvoice keeps InvoiceNo as text, so
    ''' matching the two needs a conversion.
    ''' </summary>
    Private lInvoiceNo As Long
    Private sClient As String
    Private sMatter As String
    Private sType As String
    Private dTransDate As Date
    Private fTotalAmount As Double
    Private fAllocated As Double
    Private fAmountToAllocate As Double

    ''' <summary>
    ''' Amounts start at 0 and strings at Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property InvoiceNo() As Long
        Get
            Return (lInvoiceNo)
        End Get
        Set(ByVal value As Long)
            lInvoiceNo = value
        End Set
    End Property

    Public Property Client() As String
        Get
            Return (sClient)
        End Get
        Set(ByVal value As String)
            sClient = value
        End Set
    End Property

    Public Property Matter() As String
        Get
            Return (sMatter)
        End Get
        Set(ByVal value As String)
            sMatter = value
        End Set
    End Property

    ''' <summary>
    ''' Type is free text; no list of allowed values is enforced here.
    ''' </summary>
    Public Property Type() As String
        Get
            Return (sType)
        End Get
        Set(ByVal value As String)
            sType = value
        End Set
    End Property

    Public Property TransDate() As Date
        Get
            Return (dTransDate)
        End Get
        Set(ByVal value As Date)
            dTransDate = value
        End Set
    End Property

    Public Property TotalAmount() As Double
        Get
            Return (fTotalAmount)
        End Get
        Set(ByVal value As Double)
            fTotalAmount = value
        End Set
    End Property

    Public Property Allocated() As Double
        Get
            Return (fAllocated)
        End Get
        Set(ByVal value As Double)
            fAllocated = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike clsSaleInvoice, a receipt has no de-allocation amount.
    ''' </summary>
    Public Property AmountToAllocate() As Double
        Get
            Return (fAmountToAllocate)
        End Get
        Set(ByVal value As Double)
            fAmountToAllocate = value
        End Set
    End Property

End Class
