''' <summary>
''' Template of a nominal journal repeated every iInterval months from dStart, iIterations times.
''' The debit and credit entries are flattened into the ";"-separated split strings on Save.
''' </summary>
Public Class clsRecurringJournalTransaction

#Region "Variables"
    Public sDescription As String
    Public dStart As Date
    Public iInterval As Integer
    Public iIterations As Integer
    ''' <summary>
    ''' Save rebuilds these six strings from colDrEntries and colCrEntries, so any value set on them
    ''' directly is overwritten.
    ''' </summary>
    Public sDRCodeSplit As String
    Public sDRDetailSplit As String
    Public sDRAmountSplit As String
    Public sCRCodeSplit As String
    Public sCRDetailSplit As String
    Public sCRAmountSplit As String
    Public colDrEntries As New List(Of clsJournalEntry)
    Public colCrEntries As New List(Of clsJournalEntry)
#End Region

#Region "Methods"
    Function Save() As Boolean
        ' This must come before the add, because dbRecurringJournalTransAdd is handed the split
        ' strings and not the entry lists.
        CompileSplitFields()
        Return DataAccess.dbRecurringJournalTransAdd(Me)
    End Function

    Private Sub CompileSplitFields()
        ' The strings are cleared first so that calling Save again does not append the entries a
        ' second time.
        sDRCodeSplit = "" : sDRDetailSplit = "" : sDRAmountSplit = ""
        sCRCodeSplit = "" : sCRDetailSplit = "" : sCRAmountSplit = ""
        For Each objEntry As clsJournalEntry In colDrEntries
            ' The amount string is appended last in each pass, so all three strings start using
            ' ";" from the second entry. For example, debits of 10 and 5.5 give "10;5.5". The
            ' invariant culture writes a "." decimal point whatever the machine's settings.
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
