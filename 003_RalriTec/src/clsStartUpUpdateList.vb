''' <summary>
''' The start-up updates loaded for one operation mode, in the order spStartUpUpdatesLoad returns
''' them. Shared by RalriTec.exe and PrinoLin.exe.
''' </summary>
Public Class clsStartUpUpdateList

    Public allStartUpUpdates As New List(Of clsStartUpUpdate)

    Public Sub New()

    End Sub

End Class
