Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' Address record tied to a client, keyed by lID and reusing the client fields. Its Add, Edit, Load
''' and Delete call the address routines in DataAccess.
''' </summary>
Public Class clsClientAddress
    Inherits clsClient

    Public lID As Long

    Sub New()
        MyBase.New()
    End Sub

    Sub New(ByVal lID As Long)
        Me.lID = lID
        ' Load here resolves to this class's version, so the object carrying this lID goes to
        ' dbClientAddressLoad.
        Dim bLoad As Boolean = Me.Load
    End Sub

    ''' <summary>
    ''' These Overloads hide the base methods rather than override them, so a call made through a
    ''' clsClient reference still reaches the client routines.
    ''' </summary>
    Overloads Function Add() As Boolean
        Return DataAccess.dbClientAddressAdd(Me)
    End Function

    Overloads Function Edit() As Boolean
        Return DataAccess.dbClientAddressEdit(Me)
    End Function

    Overloads Function Load() As Boolean
        Return DataAccess.dbClientAddressLoad(Me)
    End Function

    Function Delete() As Boolean
        Return DataAccess.dbClientAddressDelete(Me)
    End Function

    Overloads Function Load(ByVal sClient As String) As Boolean

    End Function

End Class
