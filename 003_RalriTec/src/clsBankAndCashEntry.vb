''' <summary>
''' Carries one bank and cash entry between a form and the data layer. The public fields hold the
''' entry, and Save, SaveEdit and Load pass the object to the matching add, edit and load routines.
''' Constructing the object with a transaction number loads it at once and drops the success flag.
''' After each load, the amount, reference, third party, return flag, date, detail and payee are
''' copied into the _save fields, giving a snapshot of the values as loaded. Load does not set
''' sOutlayAnal_save.
''' </summary>
Public Class clsBankAndCashEntry

    Public lTransNo As Long
    Public sType As String
    Public dTransDate As Date
    Public sBankCode As String
    Public sRefNo As String
    Public fAmount As Double
    Public s3rdParty As String
    Public bIncludeInReturn As Boolean
    Public sDetail As String
    Public sPayee As String
    Public sNominalCode As String
    Public bNominalIsSplit As Boolean
    Public sNominalSplit As String
    Public sAmountSplit As String
    Public sForeignCurr As String
    Public fForeignAmt As Double

    Public fAmount_save As Double
    Public sRefNo_save As String
    Public s3rdParty_save As String
    Public bIncludeInReturn_save As Boolean
    Public dTransDate_save As Date
    Public sOutlayAnal_save As String
    Public sDetail_save As String
    Public sPayee_save As String

    Sub New()

    End Sub

    Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        Dim bLoad As Boolean = Me.Load
    End Sub

    Function Save() As Boolean
        Return dbBankAndCashEntryAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        Return dbBankandCashEntryEdit(Me)
    End Function

    Function Load() As Boolean
        Dim bLoad As Boolean
        bLoad = dbBankandCashEntryLoad(Me)

        Me.fAmount_save = Me.fAmount
        Me.sRefNo_save = Me.sRefNo
        Me.s3rdParty_save = Me.s3rdParty
        Me.bIncludeInReturn_save = Me.bIncludeInReturn
        Me.dTransDate_save = Me.dTransDate
        Me.sDetail_save = Me.sDetail
        Me.sPayee_save = Me.sPayee

        Return bLoad
    End Function

End Class
