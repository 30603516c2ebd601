''' <summary>
''' Holds a handler for the btnLookup click, and that handler performs no action.
''' </summary>
Public Class ClientMatterSelect

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click

    End Sub


End Class
