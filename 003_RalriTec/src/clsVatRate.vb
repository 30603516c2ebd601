''' <summary>
''' Pairs a VAT code with its rate; the one-argument constructor loads the rate at once through
''' dbVatRateLoad, while Save and SaveEdit pass the object to overridable add and edit routines.
''' </summary>
Public Class clsVatRate
    Public Code As String
    Public Rate As Double

    Public Sub New(ByVal sCode As String, ByVal fRate As Double)
        Me.Code = sCode
        Me.Rate = fRate
    End Sub

    Public Sub New(ByVal sCode As String)
        Me.Code = sCode
        Load()
    End Sub

    Public Overridable Function Save() As Boolean
        Return dbVatRateAdd(Me)
    End Function

    Public Overridable Function SaveEdit() As Boolean
        Return dbVatRateEdit(Me)
    End Function

    Public Function Load() As Boolean
        Return dbVatRateLoad(Me)
    End Function

End Class
