''' <summary>
''' Shows info, warning, error and question messages through frmMessage. Each method builds the form
''' with a message type, title and text and disposes it before returning; none calls Show, so
''' anything displayed happens within the frmMessage constructor, and the question variants read
''' DialogResult from the form afterwards. The shared field only ever holds the most recently
''' created, already disposed form.
''' </summary>
Public Class clsMessage
    Private Shared objfrmMessage As frmMessage

    Public Shared Sub ShowInfo(sTitle As String, sMsg As String)

        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_INFO, sTitle, sMsg)
        objfrmMessage.Dispose()
        Exit Sub

    End Sub

    Public Shared Sub ShowFatalError(sTitle As String, sMsg As String)

        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_FATALERROR, "A fatal error has occurred. Pribetia.NET must now close", sMsg)
        objfrmMessage.Dispose()
        Exit Sub

    End Sub

    Public Shared Sub ShowError(sTitle As String, sMsg As String)

        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_ERROR, sTitle, sMsg)
        objfrmMessage.Dispose()
        Exit Sub

    End Sub

    Public Shared Sub ShowSystemError(sMsg As String)

        ' Puts the caller's text after a fixed opening sentence and a blank line, under a fixed
        ' title.
        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_ERROR, _
                                       "System Error.", _
                                       "A system error has occurred." & vbNewLine & vbNewLine & sMsg)
        objfrmMessage.Dispose()
        Exit Sub

    End Sub

    Public Shared Sub ShowWarning(sTitle As String, sMsg As String)

        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_WARNING, sTitle, sMsg)
        objfrmMessage.Dispose()
        Exit Sub

    End Sub
    Public Shared Function ShowQuestion(sTitle As String, sMsg As String) As Boolean

        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_QUESTION, sTitle, sMsg)
        ' Only an OK result counts as yes; Cancel, closing the form or any other result returns
        ' False.
        ShowQuestion = IIf(objfrmMessage.DialogResult = DialogResult.OK, True, False)
        objfrmMessage.Dispose()

    End Function
    Public Shared Function ShowDeleteQuestion(sTitle As String, sMsg As String) As Boolean

        objfrmMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_DELETE, sTitle, sMsg)
        ShowDeleteQuestion = IIf(objfrmMessage.DialogResult = DialogResult.OK, True, False)
        objfrmMessage.Dispose()

    End Function

End Class
