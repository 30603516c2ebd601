''' <summary>
''' Holds the settings for one report's parameter screen as public fields, which Load fills from the
''' data layer using lID. Most filters follow one pattern: a bShow flag, one or two captions, and
''' either a chosen value or a From/To pair. The New(lID) constructor sets the ID before calling
''' Load, so the ID is already on the object handed to the loader. The empty constructor leaves
''' every field at its type default.
''' </summary>
Public Class clsReportParameters

#Region "Variables"
    ''' <summary>
    ''' Set by the ID constructor before Load runs.
    ''' </summary>
    Public lID As Long
    Public lInvoiceNo As Long
    Public sReportFullFilename As String

    Public sReportFileName As String
    Public sReportName As String
    ''' <summary>
    ''' Typed by an enumeration declared on frmReports.
    ''' </summary>
    Public iPreProcess As frmReports.enumREPORTPREPROCESS
    Public sReportCaption As String
    Public bShowDateRange As Boolean
    Public sFromDateCaption As String
    Public sToDateCaption As String
    Public bHideFromDate As Boolean
    ''' <summary>
    ''' Date fields hold the earliest Date value until they are set.
    ''' </summary>
    Public dFrom As Date
    Public dTo As Date
    Public bShowFeeEarnerSelection As Boolean
    Public sFeeEarnerCaption As String
    Public sFeeEarner As String
    Public bShowSortBy As Boolean
    Public sSortBy1Caption As String
    Public sSortBy2Caption As String
    Public sSortBy3Caption As String
    ''' <summary>
    ''' Sort fields pair by digit: sSortBy1Caption goes with sSortBy1Expression, and so on for 2 and
    ''' 3.
    ''' </summary>
    Public sSortBy1Expression As String
    Public sSortBy2Expression As String
    Public sSortBy3Expression As String
    Public iSortBy As Integer
    Public iSortByDefault As Integer
    Public bShowGroupBy As Boolean
    Public sGroupBy1Caption As String
    Public sGroupBy2Caption As String
    Public sGroupByRedirect As String
    Public iGroupBy As Integer
    Public bShowClientTypeSelection As Boolean
    Public sClientTypeCaption As String
    Public sClientType As String
    Public bShowMatterTypeSelection As Boolean
    Public sMatterTypeCaption As String
    Public sMatterType As String
    Public bShowMatterSubTypeSelection As Boolean
    Public sMatterSubTypeCaption As String
    Public sMatterSubType As String
    Public bShowClientRange As Boolean
    Public sFromClientCaption As String
    Public sToClientCaption As String
    Public sFromClient As String
    Public sToClient As String
    Public bShowMatterRange As Boolean
    Public sFromMatterCaption As String
    Public sToMatterCaption As String
    Public sFromMatter As String
    Public sToMatter As String
    Public bShowCheck1 As Boolean
    Public sCheck1Caption As String
    Public bCheck1Value As Boolean
    Public bShowCheck2 As Boolean
    Public sCheck2Caption As String
    Public bCheck2Value As Boolean
    Public bShowCheck3 As Boolean
    Public sCheck3Caption As String
    Public bCheck3Value As Boolean
    ''' <summary>
    ''' The seven redirect fields are named after every non-empty combination of the check numbers
    ''' 1, 2 and 3; nothing in this class chooses among them.
    ''' </summary>
    Public sCheck1Redirect As String
    Public sCheck2Redirect As String
    Public sCheck3Redirect As String
    Public sCheck12Redirect As String
    Public sCheck23Redirect As String
    Public sCheck13Redirect As String
    Public sCheck123Redirect As String
    Public bShowFeeEarnerRange As Boolean
    Public sFromFeeEarnerCaption As String
    Public sToFeeEarnerCaption As String
    Public sFromFeeEarner As String
    Public sToFeeEarner As String
    Public bShowAmountRange As Boolean
    Public sFromAmountCaption As String
    Public sToAmountCaption As String
    ''' <summary>
    ''' The amount bounds are Double, so both start at 0 rather than empty.
    ''' </summary>
    Public fFromAmount As Double
    Public fToAmount As Double
    Public bHideFromAmount As Boolean
    Public bShowStaffRange As Boolean
    Public sFromStaffCaption As String
    Public sToStaffCaption As String
    Public sFromStaff As String
    Public sToStaff As String
    Public bShowStaffSelection As Boolean
    Public sStaffCaption As String
    Public sStaff As String
    Public bShowRefRange As Boolean
    Public sFromRefCaption As String
    Public sToRefCaption As String
    Public sFromRef As String
    Public sToRef As String
    Public bShowOutlayAnalysisSelection As Boolean
    Public sOutlayAnalysisCaption As String
    Public sOutlayAnalysis As String
    Public bShowBankAccountSelection As Boolean
    Public sBankAccountCaption As String
    Public sBankAccount As String
    Public bShowSupplierRange As Boolean
    Public sFromSupplierCaption As String
    Public sToSupplierCaption As String
    Public sFromSupplier As String
    Public sToSupplier As String
    Public bShowNominalCategorySelection As Boolean
    Public sNominalCategoryCaption As String
    Public sNominalCategory As String
    Public bShowSupplierSelection As Boolean
    Public sSupplierCaption As String
    Public sSupplier As String
    Public bShowNominalSelection As Boolean
    Public sNominalCaption As String
    Public sNominal As String
    Public sNominalDefault As String
    Public bShowTransNoRange As Boolean
    Public sFromTransNoCaption As String
    Public sToTransNoCaption As String
    ''' <summary>
    ''' The transaction number bounds are Long and default to 0.
    ''' </summary>
    Public lFromTransNo As Long
    Public lToTransNo As Long
    Public bShowBudgetMthNo As Boolean
    Public sBudgetMthNoCaption As String
    Public iBudgetMthNo As Integer
    Public bShowYEPractice As Boolean
    Public sYEPracticeCaption As String
    Public dYEPractice As Date
    Public bShowCutoffLimit As Boolean
    Public sCutoffLimitCaption As String
    Public fCutoffLimit As Double
    ''' <summary>
    ''' Each of the three radio groups has a heading, three captions, a default and a current
    ''' integer, all Nothing or 0 until loaded.
    ''' </summary>
    Public bShowRad1 As Boolean
    Public sRad1Heading As String
    Public sRad1Caption1 As String
    Public sRad1Caption2 As String
    Public sRad1Caption3 As String
    Public iRad1Default As Integer
    Public iRad1 As Integer
    Public bShowRad2 As Boolean
    Public sRad2Heading As String
    Public sRad2Caption1 As String
    Public sRad2Caption2 As String
    Public sRad2Caption3 As String
    Public iRad2Default As Integer
    Public iRad2 As Integer
    Public bShowRad3 As Boolean
    Public sRad3Heading As String
    Public sRad3Caption1 As String
    Public sRad3Caption2 As String
    Public sRad3Caption3 As String
    Public iRad3Default As Integer
    Public iRad3 As Integer
    Public bCheck1Default As Boolean
    Public bCheck2Default As Boolean
    Public bCheck3Default As Boolean
    Public bShowClientExtraDetails As Boolean
    Public bShowMatterExtraDetails As Boolean
    Public iExtraDetailFieldID As Integer
    Public sExtraDetailFieldType As String

    'Added for linking transaction reporting
    Public bShowNominalRange As Boolean
    Public sFromNominalCaption As String
    Public sToNominalCaption As String
    Public sFromNominal As String
    Public sToNominal As String
    Public lGroupSessionID As Long
    Public sOrderType As String

#End Region 'Variables

#Region "Constructors"
    ''' <summary>
    ''' Leaves strings Nothing, flags False and numbers 0, so the object stays empty until its
    ''' fields are set or Load is called.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal lID As Long)
        Me.lID = lID
        ' The Boolean from Load is dropped, so this constructor gives no sign of a failed load.
        Call Load()
    End Sub
#End Region 'Constructors

#Region "Functions"
    Public Function Load() As Boolean
        ' Returns whatever the data layer reports; this class does no checking of its own.
        Return DataAccess.dbReportLoad(Me)
    End Function
#End Region 'Functions

End Class
