Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' Client record held in public fields. Add, Edit and Load pass this object to the matching
''' DataAccess routine and return its success flag.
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

    Sub New()
    End Sub

    Function Add() As Boolean
        Return DataAccess.dbClientAdd(Me)
    End Function

    Function Edit() As Boolean
        Return DataAccess.dbClientEdit(Me)
    End Function

    Function Load() As Boolean
        Return DataAccess.dbClientLoad(Me)
    End Function

    ''' <summary>
    ''' Stores the account number on the object before calling the parameterless Load, which passes
    ''' the whole object to dbClientLoad.
    ''' </summary>
    Function Load(ByVal sClient As String) As Boolean
        sAccountNo = sClient
        Return Me.Load()
    End Function


End Class
