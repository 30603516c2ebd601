Public Class clsOutlayAnal
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        ' Stored as a list item under the fixed type key OUTLAYANAL.
        MyBase.New("OUTLAYANAL", sCode, sDescription)
    End Sub

End Class
