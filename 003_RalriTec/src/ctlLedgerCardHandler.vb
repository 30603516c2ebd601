Public Class ctlLedgerCardHandler

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        AddHandler MyBase.Load, AddressOf ctlLedgerCardHandler_Load
    End Sub

    ''' <summary>
    ''' Passes the hosting form's keys to KeyDownEv once the control is on a form.
    ''' </summary>
    Private Sub ctlLedgerCardHandler_Load(ByVal sender As Object, ByVal e As EventArgs)
        If Me.ParentForm IsNot Nothing Then
            Me.ParentForm.KeyPreview = True
            AddHandler Me.ParentForm.KeyDown, AddressOf KeyDownEv
        End If
    End Sub

    ''' <summary>
    ''' Attached to the hosting form's KeyDown by ctlLedgerCardHandler_Load. Only F10 is handled.
    ''' </summary>
    Sub KeyDownEv(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.F10 Then
            MsgBox("here alright!")
        End If
    End Sub
End Class
