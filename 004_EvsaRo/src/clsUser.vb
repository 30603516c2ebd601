''' <summary>
''' Represents one user account. Constructing with only an ID loads the rest through DataAccess,
''' while the two four-argument constructors build a new user by group ID or group name, ready for
''' SaveNew; Delete removes the user through DataAccess.
''' </summary>
Public Class clsUser
    Public sUserID As String
    Public lGroupID As Long
    Public sGroupName As String
    Public sName As String
    Public bBrowser As Boolean
    Public sPermissions As String
    Public sPassword As String

    Public Sub New(sUserID As String)
        Dim bResult As Boolean

        Me.sUserID = sUserID

        bResult = Me.Load

    End Sub


    Public Sub New(sUserID As String, lGroupID As Long, sName As String, bBrowser As Boolean)
        Me.sUserID = sUserID
        Me.lGroupID = lGroupID
        Me.sName = sName
        Me.bBrowser = bBrowser

        ' New accounts get a random 32-character hex password from a GUID's N format.
        Me.sPassword = Guid.NewGuid().ToString("N")

    End Sub

    Public Sub New(sUserID As String, sGroupName As String, sName As String, bBrowser As Boolean)
        Me.sUserID = sUserID
        Me.sGroupName = sGroupName
        Me.sName = sName
        Me.bBrowser = bBrowser

        Me.sPassword = Guid.NewGuid().ToString("N")

    End Sub

    Public Function Load() As Boolean

        Return DataAccess.dbUserLoad(Me)

    End Function

    Public Function SaveNew()
        Return DataAccess.dbUserAdd(Me)
    End Function

    Public Function Delete()
        Return DataAccess.dbUserDelete(Me)
    End Function

End Class
