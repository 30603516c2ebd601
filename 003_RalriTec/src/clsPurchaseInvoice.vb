''' <summary>
''' A purchase invoice from a supplier (s3rdParty). The net amount is analysed to one nominal
''' code or split over several, and the VAT to one VAT code or split over several. Load keeps
''' _save copies, so SaveEdit sends only what changed.
''' </summary>
Public Class clsPurchaseInvoice

#Region "Variables"
    Public lTransNo As Long
    Public sRefNo As String
    Public dTransDate As Date
    Public s3rdParty As String
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public bIsPaid As Boolean
    Public bIncludeInReturn As Boolean
    Public sBankCode As String
    Public sChequeNo As String
    Public fAmount As Double
    Public fVatAmount As Double
    Public fDiscAmount As Double
    Public fTotalAmount As Double
    Public fAllocate As Double
    Public sNominalCode As String
    Public sVatCode As String
    Public sAnalysisCode As String
    Public bAnalysisIsSplit As Boolean
    Public sAnalysisCodeSplit As String
    Public sAnalysisAmountSplit As String
    Public bVatIsSplit As Boolean
    Public sVatCodeSplit As String
    Public sVatAmountSplit As String

    Public fAmount_save As Double
    Public sRefNo_save As String
    Public sDetail1_save As String
    Public sDetail2_save As String
    Public sDetail3_save As String
    Public sDetail4_save As String
    Public sDetail5_save As String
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
        Return DataAccess.dbPurchaseInvoiceAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        Return DataAccess.dbPurchaseInvoiceEdit(Me)
    End Function

    Function Load() As Boolean
        Dim bLoad As Boolean = DataAccess.dbPurchaseInvoiceLoad(Me)
        ' The analysis code is stored as LogCode, which the load reads into sNominalCode.
        If Not bAnalysisIsSplit And (sAnalysisCode = Nothing) Then sAnalysisCode = sNominalCode

        Me.fAmount_save = Me.fAmount
        Me.sRefNo_save = Me.sRefNo
        Me.sDetail1_save = Me.sDetail1
        Me.sDetail2_save = Me.sDetail2
        Me.sDetail3_save = Me.sDetail3
        Me.sDetail4_save = Me.sDetail4
        Me.sDetail5_save = Me.sDetail5

        Return bLoad
    End Function

    Function CanEdit() As Boolean
        Return DataAccess.dbValidatePurchaseInvoiceEdit(lTransNo)
    End Function
#End Region

End Class
