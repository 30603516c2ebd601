''' <summary>
''' Holds one matter's fields and passes itself to DataAccess to insert, update or load, where
''' loading fills the object from whatever key is in sMatterNo.
''' </summary>
Public Class clsMatter
    Public sAccountNo As String
    Public sMatterNo As String
    Public sDescription As String
    Public sOurRef As String
    Public sYourref As String
    Public sType As String
    Public sSubType As String
    Public sStaff As String

    Public sCurrent1 As String
    Public sCurrent2 As String
    Public sDeposit1 As String
    Public sDeposit2 As String

    Public dCreate As Date
    Public sComments As String

    Public Function Add() As Boolean
        Add = DataAccess.dbMatterAdd(Me)

    End Function
    Public Function Edit() As Boolean
        Edit = DataAccess.dbMatterEdit(Me)

    End Function
    Public Function Load() As Boolean
        Load = DataAccess.dbMatterLoad(Me)

    End Function
    ''' <summary>
    ''' Sets the matter number before delegating to the parameterless Load, so sMatterNo is changed
    ''' even when the load fails.
    ''' </summary>
    Public Function Load(sMatter As String) As Boolean
        sMatterNo = sMatter
        Load = Me.Load()
    End Function

End Class
