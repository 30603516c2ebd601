''' <summary>
''' Represents one selectable line of a direct bill: tick state, date, detail, type, amount to bill,
''' VAT code and amount, total, disbursement number and write-off data. Each property wraps a
''' private field and does no work, so the constructors can assign either the property or the field
''' with the same effect. Neither constructor sets lDisbNo, bDisbWriteOff or sDisbWOAcc, so these
''' stay 0, False and Nothing until they are assigned.
''' </summary>
Public Class clsDirectBillingItem
    Private pbTicked As Boolean
    Private pdItemDate As DateTime
    Private psDetail As String
    Private psType As String
    Private pfAmtToBill As Double
    Private psVatCode As String
    Private pfVatAmt As Double
    Private pfTotal As Double
    Private plDisbNo As Long
    Private pbDisbWriteOff As Boolean
    Private psDisbWOAcc As String
    ''' <summary>
    ''' A public field rather than a property, so property-based data binding such as DataGridView
    ''' columns does not pick it up. Only the nine-argument constructor sets it, and the other
    ''' constructors leave it at 0.
    ''' </summary>
    Public fOriginalAmt As Double

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Stores fTotal exactly as passed and does not derive it from the amount and VAT. For example,
    ''' AmtToBill 100 with VatAmt 20 keeps Total 120 only if the caller passes 120.
    ''' </summary>
    Public Sub New(ByVal Ticked As Boolean, _
                   ByVal ItemDate As DateTime, _
                   ByVal Detail As String, _
                   ByVal Type As String, _
                   ByVal AmtToBill As Double, _
                   ByVal VatCode As String, _
                   ByVal VatAmt As Double, _
                   ByVal Total As Double)
        bTicked = Ticked
        dItemDate = ItemDate
        sDetail = Detail
        sType = Type
        fAmtToBill = AmtToBill
        psVatCode = VatCode
        pfVatAmt = VatAmt
        pfTotal = Total
    End Sub

    ''' <summary>
    ''' Same as the constructor above, except that it also records the amount before any change as
    ''' fOriginalAmt.
    ''' </summary>
    Public Sub New(ByVal Ticked As Boolean, _
                   ByVal ItemDate As DateTime, _
                   ByVal Detail As String, _
                   ByVal Type As String, _
                   ByVal OriginalAmt As Double, _
                   ByVal AmtToBill As Double, _
                   ByVal VatCode As String, _
                   ByVal VatAmt As Double, _
                   ByVal Total As Double)
        bTicked = Ticked
        dItemDate = ItemDate
        sDetail = Detail
        sType = Type
        fAmtToBill = AmtToBill
        psVatCode = VatCode
        pfVatAmt = VatAmt
        pfTotal = Total
        fOriginalAmt = OriginalAmt
    End Sub

    Public Property bTicked() As Boolean
        Get
            bTicked = pbTicked
        End Get
        Set(ByVal value As Boolean)
            pbTicked = value
        End Set
    End Property

    Public Property dItemDate() As DateTime
        Get
            dItemDate = pdItemDate
        End Get
        Set(ByVal value As DateTime)
            pdItemDate = value
        End Set
    End Property

    Public Property sDetail() As String
        Get
            sDetail = psDetail
        End Get
        Set(ByVal value As String)
            psDetail = value
        End Set
    End Property

    Public Property sType() As String
        Get
            sType = psType
        End Get
        Set(ByVal value As String)
            psType = value
        End Set
    End Property

    Public Property fAmtToBill() As Double
        Get
            fAmtToBill = pfAmtToBill
        End Get
        Set(ByVal value As Double)
            pfAmtToBill = value
        End Set
    End Property

    Public Property sVatCode() As String
        Get
            sVatCode = psVatCode
        End Get
        Set(ByVal value As String)
            psVatCode = value
        End Set
    End Property

    Public Property fVatAmt() As Double
        Get
            fVatAmt = pfVatAmt
        End Get
        Set(ByVal value As Double)
            pfVatAmt = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in the class keeps this equal to fAmtToBill plus fVatAmt, so editing either one
    ''' leaves the total unchanged until it is set again.
    ''' </summary>
    Public Property fTotal() As Double
        Get
            fTotal = pfTotal
        End Get
        Set(ByVal value As Double)
            pfTotal = value
        End Set
    End Property

    ''' <summary>
    ''' Set only through this property, because no constructor takes a disbursement number.
    ''' </summary>
    Public Property lDisbNo() As Long
        Get
            lDisbNo = plDisbNo
        End Get
        Set(ByVal value As Long)
            plDisbNo = value
        End Set
    End Property

    Public Property bDisbWriteOff() As Boolean
        Get
            bDisbWriteOff = pbDisbWriteOff
        End Get
        Set(ByVal value As Boolean)
            pbDisbWriteOff = value
        End Set
    End Property

    Public Property sDisbWOAcc() As String
        Get
            sDisbWOAcc = psDisbWOAcc
        End Get
        Set(ByVal value As String)
            psDisbWOAcc = value
        End Set
    End Property


End Class
