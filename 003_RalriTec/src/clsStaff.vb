Public Class clsStaff

#Region "Variables"

    Public Code As String
    Public Name As String
    Public Rate1 As Double
    Public Rate2 As Double
    Public Cost As Double
    Public WorkCode As String
    Public DepartmentCode As String
    Public Comments As String

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Reads the staff member with this code from the database during construction.
    ''' </summary>
    Public Sub New(ByVal sCode As String)
        Me.Code = sCode
        Load()
    End Sub

    Public Sub New(ByVal sCode As String, ByVal sName As String, ByVal fRate1 As Double, ByVal fRate2 As Double, _
                   ByVal fCost As Double, ByVal sWorkCode As String, ByVal sDepartmentCode As String, ByVal sComments As String)
        Me.Code = sCode
        Me.Name = sName
        Me.Rate1 = fRate1
        Me.Rate2 = fRate2
        Me.Cost = fCost
        Me.WorkCode = sWorkCode
        Me.DepartmentCode = sDepartmentCode
        Me.Comments = sComments
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Save adds a new staff member. SaveEdit updates the one with the same code.
    ''' </summary>
    Public Function Save() As Boolean
        Return dbStaffAdd(Me)
    End Function

    Public Function SaveEdit() As Boolean
        Return dbStaffEdit(Me)
    End Function

    Public Function Load() As Boolean
        Return dbStaffLoad(Me)
    End Function

#End Region

End Class
