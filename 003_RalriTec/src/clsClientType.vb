''' <summary>
''' A clsListItem built with the fixed first argument CLIENTTYPE plus the given code and
''' description.
''' </summary>
Public Class clsClientType
    Inherits clsListItem

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        MyBase.New("CLIENTTYPE", sCode, sDescription)
    End Sub

End Class
