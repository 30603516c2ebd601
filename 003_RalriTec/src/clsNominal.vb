''' <summary>
''' One nominal ledger account with its budget figures. New(sCode) loads the account; Save adds
''' it, SaveEdit changes its description, category and fee earner, SaveBudget writes the budget.
''' </summary>
Public Class clsNominal

#Region "Variables"
    Public sCode As String
    Public sDescription As String
    Public sCategory As String
    Public sFeeEarner As String
    Public bIsSystem As Boolean
    Public fCurrent As Double
    Public fComparative As Double
    Public fMonth1 As Double
    Public fMonth2 As Double
    Public fMonth3 As Double
    Public fMonth4 As Double
    Public fMonth5 As Double
    Public fMonth6 As Double
    Public fMonth7 As Double
    Public fMonth8 As Double
    Public fMonth9 As Double
    Public fMonth10 As Double
    Public fMonth11 As Double
    Public fMonth12 As Double
#End Region

#Region "Constructors"
    Sub New()

    End Sub

    Sub New(ByVal sCode As String)
        Me.sCode = sCode
        Dim bLoad As Boolean = Me.Load
    End Sub
#End Region

#Region "Methods"
    Function Save() As Boolean
        Return DataAccess.dbNominalAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        Return DataAccess.dbNominalEdit(Me)
    End Function

    Function Load() As Boolean
        Return DataAccess.dbNominalLoad(Me)
    End Function

    Function SaveBudget() As Boolean
        Return DataAccess.dbNominalBudgetSave(Me)
    End Function
#End Region

End Class
