''' <summary>
''' A form class that declares no members or event handlers here.
''' </summary>
Public Class frmClientMatter2

End Class
