''' <summary>
''' Builds an error record in its constructor, stores it through DataAccess, shows a warning and
''' optionally forwards it to a web service, in that order. A description containing "|" is typed U
''' and gets a short description; any other is typed S. The short text, when non-empty, is what the
''' user sees.
''' </summary>
Public Class clsError

#Region "Variables"
    Public sCurrentUser As String
    Public dErrorDate As Date
    Public sType As String         'S system: critical problem or application bug; U user action problem
    Public lErrorNo As Long
    Public sShortDescription As String
    Public sFullDescription As String
#End Region
#Region "New Instance"
    Public Sub New(ByVal lErrorNo As Long, ByVal sDescription As String)
        Me.lErrorNo = lErrorNo
        Me.sFullDescription = sDescription
        ' Text before the first "|" becomes the short description, with any SqlException prefix
        ' removed, e.g. "System.Data.SqlClient.SqlException: Matter closed|x" (Mono's text has
        ' " (0x80131904)" before the colon) gives "Matter closed".
        If sDescription.Contains("|") Then          'U for user defined type errors
            Me.sShortDescription = sDescription.Remove(sDescription.IndexOf("|")).Replace("System.Data.SqlClient.SqlException: ", "").Replace("System.Data.SqlClient.SqlException (0x80131904): ", "").TrimStart
            Me.sType = "U"
        Else
            Me.sType = "S"
        End If
        Me.dErrorDate = Now()
        ' The user stays empty when no user object exists yet.
        If Not gobjUser Is Nothing Then Me.sCurrentUser = gobjUser.sUserID
        Dim blnSaved As Boolean = Save()
        ' In VB an empty string equals Nothing, so "|details" yields an empty short text and the
        ' full description is shown.
        If sShortDescription <> Nothing Then
            clsMessage.ShowWarning("Action failed", sShortDescription)
        Else : clsMessage.ShowWarning("Action failed", sFullDescription)
        End If
        ' blnSaved is reused here to hold the web-send result.
        blnSaved = CheckWebSend()

    End Sub
#End Region

#Region "Methods"
    Public Function Save() As Boolean
        Return DataAccess.dbErrorAdd(Me)
    End Function

    Private Function CheckWebSend() As Boolean
        Dim objWebService As New PribetiaWebService.PribetiaWebService
        ' When SENDERRORS is false nothing is sent, and the function returns its default False.
        If gobjSystemSettings.Item("SENDERRORS").BooleanValue Then
            objWebService = New PribetiaWebService.PribetiaWebService
            Dim objitalaxerror As New PribetiaWebService.clsPribetiaError
            objitalaxerror.lRegistrationID = gobjRegistration.lID
            objitalaxerror.sCurrentUser = Me.sCurrentUser
            objitalaxerror.dErrorDate = Now()
            objitalaxerror.sType = Me.sType
            objitalaxerror.sShortDescription = Me.sShortDescription
            objitalaxerror.sFullDescription = Me.sFullDescription
            ' Any exception from the web call becomes False, so the constructor does not throw
            ' here; True is returned whatever ErrorAdd reports.
            Try
                Dim blnReturn As Boolean = objWebService.ErrorAdd(objitalaxerror)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End If

    End Function

#End Region
End Class
