''' <summary>
''' Modal wait window shown by General.ShowProgress while General.Thread1 talks to the vendor's
''' service; it closes itself when the thread has finished.
''' </summary>
Public Class frmRegisterProgress

    Private Sub frmRegisterProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If General.Thread1 Is Nothing OrElse Not General.Thread1.IsAlive Then
            Timer1.Enabled = False
            Me.Close()
        End If
    End Sub

End Class
