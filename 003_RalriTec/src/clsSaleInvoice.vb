''' <summary>
''' Carries one sales invoice for allocation work: its internal number, client, matter, date,
''' invoice number text, total and three allocation amounts. Each property simply reads or writes
''' its private field with no checks, so nothing here keeps Allocated or the pending amounts within
''' TotalAmount.
''' </summary>
Public Class clsSaleInvoice

    ''' <summary>
    ''' The numeric Number is kept apart from the text InvoiceNo; the two are not linked here.
    ''' </summary>
    Private lNumber As Long
    Private sClient As String
    Private sMatter As String
    Private dTransDate As Date
    Private sInvoiceNo As String
    Private fTotalAmount As Double
    Private fAllocated As Double
    Private fAmountToAllocate As Double
    Private fAmountToDeAllocate As Double

    ''' <summary>
    ''' Fields start at their defaults: amounts at 0 and strings at Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property Number() As Long
        Get
            Return (lNumber)
        End Get
        Set(ByVal value As Long)
            lNumber = value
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

    Public Property InvoiceNo() As String
        Get
            Return (sInvoiceNo)
        End Get
        Set(ByVal value As String)
            sInvoiceNo = value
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
    ''' AmountToAllocate and AmountToDeAllocate are independent fields; setting one leaves the other
    ''' as it was.
    ''' </summary>
    Public Property AmountToAllocate() As Double
        Get
            Return (fAmountToAllocate)
        End Get
        Set(ByVal value As Double)
            fAmountToAllocate = value
        End Set
    End Property

    Public Property AmountToDeAllocate() As Double
        Get
            Return (fAmountToDeAllocate)
        End Get
        Set(ByVal value As Double)
            fAmountToDeAllocate = value
        End Set
    End Property

End Class
