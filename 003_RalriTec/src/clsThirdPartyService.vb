Public Class clsThirdPartyService
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        ' Stored as a list item under the fixed type key THIRDPARTY.
        MyBase.New("THIRDPARTY", sCode, sDescription)
    End Sub

End Class
