Public Class ctlLedgerCardHandler

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        AddHandler MyBase.Load, AddressOf ctlLedgerCardHandler_Load
    End Sub

    ''' <summary>
    ''' Must be attached to a KeyDown event by the caller. Only F10 is handled.
    ''' </summary>
    Sub KeyDownEv(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.F10 Then
            MsgBox("here alright!")
        End If
    End Sub
End Class
