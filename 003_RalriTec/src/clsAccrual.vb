Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' Accrual or prepayment transaction held in public fields. Save, SaveEdit and Load hand this
''' object to the add, edit and load data routines and return their result.
''' </summary>
Public Class clsAccrual
    Public lTransNo As Long
    Public dTransDate As Date
    Public sRefNo As String
    Public sDetail As String
    Public fAmount As Double
    Public sLogCode As String
    Public sNomCode As String

    Private miType As frmAccrual.enumFORMTYPE

    Sub New(ByVal iType As frmAccrual.enumFORMTYPE)
        miType = iType
    End Sub

    ''' <summary>
    ''' Loading constructor: sets the transaction number, then loads the rest at once. The success
    ''' flag is discarded, and miType is not set here.
    ''' </summary>
    Sub New(ByVal lTransNo As Long)
        Me.lTransNo = lTransNo
        Dim bLoad As Boolean = Me.Load
    End Sub

    ReadOnly Property sType()
        Get
            ' Maps the form type to a one-letter code: accruals give "A", prepayments "P", and
            ' anything else an empty string.
            Select Case miType
                Case frmAccrual.enumFORMTYPE.enumFORMTYPE_ACCRUALS
                    Return "A"
                Case frmAccrual.enumFORMTYPE.enumFORMTYPE_PREPAYMENTS
                    Return "P"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Function Save() As Boolean
        Return dbAccrualAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        Return dbAccrualEdit(Me)
    End Function

    Function Load() As Boolean
        Return dbAccrualLoad(Me)
    End Function

End Class
