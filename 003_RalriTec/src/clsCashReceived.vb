''' <summary>
''' Carries one cash receipt for a client and matter, with its fee, VAT, outlay and discount
''' amounts, split strings and foreign currency, between forms and the data layer. Save picks its
''' routine by flags: a set bSplit returns without calling either add routine, a set bIsProforma
''' goes to dbProformaCashReceivedAdd, and otherwise dbCashReceivedAdd runs. Because bSplit is
''' checked first, a split proforma receipt is not added either. Constructing the object with a
''' transaction number loads it at once. After loading, the amount, reference, date and five detail
''' lines are copied into _save fields as a snapshot.
''' </summary>
Public Class clsCashReceived
    Public lTransNo As Long
    Public dTransDate As Date
    Public sRefNo As String
    Public sClient As String
    Public sMatter As String
    Public fAmount As Double
    Public fDiscountAmount As Double
    Public fFeesAmount As Double
    Public fVatAmount As Double
    Public fOutlaysAmount As Double
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public bSplit As Boolean
    Public sClientSplit As String
    Public sMatterSplit As String
    Public sAmountSplit As String
    Public sNomCode As String
    Public sLogCode As String
    Public sForeignCurr As String
    Public fForeignAmt As Double

    Public fAmount_save As Double
    Public sRefNo_save As String
    Public dTransDate_save As Date
    Public sOutlayAnal_save As String
    Public sDetail1_save As String
    Public sDetail2_save As String
    Public sDetail3_save As String
    Public sDetail4_save As String
    Public sDetail5_save As String

    Public bIsProforma As Boolean

    Sub New()

    End Sub

    Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        Dim bLoad As Boolean = Me.Load
    End Sub

    Function Save() As Boolean
        If Me.bSplit = True Then
            Exit Function
        End If
        If Me.bIsProforma = True Then
            Return dbProformaCashReceivedAdd(Me)
        Else
            Return dbCashReceivedAdd(Me)
        End If

    End Function

    Function SaveEdit() As Boolean
        Return dbCashReceivedEdit(Me)
    End Function

    Function Load() As Boolean
        Dim bLoad As Boolean
        bLoad = dbCashReceivedLoad(Me)

        Me.fAmount_save = Me.fAmount
        Me.sRefNo_save = Me.sRefNo
        Me.dTransDate_save = Me.dTransDate
        Me.sDetail1_save = Me.sDetail1
        Me.sDetail2_save = Me.sDetail2
        Me.sDetail3_save = Me.sDetail3
        Me.sDetail4_save = Me.sDetail4
        Me.sDetail5_save = Me.sDetail5

        Return bLoad
    End Function


End Class
