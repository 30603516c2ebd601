''' <summary>
''' Carries one client ledger transaction between forms and the data layer. It holds two credit and
''' two debit amounts, each with a foreign currency code and amount, along with a cashbook category,
''' a return flag, and client, matter and amount split strings. Save chooses its routine by
''' bIsSplit: when set, the object goes to dbClientMultTransAdd, and otherwise to dbClientTransAdd.
''' Constructing the object with a transaction number loads it at once. After dbClientTransLoad, the
''' client, matter, type, four amounts, reference, date, TPR code, return flag and first two detail
''' lines are copied into _save fields as a snapshot. sOutlayAnal_save and sDetail3_save to
''' sDetail5_save are not set there.
''' </summary>
Public Class clsClientTran

    Public lTransNo As Long
    Public bIsSplit As Boolean
    Public fTotalAmount As Double
    Public sClientSplit As String
    Public sMatterSplit As String
    Public sAmountSplit As String
    Public sCorD As String
    Public dTransDate As Date
    Public sRefNo As String
    Public sClient As String
    Public sMatter As String
    Public sStaff As String
    Public sDetail1 As String
    Public sDetail2 As String
    Public sCBCategory As String
    Public lCBCategoryAllocTransNo As Long
    Public sType As String
    Public sODFlag As String
    Public sTPRCode As String
    Public bIncludeInReturn As Boolean
    Public sIncomeType As String
    Public fAmountC1 As Double
    Public fAmountC2 As Double
    Public fAmountD1 As Double
    Public fAmountD2 As Double
    Public sC1ForeignCurr As String
    Public sC2ForeignCurr As String
    Public sD1ForeignCurr As String
    Public sD2ForeignCurr As String
    Public fC1ForeignAmt As Double
    Public fC2ForeignAmt As Double
    Public fD1ForeignAmt As Double
    Public fD2ForeignAmt As Double
    Public bIsTransfer As Boolean

    Public sClient_save As String
    Public sMatter_save As String
    Public sType_save As String
    Public fAmountC1_save As Double
    Public fAmountC2_save As Double
    Public fAmountD1_save As Double
    Public fAmountD2_save As Double
    Public sRefNo_save As String
    Public dTransDate_save As Date
    Public sOutlayAnal_save As String
    Public sTPRCode_save As String
    Public bIncludeInReturn_save As Boolean
    Public sDetail1_save As String
    Public sDetail2_save As String
    Public sDetail3_save As String
    Public sDetail4_save As String
    Public sDetail5_save As String

    Sub New()

    End Sub

    Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        Dim bLoad As Boolean = Me.Load
    End Sub

    Function Save() As Boolean
        If Me.bIsSplit = True Then
            Return dbClientMultTransAdd(Me)
        Else
            Return dbClientTransAdd(Me)
        End If

    End Function

    Function SaveEdit() As Boolean
        Return dbClientTransEdit(Me)
    End Function

    Function Load() As Boolean
        Dim bLoad As Boolean
        bLoad = dbClientTransLoad(Me)

        Me.sClient_save = Me.sClient
        Me.sMatter_save = Me.sMatter
        Me.sType_save = Me.sType
        Me.fAmountC1_save = Me.fAmountC1
        Me.fAmountC2_save = Me.fAmountC2
        Me.fAmountD1_save = Me.fAmountD1
        Me.fAmountD2_save = Me.fAmountD2
        Me.sRefNo_save = Me.sRefNo
        Me.dTransDate_save = Me.dTransDate
        Me.sTPRCode_save = Me.sTPRCode
        Me.bIncludeInReturn_save = Me.bIncludeInReturn
        Me.sDetail1_save = Me.sDetail1
        Me.sDetail2_save = Me.sDetail2

        Return bLoad
    End Function


End Class
