Public Class clsMatterSubType
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        ' Stored as a list item under the fixed type key MATTERSUBTYPES.
        MyBase.New("MATTERSUBTYPES", sCode, sDescription)
    End Sub

End Class
