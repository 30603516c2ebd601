''' <summary>
''' Holds a user group by ID or by name, depending on the constructor, and passes itself to
''' dbUserGroupAdd or dbUserGroupDelete.
''' </summary>
Public Class clsUserGroup
    Public lID As Long
    Public sGroupName As String

    Public Sub New(ByVal lID As Long)
        Me.lID = lID
    End Sub

    Public Sub New(ByVal sGroupName As String)
        Me.sGroupName = sGroupName
    End Sub

    Public Function SaveNew()
        Return dbUserGroupAdd(Me)
    End Function

    Public Function Delete()
        Return dbUserGroupDelete(Me)
    End Function

End Class
