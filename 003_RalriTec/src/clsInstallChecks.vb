''' <summary>
''' Decides installation from registry checks run in list order. Mode All stops at the first missing
''' key, and Any stops at the first key found.
''' </summary>
Public Class clsInstallChecks

#Region "Variables/Properties"

    Public sMode As String

    Public listRegistryCheck As New List(Of clsRegistryCheck)

#End Region

    Public Sub New()

    End Sub

    Public Function IsInstalled() As Boolean

        Dim bolIsInstalled As Boolean = False
        For Each objRegCheck As clsRegistryCheck In listRegistryCheck

            bolIsInstalled = objRegCheck.KeyExists()

            If Not bolIsInstalled And sMode.Equals("All") Then Exit For

            If bolIsInstalled And sMode.Equals("Any") Then Exit For

        Next

        ' With another mode every check runs and the last one decides; an empty list gives False.
        Return bolIsInstalled

    End Function

End Class
