''' <summary>
''' Describes one extra detail field; the two-argument constructor sets lID and sType, then loads
''' the remaining values through dbExtraDetailFieldLoad.
''' </summary>
Public Class clsExtraDetailField

#Region "Variables"
    Public sType As String
    Public lID As Long
    Public sFieldType As String
    Public sCaption As String

#End Region

#Region "New Instance"

    Public Sub New()

    End Sub

    Public Sub New(ByVal lID As Long, ByVal sType As String)
        Me.lID = lID
        Me.sType = sType
        Dim blnLoaded As Boolean = Me.Load()
    End Sub

#End Region


    Public Function Load()
        Return DataAccess.dbExtraDetailFieldLoad(Me)
    End Function
End Class
