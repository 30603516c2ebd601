''' <summary>
''' Empty class body; clsReports constructs one and calls Show on it.
''' </summary>
Public Class frmHello

End Class
