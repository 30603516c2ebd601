''' <summary>
''' Lets a user type or look up a client code, checks it against the database and shows the client
''' name in lblClientName. Every text box change is copied into _Client and raises Changed. The
''' setter, the lookup button and a failed check therefore all notify listeners through the text
''' box. A failed check warns and clears both the code and the name.
''' </summary>
Public Class ctlLookupClient

  Public Event Changed()

  Private mobjfrmClient As frmClient
  Private _Client As String

  Public Property Client() As String
    Get
      Return _Client
    End Get
    Set(ByVal Value As String)
      _Client = Value
      ' An empty or Nothing value skips validation, so clearing the control never shows a warning.
      If Value <> vbNullString Then
        If ValidateClient() Then
          Me.txtClient.Text = _Client
        Else
          Me.txtClient.Text = ""
        End If
      Else
        Me.txtClient.Text = _Client
      End If
    End Set
  End Property


  Public Sub SetFocus()
    txtClient.Focus()
  End Sub

  Private Sub ctlLookupClient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
    mobjfrmClient = New frmClient
    mobjfrmClient.LoadForLookup(Me, "")
    If mobjfrmClient.sLookUpValue <> "" Then
      txtClient.Text = mobjfrmClient.sLookUpValue
    End If
    mobjfrmClient = Nothing
  End Sub

  Private Function ValidateClient() As Boolean
    Dim sClientName As String
    Dim bResult As Boolean

    bResult = DataAccess.dbValidateClient(_Client, sClientName)
    If bResult = True Then
      lblClientName.Text = sClientName
    Else
      ' Re-enters the Client setter with an empty value, which skips validation, so this cannot
      ' loop back into ValidateClient.
      Me.Client = ""
      clsMessage.ShowWarning("Invalid CLIENT", "")
      txtClient.Text = ""
      lblClientName.Text = ""
    End If
    Return bResult
  End Function


  Private Sub txtClient_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.LostFocus
    ' Text typed by hand is checked only here, since TextChanged just stores it.
    If _Client IsNot Nothing Then
      If _Client <> "" Then
        ValidateClient()
      End If
    End If
  End Sub

  Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
    _Client = txtClient.Text
    RaiseEvent Changed()
  End Sub

End Class
