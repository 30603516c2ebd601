''' <summary>
''' One category of the system settings, listed as a node of the settings tree.
''' </summary>
Public Class clsSystemSettingCategory

    Public lID As Long
    Public sDescription As String

    Public Sub New()

    End Sub

End Class
