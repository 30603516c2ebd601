''' <summary>
''' Modeless progress window for a long task run on the calling thread (data backup). Each update
''' pumps messages, so the window repaints and its Cancel button is heard while the task runs.
''' </summary>
Public Class frmProgress

    ''' <summary>
    ''' Raised when the user presses Cancel; the owner stops the task and disposes the window.
    ''' </summary>
    Public Event DoCancel()

    ''' <summary>
    ''' Shows the window with the message at once, so callers only write New.
    ''' </summary>
    Public Sub New(ByVal sMessage As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblMessage.Text = sMessage
        Me.Show()
        Application.DoEvents()

    End Sub

    Public Sub SetProgressMessage(ByVal sMsg As String)
        ' A cancelled task may still report once after its window was disposed.
        If Me.IsDisposed Then Return
        lblMessage.Text = sMsg
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' iPercent from 0 to 100; values outside are held at the nearest end.
    ''' </summary>
    Public Sub SetProgress(ByVal iPercent As Integer)
        If Me.IsDisposed Then Return
        prgProgress.Value = Math.Max(prgProgress.Minimum, Math.Min(prgProgress.Maximum, iPercent))
        Application.DoEvents()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        RaiseEvent DoCancel()
    End Sub

End Class
