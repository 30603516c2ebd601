''' <summary>
''' Collects write-off amounts per nominal code. Add folds an entry into an existing one with the
''' same code by adding its amount, or else appends it, so each code appears once, in order of first
''' arrival. The two split properties join the codes and the currency-formatted amounts with
''' semicolons in matching order. For example, adding 4000/10, then 4000/5, then 5000/2 gives codes
''' '4000;5000' with amounts 15 and 2. An empty list gives empty strings.
''' </summary>
Public Class clsWriteOffSplit
    Public sNominalCode As String
    Public fAmount As Double

    Public Sub New(ByVal _sNominalCode As String, ByVal _fAmount As Double)
        sNominalCode = _sNominalCode
        fAmount = _fAmount
    End Sub

    Public ReadOnly Property sAmount As String
        Get
            Return Format(fAmount, "c2")
        End Get
    End Property

End Class

Public Class clsWriteOffSplitList
    Public colWriteOffSplits As New List(Of clsWriteOffSplit)

    Public Sub New()

    End Sub

    Public Sub Add(ByRef objWriteOffSplit As clsWriteOffSplit)
        For Each wo As clsWriteOffSplit In colWriteOffSplits
            If wo.sNominalCode = objWriteOffSplit.sNominalCode Then
                'existing nominal code
                wo.fAmount += objWriteOffSplit.fAmount
                Exit Sub
            End If
        Next
        colWriteOffSplits.Add(objWriteOffSplit)
    End Sub

    Public ReadOnly Property sWriteOffAcSplit As String
        Get
            Dim sRet As String = ""
            For Each w As clsWriteOffSplit In colWriteOffSplits
                sRet += IIf(sRet <> "", ";", "") & w.sNominalCode
            Next
            Return sRet
        End Get
    End Property

    Public ReadOnly Property sWriteOffAmountSplit As String
        Get
            Dim sRet As String = ""
            For Each w As clsWriteOffSplit In colWriteOffSplits
                sRet += IIf(sRet <> "", ";", "") & w.sAmount
            Next
            Return sRet
        End Get
    End Property
End Class
