Public Class clsDepartment
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        ' Stored as a list item under the fixed type key DEPARTMENT.
        MyBase.New("DEPARTMENT", sCode, sDescription)
    End Sub

End Class
