Public Class clsPostDetail
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        ' Stored as a list item under the fixed type key POSTDETAIL.
        MyBase.New("POSTDETAIL", sCode, sDescription)
    End Sub

End Class
