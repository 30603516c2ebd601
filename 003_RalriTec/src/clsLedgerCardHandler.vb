''' <summary>
''' An empty class with no members, holding no state or behaviour.
''' </summary>
Public Class clsLedgerCardHandler
End Class
