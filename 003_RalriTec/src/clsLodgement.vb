''' <summary>
''' A lodgement of cash receipts to a bank. sCashNoSplit holds the ";"-joined numbers of the
''' receipts lodged, e.g. "12;15".
''' </summary>
Public Class clsLodgement

    Public sBankCode As String
    Public dLodgement As Date
    Public sLodgementRef As String
    Public fTotalAmount As Double
    Public sCashNoSplit As String

    Sub New(ByVal sBankCode As String, ByVal dLodgement As Date, ByVal sLodgementRef As String, ByVal fTotalAmount As Double, ByVal sCashNoSplit As String)
        Me.sBankCode = sBankCode
        Me.dLodgement = dLodgement
        Me.sLodgementRef = sLodgementRef
        Me.fTotalAmount = fTotalAmount
        Me.sCashNoSplit = sCashNoSplit
    End Sub

End Class
