''' <summary>
''' Holds one cash receipts invoice. Some members are properties over private fields and the rest
''' are public fields, covering the detail lines, bank and cheque, amounts, VAT, analysis codes and
''' their split strings. fUnallocated is not stored but worked out on each read as fTotalAmount
''' minus fAllocate, so a total of 500 with 320 allocated gives 180. Constructing the object with a
''' transaction number sets that number and then calls Load. Load copies the amount, reference, date
''' and the five detail lines into the matching _save fields, keeping a snapshot of those values as
''' they stood when it ran.
''' </summary>
Public Class clsCashReceiptsInvoice
    Private plTransNo As Long
    Private pdTransDate As Date
    Private psRefNo As String
    Private ps3rdParty As String
    Private psDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public bIsPaid As Boolean
    Public bIncludeInReturn As Boolean
    Public sBankCode As String
    Public sChequeNo As String
    Public fAmount As Double
    Public fDiscAmount As Double
    Public sNominalCode As String
    Public fVatAmount As Double
    Private pfTotalAmount As Double
    Private pfAllocate As Double
    Private pfAmountToAllocate As Double
    Public sAnalysisCode As String
    Public bAnalysisIsSplit As Boolean
    Public sAnalysisCodeSplit As String
    Public sAnalysisAmountSplit As String
    Public sVatCode As String
    Public bVatIsSplit As Boolean
    Public sVatCodeSplit As String
    Public sVatAmountSplit As String

    Public fAmount_save As Double
    Public sRefNo_save As String
    Public dTransDate_save As Date
    Public sDetail1_save As String
    Public sDetail2_save As String
    Public sDetail3_save As String
    Public sDetail4_save As String
    Public sDetail5_save As String

    Property lTransNo() As Long
        Get
            Return plTransNo
        End Get
        Set(ByVal value As Long)
            plTransNo = value
        End Set
    End Property

    Property dTransDate() As Date
        Get
            Return pdTransDate
        End Get
        Set(ByVal value As Date)
            pdTransDate = value
        End Set
    End Property

    Property sRefNo() As String
        Get
            Return psRefNo
        End Get
        Set(ByVal value As String)
            psRefNo = value
        End Set
    End Property

    Property s3rdParty() As String
        Get
            Return ps3rdParty
        End Get
        Set(ByVal value As String)
            ps3rdParty = value
        End Set
    End Property

    Property sDetail1() As String
        Get
            Return psDetail1
        End Get
        Set(ByVal value As String)
            psDetail1 = value
        End Set
    End Property

    Property fTotalAmount() As Double
        Get
            Return pfTotalAmount
        End Get
        Set(ByVal value As Double)
            pfTotalAmount = value
        End Set
    End Property

    Property fAllocate() As Double
        Get
            Return pfAllocate
        End Get
        Set(ByVal value As Double)
            pfAllocate = value
        End Set
    End Property

    ReadOnly Property fUnallocated() As Double
        Get
            Return pfTotalAmount - pfAllocate
        End Get
    End Property

    Property fAmountToAllocate() As Double
        Get
            Return pfAmountToAllocate
        End Get
        Set(ByVal value As Double)
            pfAmountToAllocate = value
        End Set
    End Property

    Sub New()

    End Sub
    Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        Dim bLoad As Boolean = Me.Load
    End Sub

    Function Save() As Boolean

    End Function

    Function SaveEdit() As Boolean

    End Function

    Function Load() As Boolean

        Me.fAmount_save = Me.fAmount
        Me.sRefNo_save = Me.sRefNo
        Me.dTransDate_save = Me.dTransDate
        Me.sDetail1_save = Me.sDetail1
        Me.sDetail2_save = Me.sDetail2
        Me.sDetail3_save = Me.sDetail3
        Me.sDetail4_save = Me.sDetail4
        Me.sDetail5_save = Me.sDetail5

    End Function

End Class
