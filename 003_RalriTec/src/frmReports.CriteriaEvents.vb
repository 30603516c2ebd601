' Turns choices on the report criteria controls into settings on objReportParameters. Picking a
' client or matter extra detail field stores its id and type, then shows whichever of the
' reference, amount or date range panels suits that type. The sort choice and the three option
' radio groups each record a number from 1 to 3. All of these handlers write to
' objReportParameters, and the client field handler also reads bLoading, so both must be set
' before the user starts clicking. The enum numbers the reports that need preprocessing, from 1 to
' 39.
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Report Criteria Form Functions"

    ''' <summary>
    ''' Builds a clsExtraDetailField from the selected list value, with "C" as the second argument.
    ''' CLng turns a missing SelectedValue into 0, and a value that is not numeric raises
    ''' InvalidCastException.
    ''' </summary>
    Private Sub lstClientExtraDetailFields_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstClientExtraDetailFields.SelectedIndexChanged
        'Extra Detail field selected - Store id
        Dim cEDF As New clsExtraDetailField(CLng(lstClientExtraDetailFields.SelectedValue), "C")
        If cEDF IsNot Nothing Then

            ' The id and type are saved before the bLoading check, so a selection made while the
            ' form is being filled is still recorded even though the panels are left alone.
            If objReportParameters IsNot Nothing Then
                ' CInt narrows the Long id and raises OverflowException for an id outside the
                ' Integer range.
                objReportParameters.iExtraDetailFieldID = CInt(cEDF.lID)
                objReportParameters.sExtraDetailFieldType = cEDF.sFieldType
            End If
            ' While the form is loading, only the parameters change; the panels and captions keep
            ' whatever state loading gives them.
            If bLoading Then Exit Sub
            ' Only one range panel is shown, and the field caption is put into its From and To
            ' labels. For example, a type "C" field captioned "Region" shows pnlRefRange with
            ' "From Region" and "To Region". A type code other than "C", "N" or "D" leaves all
            ' three panels and their captions as they were.
            Select Case cEDF.sFieldType
                Case "C"
                    pnlRefRange.Visible = True
                    lblFromRefCaption.Text = "From " & cEDF.sCaption
                    lblToRefCaption.Text = "To " & cEDF.sCaption
                    pnlDateRange.Visible = False
                    pnlAmountRange.Visible = False
                Case "N"
                    pnlAmountRange.Visible = True
                    lblFromAmountCaption.Text = "From " & cEDF.sCaption
                    lblToAmountCaption.Text = "To " & cEDF.sCaption
                    pnlRefRange.Visible = False
                    pnlDateRange.Visible = False
                Case "D"
                    pnlDateRange.Visible = True
                    lblFromDateCaption.Text = "From " & cEDF.sCaption
                    lblToDateCaption.Text = "To " & cEDF.sCaption
                    pnlAmountRange.Visible = False
                    pnlRefRange.Visible = False
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Works the same way as the client handler but passes "M" to clsExtraDetailField. It does not
    ''' check bLoading and does not set the From and To captions, so the panel captions keep their
    ''' previous text.
    ''' </summary>
    Private Sub lstMatterExtraDetailFields_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMatterExtraDetailFields.SelectedIndexChanged
        'Extra Detail field selected - Store id
        Dim cEDF As New clsExtraDetailField(CLng(lstMatterExtraDetailFields.SelectedValue), "M")
        If cEDF IsNot Nothing Then
            If objReportParameters IsNot Nothing Then
                objReportParameters.iExtraDetailFieldID = CInt(cEDF.lID)
                objReportParameters.sExtraDetailFieldType = cEDF.sFieldType
            End If
            ' The panel switching matches the client handler: "C" shows the reference range, "N"
            ' the amount range and "D" the date range. Any other code leaves the panels unchanged.
            Select Case cEDF.sFieldType
                Case "C"
                    pnlRefRange.Visible = True
                    pnlDateRange.Visible = False
                    pnlAmountRange.Visible = False
                Case "N"
                    pnlAmountRange.Visible = True
                    pnlRefRange.Visible = False
                    pnlDateRange.Visible = False
                Case "D"
                    pnlAmountRange.Visible = False
                    pnlRefRange.Visible = False
                    pnlDateRange.Visible = True
            End Select

        End If

    End Sub

    ''' <summary>
    ''' sOrderType takes the sort option's caption text rather than a code. iSortBy holds its
    ''' position, from 1 to 3.
    ''' </summary>
    Private Sub radSortby1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSortby1.Click
        objReportParameters.sOrderType = objReportParameters.sSortBy1Caption
        objReportParameters.iSortBy = 1
    End Sub

    Private Sub radSortby2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSortby2.Click
        objReportParameters.sOrderType = objReportParameters.sSortBy2Caption
        objReportParameters.iSortBy = 2
    End Sub

    Private Sub radSortby3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSortby3.Click
        objReportParameters.sOrderType = objReportParameters.sSortBy3Caption
        objReportParameters.iSortBy = 3
    End Sub

    ''' <summary>
    ''' Each Rad group handler stores only which of its three options was clicked, as 1, 2 or 3, in
    ''' iRad1, iRad2 or iRad3. How that number is read depends on the report being set up.
    ''' </summary>
    Private Sub Rad1Caption1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad1Caption1.Click
        objReportParameters.iRad1 = 1
    End Sub

    Private Sub Rad1Caption2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad1Caption2.Click
        objReportParameters.iRad1 = 2
    End Sub

    Private Sub Rad1Caption3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad1Caption3.Click
        objReportParameters.iRad1 = 3
    End Sub

    Private Sub Rad2Caption1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad2Caption1.Click
        objReportParameters.iRad2 = 1
    End Sub

    Private Sub Rad2Caption2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad2Caption2.Click
        objReportParameters.iRad2 = 2
    End Sub

    Private Sub Rad2Caption3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad2Caption3.Click
        objReportParameters.iRad2 = 3
    End Sub

    Private Sub Rad3Caption1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad3Caption1.Click
        objReportParameters.iRad3 = 1
    End Sub

    Private Sub Rad3Caption2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad3Caption2.Click
        objReportParameters.iRad3 = 2
    End Sub

    Private Sub Rad3Caption3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad3Caption3.Click
        objReportParameters.iRad3 = 3
    End Sub

