''' <summary>
''' A payment to a supplier (s3rdParty) from a bank code. The split strings carry the invoices
''' the payment is allocated to when it is added. Load keeps _save copies, so SaveEdit sends only
''' what changed.
''' </summary>
Public Class clsPurchasePayment

#Region "Variables"
    Public lTransNo As Long
    Public sRefNo As String
    Public dTransDate As Date
    Public sBankCode As String
    Public s3rdParty As String
    Public bIncludeInReturn As Boolean
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public fAmount As Double
    Public fDiscAmount As Double
    Public fTotalAmount As Double
    Public fAllocate As Double
    Public sAllocInvNoSplit As String
    Public sAllocAmountSplit As String

    Public fAmount_save As Double
    Public sRefNo_save As String
    Public dTransDate_save As Date
    Public sDetail1_save As String
    Public s3rdParty_save As String
    Public bIncludeInReturn_save As Boolean
#End Region

#Region "Constructors"
    Sub New()

    End Sub

    Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        Dim bLoad As Boolean = Me.Load
    End Sub
#End Region

#Region "Methods"
    Function Save() As Boolean
        Return DataAccess.dbPurchasePaymentAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        Return DataAccess.dbPurchasePaymentEdit(Me)
    End Function

    Function Load() As Boolean
        Dim bLoad As Boolean = DataAccess.dbPurchasePaymentLoad(Me)

        Me.fAmount_save = Me.fAmount
        Me.sRefNo_save = Me.sRefNo
        Me.dTransDate_save = Me.dTransDate
        Me.sDetail1_save = Me.sDetail1
        Me.s3rdParty_save = Me.s3rdParty
        Me.bIncludeInReturn_save = Me.bIncludeInReturn

        Return bLoad
    End Function

    Function CanEdit() As Boolean
        Return DataAccess.dbValidatePurchasePaymentEdit(lTransNo)
    End Function
#End Region

End Class
