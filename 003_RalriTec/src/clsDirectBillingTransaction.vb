''' <summary>
''' Holds one direct or proforma billing transaction with its billable items and stores it through
''' DataAccess. Before any add or edit, CompileSplitFields flattens the items into parallel
''' semicolon-separated strings and recomputes VAT and total, so every save works from freshly built
''' fields. bIsProforma chooses the proforma routines for Save and Delete, while SaveEdit always
''' uses the direct billing edit. Constructing with a transaction number loads the record at once
''' and copies key values into the _save fields.
''' </summary>
Public Class clsDirectBillingTransaction

    Public colDirectBillingItems As List(Of clsDirectBillingItem)

    Public lTransNo As Long
    Public dTransDate As Date
    Public sRefNo As String 'reference number
    Public sClient As String 'client number
    Public sMatter As String 'matter number
    Public fAmount As Double
    Public fDiscountAmount As Double  'includes VAT of any disc slips if chge disc vat when billing were checked
    Public fVatAmount As Double 'to be calculated

    Public fTotalAmount As Double 'to be calculated

    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public sNomCode As String  'nominal code for gas accounting
    Public sLogCode As String  'nominal code for logistics accounting
    Public sForeignCurr As String 'foreign currency code
    Public fForeignAmt As Double 'foreign amount
    Public lClientAddressID As Long

    'fields used to save  before transaction entered 
    Public fAmount_save As Double
    Public sRefNo_save As String
    Public dTransDate_save As Date
    Public sOutlayAnal_save As String
    Public sDetail1_save As String
    Public sDetail2_save As String
    Public sDetail3_save As String
    Public sDetail4_save As String
    Public sDetail5_save As String
    Public lClientAddressID_save As Long

    Public sAnalysisCode As String
    Public bAnalysisIsSplit As Boolean
    Public sAnalysisCodeSplit As String
    Public sAnalysisAmountSplit As String

    'strings to save selections of billable items from direct billing
    Public sTickSplit As String
    Public sDateSplit As String
    Public sDetailSplit As String
    Public sTypeSplit As String
    Public sAmountSplit As String
    Public sVatSplit As String
    Public sVatAmountSplit As String
    Public sTotalAmountSplit As String
    Public sDisbNoSplit As String
    Public sDisbWOSplit As String
    Public sDisbWOAccSplit As String

    Public bIsProforma As Boolean

    Public Sub New()
        colDirectBillingItems = New List(Of clsDirectBillingItem)
    End Sub
    Public Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        ' The Boolean from Load is discarded, so a caller cannot tell from construction alone
        ' whether loading succeeded.
        Dim blnLoaded As Boolean = Load()
    End Sub
    Public Function Save() As Boolean
        'create the fields to be saved together with vat info
        If CompileSplitFields() Then
            If bIsProforma Then
                Return DataAccess.dbProformaBillingAdd(Me)
            Else
                Return DataAccess.dbDirectBillingAdd(Me)
            End If
        End If
    End Function
    Public Function SaveEdit() As Boolean
        'create the fields to be saved
        If CompileSplitFields() Then
            Return DataAccess.dbDirectBillingEdit(Me)
        End If
    End Function
    Public Function Delete() As Boolean
        ' Only proforma transactions are deleted; for normal billing this returns False without
        ' calling DataAccess.
        If bIsProforma Then
            Return DataAccess.dbProformaBillingDelete(Me)
        Else
            'normal billing
            Return False
        End If
    End Function
    Public Function Load() As Boolean

        ' Assigning to Load sets the return value. The copy below runs whether or not loading
        ' succeeded, and it fills neither sOutlayAnal_save nor lClientAddressID_save.
        Load = DataAccess.dbDirectBillingLoad(Me)

        'save the current values
        fAmount_save = fAmount
        sRefNo_save = sRefNo
        dTransDate_save = dTransDate
        sDetail1_save = sDetail1
        sDetail2_save = sDetail2
        sDetail3_save = sDetail3
        sDetail4_save = sDetail4
        sDetail5_save = sDetail5

    End Function
    Private Function CompileSplitFields() As Boolean

        ' Clearing first makes a second save rebuild the strings rather than append to the
        ' previous run.
        sTickSplit = ""
        sDateSplit = ""
        sDetailSplit = ""
        sTypeSplit = ""
        sAmountSplit = ""
        sVatSplit = ""
        sVatAmountSplit = ""
        sTotalAmountSplit = ""
        sDisbNoSplit = ""
        sDisbWOSplit = ""
        sDisbWOAccSplit = ""

        fVatAmount = 0

        ' Items are appended in list order, so the Nth entry of every string describes the same
        ' item. For example, amounts of 12.3 and 5 give sAmountSplit "12.3;5", with the separator
        ' added only once a string is non-empty.
        For Each billingitem As clsDirectBillingItem In colDirectBillingItems
            sTickSplit = sTickSplit + (IIf(sTickSplit <> "", ";", "") & billingitem.bTicked)
            sDateSplit = sDateSplit + (IIf(sDateSplit <> "", ";", "") & billingitem.dItemDate)
            ' A blank detail becomes D plus the disbursement number, e.g. D42. Blank VAT codes and
            ' write-off accounts become a single space, so no entry is empty.
            sDetailSplit = sDetailSplit + (IIf(sDetailSplit <> "", ";", "") & IIf(billingitem.sDetail <> vbNullString, billingitem.sDetail, "D" + billingitem.lDisbNo.ToString))
            sTypeSplit = sTypeSplit + (IIf(sTypeSplit <> "", ";", "") & billingitem.sType)
            sAmountSplit = sAmountSplit + (IIf(sAmountSplit <> "", ";", "") & Math.Round(billingitem.fAmtToBill, 2))
            sVatSplit = sVatSplit + (IIf(sVatSplit <> "", ";", "") & IIf(billingitem.sVatCode <> vbNullString, billingitem.sVatCode, " "))
            sVatAmountSplit = sVatAmountSplit + (IIf(sVatAmountSplit <> "", ";", "") & Math.Round(billingitem.fVatAmt, 2))
            sTotalAmountSplit = sTotalAmountSplit + (IIf(sTotalAmountSplit <> "", ";", "") & Math.Round(billingitem.fTotal, 2))
            sDisbNoSplit = sDisbNoSplit + (IIf(sDisbNoSplit <> "", ";", "") & billingitem.lDisbNo)
            ' Tick flags are written as True or False text, whereas write-off flags are written as
            ' 1 or 0.
            sDisbWOSplit = sDisbWOSplit + (IIf(sDisbWOSplit <> "", ";", "") & IIf(billingitem.bDisbWriteOff, "1", "0"))
            sDisbWOAccSplit = sDisbWOAccSplit + (IIf(sDisbWOAccSplit <> "", ";", "") & IIf(billingitem.sDisbWOAcc <> vbNullString, billingitem.sDisbWOAcc, " "))

            ' VAT is summed from unrounded item values, so it can differ slightly from the rounded
            ' figures in sVatAmountSplit.
            fVatAmount = fVatAmount + billingitem.fVatAmt

        Next

        ' fAmount is not rebuilt from the items. The total is the stored amount plus the summed
        ' VAT, e.g. 100 + 20 gives 120.
        fTotalAmount = fAmount + fVatAmount


        CompileSplitFields = True


    End Function

End Class
