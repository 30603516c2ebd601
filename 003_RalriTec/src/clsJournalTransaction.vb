''' <summary>
''' A nominal journal: debit and credit entries posted together under one transaction ID.
''' Save and SaveEdit flatten the entry lists into the ";"-separated split strings that
''' DataAccess sends.
''' </summary>
Public Class clsJournalTransaction

#Region "Variables"
    Public lTransID As Long
    Public dTransDate As Date
    Public sDRCodeSplit As String
    Public sDRDetailSplit As String
    Public sDRAmountSplit As String
    Public sCRCodeSplit As String
    Public sCRDetailSplit As String
    Public sCRAmountSplit As String
    Public colDrEntries As New List(Of clsJournalEntry)
    Public colCrEntries As New List(Of clsJournalEntry)
#End Region

#Region "Constructors"
    Sub New()

    End Sub

    Sub New(ByVal lTransID As Long)
        Me.lTransID = lTransID
        Dim bLoad As Boolean = Me.Load
    End Sub
#End Region

#Region "Methods"
    Function Save() As Boolean
        CompileSplitFields()
        Return DataAccess.dbJournalTransAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        CompileSplitFields()
        Return DataAccess.dbJournalTransEdit(Me)
    End Function

    Function Load() As Boolean
        colDrEntries.Clear()
        colCrEntries.Clear()
        Dim bLoad As Boolean = DataAccess.dbJournalTransLoad(Me)
        ' The journal date is the date of its entries.
        If colDrEntries.Count > 0 Then
            dTransDate = colDrEntries(0).dTransDate
        ElseIf colCrEntries.Count > 0 Then
            dTransDate = colCrEntries(0).dTransDate
        End If
        Return bLoad
    End Function

    Function CanEdit() As Boolean
        Return DataAccess.dbJournalCheckCanEdit(lTransID)
    End Function

    ReadOnly Property fDrTotal() As Double
        Get
            Dim fTotal As Double = 0
            For Each objEntry As clsJournalEntry In colDrEntries
                fTotal += objEntry.fAmount
            Next
            Return Math.Round(fTotal, 2)
        End Get
    End Property

    ReadOnly Property fCrTotal() As Double
        Get
            Dim fTotal As Double = 0
            For Each objEntry As clsJournalEntry In colCrEntries
                fTotal += objEntry.fAmount
            Next
            Return Math.Round(fTotal, 2)
        End Get
    End Property

    ''' <summary>
    ''' One value per entry, in list order, so position n of the code, detail and amount strings
    ''' belongs to entry n.
    ''' </summary>
    Private Sub CompileSplitFields()
        sDRCodeSplit = "" : sDRDetailSplit = "" : sDRAmountSplit = ""
        sCRCodeSplit = "" : sCRDetailSplit = "" : sCRAmountSplit = ""
        For Each objEntry As clsJournalEntry In colDrEntries
            sDRCodeSplit += IIf(sDRAmountSplit <> "", ";", "") & objEntry.sNominalCode
            sDRDetailSplit += IIf(sDRAmountSplit <> "", ";", "") & objEntry.sDetail
            sDRAmountSplit += IIf(sDRAmountSplit <> "", ";", "") & objEntry.fAmount.ToString(Globalization.CultureInfo.InvariantCulture)
        Next
        For Each objEntry As clsJournalEntry In colCrEntries
            sCRCodeSplit += IIf(sCRAmountSplit <> "", ";", "") & objEntry.sNominalCode
            sCRDetailSplit += IIf(sCRAmountSplit <> "", ";", "") & objEntry.sDetail
            sCRAmountSplit += IIf(sCRAmountSplit <> "", ";", "") & objEntry.fAmount.ToString(Globalization.CultureInfo.InvariantCulture)
        Next
    End Sub
#End Region

End Class

''' <summary>
''' One line of a journal: a debit ("D") or credit ("C") of fAmount to sNominalCode.
''' </summary>
Public Class clsJournalEntry

#Region "Variables"
    Public sNominalCode As String
    Public dTransDate As Date
    Public sDetail As String
    Public sDorC As String
    Public fAmount As Double
#End Region

    Sub New()

    End Sub

    Sub New(ByVal sNominalCode As String, ByVal sDetail As String, ByVal sDorC As String, ByVal fAmount As Double)
        Me.sNominalCode = sNominalCode
        Me.sDetail = sDetail
        Me.sDorC = sDorC
        Me.fAmount = fAmount
    End Sub

End Class
