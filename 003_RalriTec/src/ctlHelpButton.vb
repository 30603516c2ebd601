''' <summary>
''' Opens the help topic named by HelpDocument, from the file at gobjSystemSettings.sHelpFilePath,
''' when the button is clicked, with this control as the help window's parent.
''' </summary>
Public Class ctlHelpButton

    Private psHelpDocument As String
    Public Property HelpDocument() As String
        Get
            Return psHelpDocument
        End Get
        Set(ByVal value As String)
            psHelpDocument = value
        End Set
    End Property


    Private Sub ctlHelpButton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Help.ShowHelp(Me, gobjSystemSettings.sHelpFilePath, Me.HelpDocument)
    End Sub
End Class
