''' <summary>
''' This form has no code. Its layout is all in the designer file.
''' </summary>
Public Class frmTest

End Class
