Public Class clsUser
    Public sUserID As String
    Public lGroupID As Long
    Public sGroupName As String
    Public sName As String
    Public bBrowser As Boolean
    Public sPermissions As String
    Public sPassword As String

    ''' <summary>
    ''' Loads the rest of the user from the database during construction.
    ''' </summary>
    Public Sub New(ByVal sUserID As String)
        Me.sUserID = sUserID
        Load()
    End Sub

    ''' <summary>
    ''' Both constructors for a new user set a random initial password that no one is told, so the
    ''' user's password is then set with frmUserPassword. They differ only in whether the group is
    ''' given by ID or by name.
    ''' </summary>
    Public Sub New(ByVal sUserID As String, ByVal lGroupID As Long, ByVal sName As String, ByVal bBrowser As Boolean)
        Me.sUserID = sUserID
        Me.lGroupID = lGroupID
        Me.sName = sName
        Me.bBrowser = bBrowser
        Me.sPassword = Guid.NewGuid().ToString("N")
    End Sub

    Public Sub New(ByVal sUserID As String, ByVal sGroupName As String, ByVal sName As String, ByVal bBrowser As Boolean)
        Me.sUserID = sUserID
        Me.sGroupName = sGroupName
        Me.sName = sName
        Me.bBrowser = bBrowser
        Me.sPassword = Guid.NewGuid().ToString("N")
    End Sub

    Public Function Load() As Boolean
        Return dbUserLoad(Me)
    End Function

    Public Function SaveNew()
        Return dbUserAdd(Me)
    End Function

    Public Function Delete()
        Return dbUserDelete(Me)
    End Function

End Class
