''' <summary>
''' Defines record classes for cancelling, transferring, entering and writing off disbursements,
''' each passing itself whole to one DataAccess routine on Save. clsDisbursement picks among four
''' add routines using bIsLinkedDisb and bSplit, and between two edit routines using bIsLinkedDisb
''' alone. Its Load fills the object and then copies the loaded values into the _save fields.
''' </summary>
Public Class clsDisbCancel

#Region "Variables"
    Public lTransNo As Long
#End Region

#Region "Methods"

    Public Function Save() As Boolean
        Return DataAccess.dbDisbCancel(Me)
    End Function
#End Region

End Class

''' <summary>
''' Carries one disbursement move from a client and matter to another client and matter on
''' dteTransfer.
''' </summary>
Public Class clsDisbTransfer

#Region "Variables"
    Public lTransNo As Long
    Public sFromClient As String
    Public sFromMatter As String
    Public dteTransfer As Date
    Public sToClient As String
    Public sToMatter As String
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public fAmount As Double
#End Region

#Region "Methods"
    Public Function Save() As Boolean
        Return DataAccess.dbDisbTransfer(Me)
    End Function
#End Region

End Class

Public Class clsDisbursement

#Region "Variables"
    Public lTransNo As Long
    Public bIsMemo As Boolean
    Public dTransDate As Date
    Public sBankCode As String
    Public sRefNo As String
    Public fAmount As Double 'the amount as paid to payee: so if invoice net(no vat) held in our accounts then  the net amount(exc vat) is input  in fAmount
    Public sClient As String
    Public sMatter As String
    Public s3rdParty As String
    Public bIncludeInReturn As Boolean
    Public sDetail1 As String
    Public sDetail2 As String
    Public sDetail3 As String
    Public sDetail4 As String
    Public sDetail5 As String
    Public sDisbType As String
    Public bSplit As Boolean
    ''' <summary>
    ''' These strings are used when bSplit is set, which sends Save to the multiple-add routines.
    ''' </summary>
    Public sClientSplit As String
    Public sMatterSplit As String
    Public sAmountSplit As String
    Public bIsLinkedDisb As Boolean
    Public bInvPaid As Boolean
    Public fDiscAmount As Double
    Public sVatCode As String
    Public sChequeNo As String
    Public sVatAmount As String
    Public sAnalysisCode As String
    Public sOutlayAnal As String
    Public sForeignCurr As String 'foreign currency code
    Public fForeignAmt As Double 'foreign amount

    'fields to be recorded before any change so that we can redo the proper adjmt to balance sheet figures
    Public fAmount_save As Double
    Public sRefNo_save As String
    Public s3rdParty_save As String
    Public bIncludeInReturn_save As Boolean
    Public dTransDate_save As Date
    Public sOutlayAnal_save As String
    Public sBankCode_save As String
    Public sDetail1_save As String
    Public sDetail2_save As String
    Public sDetail3_save As String
    Public sDetail4_save As String
    Public sDetail5_save As String
    Public sDisbType_save As String
#End Region

#Region "Methods"
    Public Function Save() As Boolean
        ' Linked and split goes to dbLinkedDisbursementMultAdd, linked only to
        ' dbLinkedDisbursementAdd, split only to dbDisbursementMultAdd, and neither to
        ' dbDisbursementAdd.
        If bIsLinkedDisb Then
            If bSplit Then
                Return DataAccess.dbLinkedDisbursementMultAdd(Me)
            Else
                Return DataAccess.dbLinkedDisbursementAdd(Me)
            End If
        Else
            If bSplit Then
                Return DataAccess.dbDisbursementMultAdd(Me)
            Else
                Return DataAccess.dbDisbursementAdd(Me)
            End If
        End If
    End Function
    Public Function SaveEdit() As Boolean
        ' Edits ignore bSplit and choose only between linked and ordinary disbursements.
        If bIsLinkedDisb Then
            Return DataAccess.dbLinkedDisbursementEdit(Me)
        Else
            Return DataAccess.dbDisbursementEdit(Me)
        End If
    End Function
    Public Sub New()

    End Sub
    Public Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        ' The Boolean from Load is not kept, so construction does not report whether loading
        ' succeeded.
        Dim blnLoaded As Boolean = Load()
    End Sub
    Public Function Load() As Boolean
        Load = DataAccess.dbDisbursementLoad(Me)
        'save the current values
        fAmount_save = fAmount
        sRefNo_save = sRefNo
        s3rdParty_save = s3rdParty
        bIncludeInReturn_save = bIncludeInReturn
        dTransDate_save = dTransDate
        sOutlayAnal_save = sOutlayAnal
        sBankCode_save = sBankCode
        sDisbType_save = sDisbType
        sDetail1_save = sDetail1
        sDetail2_save = sDetail2
        sDetail3_save = sDetail3
        sDetail4_save = sDetail4
        sDetail5_save = sDetail5
    End Function

#End Region

End Class

Public Class clsDisbWriteoff

#Region "Variables"
    Public lTransNo As Long
    Public sWriteoffAcc As String
    Public dWriteoff As Date
#End Region

#Region "Methods"
    ''' <summary>
    ''' Passes the transaction number, write-off account and date to dbDisbWriteoff.
    ''' </summary>
    Public Function Save() As Boolean
        Return DataAccess.dbDisbWriteoff(Me)

    End Function
#End Region

End Class
