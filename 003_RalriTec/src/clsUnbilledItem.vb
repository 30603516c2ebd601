''' <summary>
''' Represents one unbilled item offered for billing, with a bTicked selection flag, its own amount
''' and an amount to bill, plus VAT code and rate and public disbursement write-off fields. The
''' parameterless constructor leaves every field at its default. The other constructor sets the
''' eight item values through the properties but leaves bTicked False and the three disbursement
''' fields unset. Each property only stores and returns its backing field, so nothing checks that
''' fAmtToBill stays within fAmount or that fVatRate matches sVatCode.
''' </summary>
Public Class clsUnbilledItem
    Private pbTicked As Boolean
    Private plNumber As Long
    Private pdItemDate As Date
    Private psDetail As String
    Private psType As String
    Private pfAmount As Double
    Private pfAmtToBill As Double
    Private psVatCode As String
    Private pfVatRate As Double
    Public lDisbNo As Long
    Public bDisbWriteOff As Boolean
    Public sDisbWOAcc As String

    Public Sub New()

    End Sub

    Public Sub New(ByVal lNumber As Long, ByVal dItemDate As Date, ByVal sDetail As String, ByVal sType As String, ByVal fAmount As Double, ByVal fAmtToBill As Double, ByVal sVatCode As String, ByVal fVatRate As Double)
        Me.lNumber = lNumber
        Me.dItemDate = dItemDate
        Me.sDetail = sDetail
        Me.sType = sType
        Me.fAmount = fAmount
        Me.fAmtToBill = fAmtToBill
        Me.sVatCode = sVatCode
        Me.fVatRate = fVatRate
    End Sub

    Public Property bTicked() As Boolean
        Get
            Return pbTicked
        End Get
        Set(ByVal value As Boolean)
            pbTicked = value
        End Set
    End Property

    Public Property lNumber() As Long
        Get
            Return plNumber
        End Get
        Set(ByVal value As Long)
            plNumber = value
        End Set
    End Property

    Public Property dItemDate() As Date
        Get
            Return pdItemDate
        End Get
        Set(ByVal value As Date)
            pdItemDate = value
        End Set
    End Property

    Public Property sDetail() As String
        Get
            Return psDetail
        End Get
        Set(ByVal value As String)
            psDetail = value
        End Set
    End Property

    Public Property sType() As String
        Get
            Return psType
        End Get
        Set(ByVal value As String)
            psType = value
        End Set
    End Property

    Public Property fAmount() As Double
        Get
            Return pfAmount
        End Get
        Set(ByVal value As Double)
            pfAmount = value
        End Set
    End Property

    Public Property fAmtToBill() As Double
        Get
            Return pfAmtToBill
        End Get
        Set(ByVal value As Double)
            pfAmtToBill = value
        End Set
    End Property

    Public Property sVatCode() As String
        Get
            Return psVatCode
        End Get
        Set(ByVal value As String)
            psVatCode = value
        End Set
    End Property

    Public Property fVatRate() As Double
        Get
            Return pfVatRate
        End Get
        Set(ByVal value As Double)
            pfVatRate = value
        End Set
    End Property

End Class
