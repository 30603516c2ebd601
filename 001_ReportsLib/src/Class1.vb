''' <summary>
''' Carries report and ledger-card requests as plain objects whose public fields callers fill in
''' before asking for output. clsLedgerCard and clsReport2003 each end in a method that creates a
''' new frmReport and passes the object itself to it (LoadLedgerCard or LoadReport), so the form
''' reads whatever the fields hold at that moment through the same reference. clsReportParameters
''' groups filters by region, each with a bShow flag, caption strings and the chosen value or
''' From/To pair. clsReport2003 keeps a similar set without captions, plus sort, VAT, cut-off and
''' printer settings. clsReports opens a frmHello as soon as it is constructed, and Class1 has no
''' members.
''' </summary>
Public Class Class1

End Class

''' <summary>
''' The constructor fills only session, client, matter, as-at date, format and file name. sScale,
''' sZoom, lGroupSessionID and the four connection fields stay at their defaults (Nothing or 0)
''' until the caller assigns them, which must happen before ShowLedger.
''' </summary>
Public Class clsLedgerCard
    Public sScale As String
    Public sZoom As String
    Public lSessionID As Long
    Public lGroupSessionID As Long
    Public sClient As String
    Public sMatter As String
    Public dAsAt As Date
    Public lFormat As Long
    Public sLedgerCardFullFileName As String
    Public sServer As String
    Public sDatabase As String
    Public sUserID As String
    Public sPassword As String

    ''' <summary>
    ''' Each parameter shadows the field of the same name, so the Me. prefix on the following
    ''' assignments is what stores the arguments rather than reassigning the parameters.
    ''' </summary>
    Public Sub New(ByVal lSessionID As Long, _
                  ByVal sClient As String, _
                  ByVal sMatter As String, _
                  ByVal dAsAt As Date, _
                  ByVal lFormat As Long, _
                  ByVal sLedgerCardFullFileName As String)

        Me.lSessionID = lSessionID
        Me.lFormat = lFormat
        Me.sLedgerCardFullFileName = sLedgerCardFullFileName
        Me.sClient = sClient
        Me.sMatter = sMatter
        Me.dAsAt = dAsAt

    End Sub

    ''' <summary>
    ''' Every call builds a fresh frmReport, so calling it twice gives two independent forms. Both
    ''' receive this same instance, not a copy, so field changes made between calls are seen by
    ''' both.
    ''' </summary>
    Public Sub ShowLedger()
        Dim oLedgerCardForm As New frmReport
        oLedgerCardForm.LoadLedgerCard(Me)

    End Sub
End Class

Public Class clsReports
    ''' <summary>
    ''' The form reference is held by the instance, so the form created in New stays reachable
    ''' through this object for its whole lifetime.
    ''' </summary>
    Private objForm As frmHello

    ''' <summary>
    ''' Opening the form is a side effect of construction. Each New clsReports() creates and shows
    ''' its own frmHello, and nothing else is needed to display it.
    ''' </summary>
    Public Sub New()
        objForm = New frmHello
        objForm.Show()
    End Sub

End Class

''' <summary>
''' Each region follows one pattern: a bShow flag, one caption per value, and the value itself.
''' Single selections have one caption and one string, while ranges have From and To captions and
''' values. Sort and group choices are held as an Integer (iSortBy, iGroupBy) beside two captions.
''' </summary>
Public Class clsReportParameters

#Region "Report details"
    Public sReportFileName As String
    Public sReportName As String
    Public sReportCaption As String
#End Region

#Region "Date Range"
    Public bShowDateRange As Boolean
    Public sFromDateCaption As String
    Public sToDateCaption As String
    Public dFrom As Date
    Public dTo As Date
#End Region

#Region "Fee Earner Selection"
    Public bShowFeeEarnerSelection As Boolean
    Public sFeeEarnerCaption As String
    Public sFeeEarner As String
#End Region

#Region "SortBy"
    Public bShowSortBy As Boolean
    Public sSortBy1Caption As String
    Public sSortBy2Caption As String
    Public iSortBy As Integer
#End Region

#Region "GroupBy"
    Public bShowGroupBy As Boolean
    Public sGroupBy1Caption As String
    Public sGroupBy2Caption As String
    Public iGroupBy As Integer
#End Region

#Region "Client Type Selection"
    Public bShowClientTypeSelection As Boolean
    Public sClientTypeCaption As String
    Public sClientType As String
#End Region

#Region "Matter Type Selection"
    Public bShowMatterTypeSelection As Boolean
    Public sMatterTypeCaption As String
    Public sMatterType As String
#End Region

#Region "MatterSubType Selection"
    Public bShowMatterSubTypeSelection As Boolean
    Public sMatterSubTypeCaption As String
    Public sMatterSubType As String
#End Region

#Region "Client Reference Range"
    Public bShowClientRange As Boolean
    Public sFromClientCaption As String
    Public sToClientCaption As String
    Public sFromClient As String
    Public sToClient As String
#End Region

#Region "Matter Reference Range"
    Public bShowMatterRange As Boolean
    Public sFromMatterCaption As String
    Public sToMatterCaption As String
    Public sFromMatter As String
    Public sToMatter As String
#End Region

#Region "Check1"
    ''' <summary>
    ''' Unlike the other regions, Check1 adds sCheck1Redirect next to its caption and Boolean value.
    ''' </summary>
    Public bShowCheck1 As Boolean
    Public sCheck1Caption As String
    Public sCheck1Redirect As String
    Public bCheck1Value As Boolean
#End Region

#Region "Fee Earner Range"
    Public bShowFeeEarnerRange As Boolean
    Public sFromFeeEarnerCaption As String
    Public sToFeeEarnerCaption As String
    Public sFromFeeEarner As String
    Public sToFeeEarner As String
