Public Class clsMatterType
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        ' Stored as a list item under the fixed type key MATTERTYPE.
        MyBase.New("MATTERTYPE", sCode, sDescription)
    End Sub

End Class
