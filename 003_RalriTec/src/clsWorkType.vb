''' <summary>
''' A list item of kind WORKTYPE with an extra PorN string, whose Save and SaveEdit call work-type
''' routines in place of the base class's.
''' </summary>
Public Class clsWorkType
    Inherits clsListItem
    Public PorN As String
    Public Sub New(ByVal sCode As String, sDescription As String, ByVal sPorN As String)
        MyBase.New("WORKTYPE", sCode, sDescription)
        Me.PorN = sPorN
    End Sub

    Public Overrides Function Save() As Boolean
        Return dbWorkTypeAdd(Me)
    End Function

    Public Overrides Function SaveEdit() As Boolean
        Return dbWorkTypeEdit(Me)
    End Function
End Class