#End Region

#Region "Transaction/Invoice Ref Range"
    Public bShowRefRange As Boolean
    Public sFromRefCaption As String
    Public sToRefCaption As String
    Public sFromRef As String
    Public sToRef As String
#End Region

#Region "Outlay Analysis Selection"
    Public bShowOutlayAnalysisSelection As Boolean
    Public sOutlayAnalysisCaption As String
    Public sOutlayAnalysis As String
#End Region

#Region "Bank Account Selection"
    Public bShowBankAccountSelection As Boolean
    Public sBankAccountCaption As String
    Public sBankAccount As String
#End Region

#Region "Supplier Range"
    Public bShowSupplierRange As Boolean
    Public sFromSupplierCaption As String
    Public sToSupplierCaption As String
    Public sFromSupplier As String
    Public sToSupplier As String
#End Region

#Region "Nominal Category"
    Public bShowNominalCategorySelection As Boolean
    Public sNominalCategoryCaption As String
    Public sNominalCategory As String
#End Region

    Public Function Load(ByVal sReportFileName As String) As Boolean


    End Function
End Class

''' <summary>
''' Holds the same kinds of filters as clsReportParameters but with no caption strings. It adds
''' transaction number, amount, nominal and staff ranges, three check boxes, a cut-off limit, VAT
''' types, sort expressions and per-account printer settings.
''' </summary>
Public Class clsReport2003

    Public sScale As String
    Public sZoom As String
    Public lGroupSessionID As Long
    Public lInvoiceNo As Long
    Public sReportFullFilename As String
    Public sReportFileName As String
    Public sReportName As String
    Public sReportCaption As String

    ''' <summary>
    ''' If dFrom and dTo are left unset they hold Date.MinValue, and unset Long, Double and Boolean
    ''' fields hold 0 or False.
    ''' </summary>
    Public bShowDateRange As Boolean
    Public dFrom As Date
    Public dTo As Date

    Public bShowRefRange As Boolean
    Public sFromRef As String
    Public sToRef As String

    Public bShowTransNoRange As Boolean
    Public lFromTransNo As Long
    Public lToTransNo As Long

    Public bShowNominalSelection As Boolean
    Public sNominal As String
    Public bShowBankAccountSelection As Boolean
    Public sBankAccount As String
    Public bShowStaffSelection As Boolean
    Public sStaff As String
    Public bShowStaffRange As Boolean
    Public sFromStaff As String
    Public sToStaff As String
    Public bShowClientTypeSelection As Boolean
    Public sClientType As String
    Public bShowMatterTypeSelection As Boolean
    Public sMatterType As String
    Public bShowMatterSubtypeSelection As Boolean
    Public sMatterSubtype As String
    Public bShowFeeEarnerSelection As Boolean
    Public sFeeEarner As String
    Public bShowOutlayAnalysisSelection As Boolean
    Public sOutlayAnalysis As String
    Public bShowFeeEarnerRange As Boolean
    Public sFromFeeEarner As String
    Public sToFeeEarner As String
    Public bShowNominalCatSelection As Boolean
    Public sNominalCat As String
    Public bShowCheck1 As Boolean
    Public bCheck1 As Boolean
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so callers can write bShowCheck2 and still reach this
    ''' field.
    ''' </summary>
    Public bSHowCheck2 As Boolean
    Public bCheck2 As Boolean
    Public bShowCheck3 As Boolean
    Public bCheck3 As Boolean
    ''' <summary>
    ''' This supplier flag lacks the Show prefix used by its neighbours; it is still distinct from
    ''' bShowSupplierRange, which pairs with the From/To supplier fields.
    ''' </summary>
    Public bSupplierSelection As Boolean
    Public sSupplier As String
    Public bShowSupplierRange As Boolean
    Public sFromSupplier As String
    Public sToSupplier As String
    Public bShowClientRange As Boolean
    Public sFromClient As String
    Public sToClient As String
    Public bShowMatterRange As Boolean
    Public sFromMatter As String
    Public sToMatter As String
    Public bShowAmountRange As Boolean
    Public fFromAmount As Double
    Public fToAmount As Double
    Public bShowNominalRange As Boolean
    Public sFromNominal As String
    Public sToNominal As String
    Public bShowCutOffLimit As Boolean

    Public fCutOffLimit As Double
    Public sSalesVatType As String
    Public sPurchasesVatType As String

    Public iSortby As Integer
    Public sSortby1Expression As String
    Public sSortby2Expression As String
    Public sSortby3Expression As String
    Public sSortbyExpression As String
    Public iRad1 As Integer
    Public iRad2 As Integer
    Public iRad3 As Integer

    Public sServer As String
    Public sDatabase As String
    Public sUserID As String
    Public sPassword As String
    Public sOrderType As String

    Public sOfficeAcntPrinterName As String
    Public sClientAcntPrinterName As String
    Public sOfficeAcntPrintPaperSize As String
    Public sClientAcntPrintPaperSize As String

    ''' <summary>
    ''' Only these four printer fields start as String.Empty. Every other String field in the class
    ''' starts as Nothing until assigned.
    ''' </summary>
    Public Sub New()
        sOfficeAcntPrinterName = String.Empty
        sClientAcntPrinterName = String.Empty
        sOfficeAcntPrintPaperSize = String.Empty
        sClientAcntPrintPaperSize = String.Empty
    End Sub

    ''' <summary>
    ''' A new frmReport is made on each call and handed this instance, so every field the report
    ''' needs must be set before calling.
    ''' </summary>
    Public Sub ShowReport()

        Dim oReportForm As New frmReport
        oReportForm.LoadReport(Me)

    End Sub

End Class
