''' <summary>
''' Empty form shown as a busy indicator while files are copied.
''' </summary>
Public Class frmProgress

End Class
