''' <summary>
''' Carries one client record as public fields and hands itself to the database helpers: Add, Edit
''' and Load each pass this same object to dbClientAdd, dbClientEdit or dbClientLoad and return
''' their result. Load with a code first stores it in sAccountNo, so the parameterless Load works on
''' that code.
''' </summary>
Public Class clsClient

    Public sAccountNo As String
    Public sSurname As String
    Public sForename As String
    Public sContact As String
    Public sAddress1 As String
    Public sAddress2 As String
    Public sAddress3 As String
    Public sAddress4 As String
    Public sAddress5 As String
    Public sPhoneH As String
    Public sPhoneW As String
    Public sPhoneM As String
    Public sFax As String
    Public sEmail As String
    Public sFeeEarner As String
    Public sClientType As String
    Public dTakeOn As Date
    Public sComments As String

    Public Function Add() As Boolean
        Return dbClientAdd(Me)
    End Function
    Public Function Edit() As Boolean
        Return dbClientEdit(Me)
    End Function
    Public Function Load() As Boolean
        Return dbClientLoad(Me)
    End Function

    Public Function Load(ByVal sClient As String) As Boolean
        sAccountNo = sClient
        Return Load()
    End Function

End Class
