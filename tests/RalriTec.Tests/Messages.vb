'Answers the program's message boxes (frmMessage, and MsgBox's own box) as a user would press OK, so that a
'test can go through a path that shows one; Shown holds the messages of the frmMessage boxes in the order they came.
Public Class Messages
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly objAnswered As New HashSet(Of Form)
    Private ReadOnly objTimer As Threading.Timer
    Private bDisposed As Boolean

    Public Sub New()
        objTimer = New Threading.Timer(AddressOf Answer, Nothing, 100, 100)
    End Sub

    Private Sub Answer(ByVal state As Object)
        Dim aForms As Form()
        Try
            aForms = Application.OpenForms.Cast(Of Form)().ToArray()
        Catch ex As InvalidOperationException
            Return
        End Try
        For Each frm As Form In aForms
            Dim bMsgBox As Boolean = frm.GetType().Name = "MessageBoxForm"
            If (TypeOf frm Is RalriTec.frmMessage OrElse bMsgBox) AndAlso frm.Visible AndAlso frm.IsHandleCreated Then
                'A callback still running after Dispose leaves the box to the next test's Messages.
                SyncLock objAnswered
                    If bDisposed OrElse Not objAnswered.Add(frm) Then Continue For
                    If Not bMsgBox Then Shown.Add(frm.Controls.Find("lblMsg", True)(0).Text)
                    Dim frmAnswer As Form = frm
                    frmAnswer.BeginInvoke(New MethodInvoker(Sub()
                                                                frmAnswer.DialogResult = DialogResult.OK
                                                                frmAnswer.Hide()
                                                            End Sub))
                End SyncLock
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock objAnswered
            bDisposed = True
        End SyncLock
        objTimer.Dispose()
    End Sub

End Class