#End Region

    'Preprocess enumerator
    Public Enum enumREPORTPREPROCESS As Integer
        ''' <summary>
        ''' The values run from 1 to 39 with no gaps, so each report that needs preprocessing has
        ''' its own integer.
        ''' </summary>
        enumREPORTPREPROCESS_OFFICEINVOICELISTING = 1
        enumREPORTPREPROCESS_AGEDDEBTORSSUMMARY = 2
        enumREPORTPREPROCESS_AGEDCREDITORS = 3
        enumREPORTPREPROCESS_NOMINALDETAILS = 4
        enumREPORTPREPROCESS_PRINTINVOICE = 5                   '(Duplicate Holder)
        enumREPORTPREPROCESS_TRIALBALANCE = 6
        enumREPORTPREPROCESS_BALANCESHEET = 7
        enumREPORTPREPROCESS_INCNEXP = 8
        enumREPORTPREPRCOESS_MGTACCOUNTS = 9
        enumREPORTPREPROCESS_3RDPARTYBALLIST = 10
        enumREPORTPREPROCESS_3RDPARTYFORM82 = 11
        enumREPORTPREPROCESS_3RDPARTYFORM83 = 12
        enumREPORTPREPROCESS_CACLIENTBALANCES = 13
        enumREPORTPREPROCESS_CLIENTCHEQUES = 14
        enumREPORTPREPROCESS_OFFICECHEQUES = 15
        enumREPORTPREPROCESS_VATANALYSIS = 16
        enumREPORTPREPROCESS_CLIENTBALANCESDETAILED = 17
        enumREPORTPREPROCESS_CLIENTBALANCESSUMMARY = 18
        enumREPORTPREPROCESS_TIMEVSBILLED = 19
        enumREPORTPREPROCESS_PRINTSTATEMENTS = 20
        enumREPORTPREPROCESS_MATTERDRCR = 21
        enumREPORTPREPROCESS_DORMANTMATTERS = 22
        enumREPORTPREPROCESS_CLIENTEXTRADETAILS = 23
        enumREPORTPREPROCESS_MATTEREXTRADETAILS = 24
        enumREPORTPREPROCESS_FOREIGNCURRENCY = 25
        enumREPORTPREPROCESS_AGEDDEBTORSDETAILED = 26
        enumREPORTPREPROCESS_AGEDBALANCES = 27
        enumREPORTPREPROCESS_PROFINVOICE = 28
        enumREPORTPREPROCESS_PROFAGEDDEBTORSSUMMARY = 29        'Bugfix Aug 2008
        enumREPORTPREPROCESS_PROFAGEDDEBTORSDETAILED = 30
        enumREPORTPREPROCESS_PROFPRNTINVOICE = 31               'Agresso
        enumREPORTPREPROCESS_STAMPDUTYRECEIPTS = 32
        enumREPORTPREPROCESS_STAMPDUTYPAYMENTS = 33
        enumREPORTPREPROCESS_UNCHANGEDCLIENTBALS = 34
        enumREPORTPREPROCESS_OFFCACDISBURSEMENTS = 35
        enumREPORTPREPROCESS_BANKANDCASHENTRIESPPAYMENTS = 36
        enumREPORTPREPROCESS_BANKBALANCES = 37                  'Bugfix Aug 2008
        enumREPORTPREPROCESS_VATANALYSISBYCASHREC = 38          'Bugfix Aug 2008
        enumREPORTPREPROCESS_FEEANALYSISBYMATTERTYPESUBTYPE = 39
    End Enum

End Class
