''' <summary>
''' Prints one sales invoice (direct billing) or proforma invoice. The constructor does the work:
''' the invoice pre-process fills the report data for lInvoiceNo, then the invoice layout is shown
''' through the Reports Library with the invoice number as its InvoiceNo parameter.
''' </summary>
Public Class clsPrintInvoice

#Region "Variables"
    Public lInvoiceNo As Long
    Public bIsProforma As Boolean
    Public bPrinted As Boolean
#End Region

#Region "Constructors"
    Public Sub New(ByVal lInvoiceNo As Long, ByVal bIsProforma As Boolean)
        Me.lInvoiceNo = lInvoiceNo
        Me.bIsProforma = bIsProforma
        bPrinted = Print()
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' The layout is invoice.rpt (proforma: profinvoice.rpt) in the report library; an
    ''' INVOICEFORMAT above 1 picks the numbered alternative layout, as the cheque formats do.
    ''' </summary>
    Public Function Print() As Boolean
        Dim objReportParameters As New clsReportParameters
        Dim objReport As ReportsLib.clsReport2003
        Dim sReportFileName As String
        Dim iFormat As Integer

        If gobjConfigSettings.sReportLibrary = vbNullString Then
            clsMessage.ShowError("An unexpected error has been encountered", "Cannot find Reports Library")
            Return False
        End If

        objReportParameters.lInvoiceNo = lInvoiceNo
        If bIsProforma Then
            objReportParameters.iPreProcess = frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PROFPRNTINVOICE
            sReportFileName = "profinvoice"
        Else
            objReportParameters.iPreProcess = frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PRINTINVOICE
            sReportFileName = "invoice"
        End If

        If Not DataAccess.dbReportPrep(objReportParameters) Then
            clsMessage.ShowError("Action failed", "Report preprocessing did not complete successfully.")
            Return False
        End If

        iFormat = gobjSystemSettings("INVOICEFORMAT").NumericValue
        If iFormat > 1 Then
            sReportFileName = sReportFileName & iFormat
        End If

        objReport = New ReportsLib.clsReport2003
        objReport.lInvoiceNo = lInvoiceNo
        objReport.sReportFileName = sReportFileName
        objReport.sReportFullFilename = gobjConfigSettings.sReportLibrary & sReportFileName & ".rpt"
        objReport.sReportCaption = IIf(bIsProforma, "Proforma Invoice ", "Invoice ") & lInvoiceNo
        objReport.sServer = gobjConfigSettings.sReportServer
        objReport.sDatabase = gobjConfigSettings.sReportDatabase
        objReport.sUserID = gobjConfigSettings.sReportUserID
        objReport.sPassword = gobjConfigSettings.sReportPassword
        objReport.sScale = gobjConfigSettings.sReportScale
        objReport.sZoom = gobjConfigSettings.sReportZoom
        objReport.ShowReport()

        Return True
    End Function
#End Region

End Class
