' Lets a user choose a client/matter pair in one of three ways: typing "client/matter", using a
' lookup form, or typing a matter reference in txtRef when the OURREF module and the
' MATTERSELECTBYREF setting are both on. Each text box change is copied into _ClientMatter or _Ref
' and raises Changed. Validation runs from the ClientMatter and Ref setters or when a box loses
' focus. It calls DataAccess, stores Client and Matter, rewrites the text as client/matter and
' shows the name in lblClientMatter. Lookup results are only written into the text boxes and wait
' for that later check.
Partial Public Class ctlLookupClientMatter

  Public Event Changed()

  Private mobjfrmClientMatter As frmClientMatter
  Private mobjfrmMatter As frmMatter

  ''' <summary>
  ''' Caption label supplied by the host. Load changes its text to "Matter Ref" in reference mode
  ''' and casts it with CType to Label there, so any other control type fails at that point.
  ''' </summary>
  Private mobjLabel As Control
  Public Property objLabel() As Control
    Get
      Return mobjLabel
    End Get

    Set(ByVal Value As Control)
      mobjLabel = Value
    End Set
  End Property

  Private _ClientMatter As String

  Private _Client As String
  Private _Matter As String
  Private _Ref As String

  Public Sub SetFocus()
    txtClientMatter.Focus()
  End Sub

  ''' <summary>
  ''' When True, the plain lookup button opens the split lookup instead of the normal one.
  ''' </summary>
  Public Property ForceSplit() As Boolean
    Get
      Return _bForceSplit
    End Get
    Set(ByVal value As Boolean)
      _bForceSplit = value
    End Set
  End Property

  ''' <summary>
  ''' HideSplitLookup and EnableSplit both read and write btnSplitLookup.Visible as opposite views,
  ''' so setting one always changes the other.
  ''' </summary>
  Public Property HideSplitLookup() As Boolean
    Get
      Return Not btnSplitLookup.Visible
    End Get
    Set(ByVal Value As Boolean)
      btnSplitLookup.Visible = Not Value
    End Set
  End Property

  Public Property EnableSplit() As Boolean
    Get
      Return btnSplitLookup.Visible
    End Get
    Set(ByVal Value As Boolean)
      btnSplitLookup.Visible = Value
    End Set
  End Property

  Public Property SplitVerifyAmount() As Double
    Get
      Return _SplitVerifyAmount
    End Get
    Set(ByVal value As Double)
      _SplitVerifyAmount = value
    End Set
  End Property

  Public Property SplitClient() As String
    Get
      Return _SplitClient
    End Get
    Set(ByVal value As String)
      _SplitClient = value
    End Set
  End Property

  Public Property SplitMatter() As String
    Get
      Return _SplitMatter
    End Get
    Set(ByVal value As String)
      _SplitMatter = value
    End Set
  End Property

  Public Property SplitAmount() As String
    Get
      Return _SplitAmount
    End Get
    Set(ByVal value As String)
      _SplitAmount = value
    End Set
  End Property

  ''' <summary>
  ''' Setting True writes [SPLIT] into the text box, whose TextChanged makes _ClientMatter "[SPLIT]"
  ''' and raises Changed, and ValidateTextbox accepts that text. Setting False leaves the text and
  ''' label as they are.
  ''' </summary>
  Public Property Split() As Boolean
    Get
      Return _Split
    End Get
    Set(ByVal Value As Boolean)
      _Split = Value
      If Value Then
        txtClientMatter.Text = "[SPLIT]"
        lblClientMatter.Text = "[SPLIT]"
      End If
    End Set
  End Property

  ''' <summary>
  ''' Client and Matter are plain stores; the validators fill them and empty them on failure.
  ''' </summary>
  Public Property Client() As String
    Get
      Return _Client
    End Get
    Set(ByVal Value As String)
      _Client = Value
    End Set
  End Property

  Public Property Matter() As String
    Get
      Return _Matter
    End Get
    Set(ByVal Value As String)
      _Matter = Value
    End Set
  End Property

  Public Property ClientMatter() As String
    Get
      Return _ClientMatter
    End Get
    Set(ByVal Value As String)
      Dim bResult As Boolean
      _ClientMatter = Value
      ' An empty or Nothing value skips validation and leaves bResult False, so the text box is
      ' cleared.
      If Value <> vbNullString Then
        bResult = ValidateClientMatter()
      End If
      ' On success ValidateClientMatter has already rewritten the text and TextChanged copied it
      ' back into _ClientMatter, so this writes the normalised client/matter form.
      If bResult Then
        Me.txtClientMatter.Text = _ClientMatter
      Else
        Me.txtClientMatter.Text = ""
      End If
    End Set
  End Property

  Public Property Ref() As String
    Get
      Return _Ref
    End Get
    Set(ByVal Value As String)
      Dim bResult As Boolean
      _Ref = Value
      If Value <> vbNullString Then
        bResult = ValidateRef()
      End If
      If bResult Then
        Me.txtRef.Text = _Ref
      Else
        Me.txtRef.Text = ""
      End If
    End Set
  End Property

  ''' <summary>
  ''' True only while a warning box is open. Both LostFocus handlers skip validation meanwhile, so
  ''' the focus the box takes from the text box does not check the same bad entry a second time.
  ''' </summary>
  Private _bClear As Boolean
  Private _bForceSplit As Boolean

  Private _Split As Boolean
  Private _SplitVerifyAmount As Double
  Private _SplitClient As String
  Private _SplitMatter As String
  Private _SplitAmount As String

  Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click
    If _bForceSplit Then
      'lookup as split
      btnSplitLookup_Click(sender, e)
      Return  'EXIT!
    End If

    ' Same condition Load uses to show txtRef, so the lookup fills whichever entry box is visible.
    If gobjModuleManager.IsModuleEnabled(clsModuleManager.enumMODULE.enumMODULE_OURREF) _
    AndAlso gobjSystemSettings("MATTERSELECTBYREF").BooleanValue _
    Then

      mobjfrmMatter = New frmMatter
      mobjfrmMatter.LoadForLookup(Me, "")
      If mobjfrmMatter.sLookUpValue <> "" Then
        ' Writing the box only updates _Ref through TextChanged; the reference is resolved later,
        ' when txtRef loses focus.
        txtRef.Text = mobjfrmMatter.sLookUpValue
      End If
      mobjfrmClientMatter = Nothing

    Else

      mobjfrmClientMatter = New frmClientMatter
      mobjfrmClientMatter.LoadForLookup(Me, "")
      If mobjfrmClientMatter.sLookUpValue <> "" Then
        txtClientMatter.Text = mobjfrmClientMatter.sLookUpValue
      End If
      mobjfrmClientMatter = Nothing
    End If
  End Sub

  Private Sub txtClientMatter_ChangeUICues(ByVal sender As System.Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles txtClientMatter.ChangeUICues

  End Sub

  Private Sub txtClientMatter_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClientMatter.LostFocus
    If _ClientMatter IsNot Nothing Then
      If _ClientMatter <> vbNullString Then
        If Not _bClear Then
          ' A failed check has already emptied the box; focus returns so the user re-enters a
          ' value.
          If Not ValidateClientMatter() Then
            txtClientMatter.Focus()
          End If
        End If
      End If
    End If
  End Sub

  Private Function ValidateClientMatter() As Boolean
    Dim sClientMatter As String
    Dim iPos As Integer
    Dim sClient As String
    Dim sMatter As String
    Dim sName As String
    Dim bResult As Boolean

    sClientMatter = _ClientMatter
    ' Splits at the final slash, so "X/Y/7" gives client "X/Y" and matter "7"; with no slash iPos
    ' is -1.
    iPos = sClientMatter.LastIndexOf("/")

    '/matter no client
    If iPos = 0 Or iPos = sClientMatter.Length - 1 Then
      Client = ""
      Matter = ""
      _bClear = True
      clsMessage.ShowWarning("Invalid CLIENT/MATTER", "")
      _bClear = False
      txtClientMatter.Text = ""
      Return False
    End If

    'get client and matter
    'No slash = client
    If sClientMatter.Contains("/") Then
      sClient = sClientMatter.Substring(0, iPos)
      sMatter = sClientMatter.Substring(iPos + 1)
    Else
      sClient = sClientMatter
      sMatter = ""
    End If

    'get client name
    sName = ""
    'validate
    bResult = DataAccess.dbValidateClientMatter(sClient, sMatter, sName)
    If bResult Then
      ' Client and Matter are set before the text write below, so handlers of the Changed it
      ' raises already see the new pair.
      Client = sClient
      Matter = sMatter
      ' Rewrites the entry as client/matter, so "AB" becomes "AB/<its only matter>". This raises
      ' TextChanged, which refreshes _ClientMatter and Changed.
      txtClientMatter.Text = String.Concat(sClient, "/", sMatter)
      lblClientMatter.Text = sName
    Else
      Client = ""
      Matter = ""
      _bClear = True
      clsMessage.ShowWarning("Invalid CLIENT/MATTER", "")
      _bClear = False
      txtClientMatter.Text = ""
      lblClientMatter.Text = ""
    End If

    Return bResult
  End Function

  ''' <summary>
  ''' Checks the text box as it stands, for the host, without warnings and without changing Client,
  ''' Matter or the text. Only lblClientMatter can be cleared, and on success the label is left as
  ''' it was. Unlike ValidateClientMatter it requires a slash, so a bare client code fails.
  ''' </summary>
  Public Function ValidateTextbox() As Boolean
    Dim sClientMatter As String
    Dim iPos As Integer
    Dim sClient As String
    Dim sMatter As String
    Dim sName As String
    Dim bResult As Boolean

    sClientMatter = txtClientMatter.Text

    ' Split entries pass without a database call.
    If sClientMatter = "[SPLIT]" Then
      Return True
    End If

    'valid for dbValidateClientMatter
    If Not sClientMatter.Contains("/") Then
      lblClientMatter.Text = ""
      Return False
    End If

    iPos = sClientMatter.LastIndexOf("/")

    'valid for dbValidateClientMatter
    If iPos = 0 Or iPos = sClientMatter.Length - 1 Then
      lblClientMatter.Text = ""
      Return False
    End If

    'get client and matter
    sClient = sClientMatter.Substring(0, iPos)
    sMatter = sClientMatter.Substring(iPos + 1)

    'get client name
    sName = ""
    'validate
    bResult = DataAccess.dbValidateClientMatter(sClient, sMatter, sName)
    If Not bResult Then
      lblClientMatter.Text = ""
    End If

    Return bResult
  End Function

  Private Sub txtClientMatter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClientMatter.TextChanged
    _ClientMatter = txtClientMatter.Text
    RaiseEvent Changed()
  End Sub

  ''' <summary>
  ''' Lets the host raise Changed without changing any text.
  ''' </summary>
  Public Sub RaiseChangedEvent()
    RaiseEvent Changed()
  End Sub

  ''' <summary>
  ''' Writes the chosen value into txtClientMatter in both modes, including reference mode where
  ''' Load hides that box, and does not validate it here.
  ''' </summary>
  Private Sub btnSplitLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplitLookup.Click

    If gobjModuleManager.IsModuleEnabled(clsModuleManager.enumMODULE.enumMODULE_OURREF) _
    AndAlso gobjSystemSettings("MATTERSELECTBYREF").BooleanValue _
    Then

      mobjfrmMatter = New frmMatter
      mobjfrmMatter.LoadForSplitLookup(Me, "")
      If mobjfrmMatter.sLookUpValue <> "" Then
        txtClientMatter.Text = mobjfrmMatter.sLookUpValue
      End If
      mobjfrmMatter = Nothing

    Else

      mobjfrmClientMatter = New frmClientMatter
      mobjfrmClientMatter.LoadForSplitLookup(Me, "")
      If mobjfrmClientMatter.sLookUpValue <> "" Then
        txtClientMatter.Text = mobjfrmClientMatter.sLookUpValue
      End If
      mobjfrmClientMatter = Nothing
    End If
  End Sub

  Private Sub ctlLookupClientMatter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    'get this on Load, as on start up at designer call there will not be an objSystemSettings yet!
    If gobjSystemSettings Is Nothing Then Return

    ' Exactly one entry box is visible: txtRef in reference mode, txtClientMatter otherwise.
    txtRef.Visible = (gobjModuleManager.IsModuleEnabled(clsModuleManager.enumMODULE.enumMODULE_OURREF) _
    And gobjSystemSettings("MATTERSELECTBYREF").BooleanValue)

    txtClientMatter.Visible = Not txtRef.Visible

    If mobjLabel IsNot Nothing Then
      If gobjModuleManager.IsModuleEnabled(clsModuleManager.enumMODULE.enumMODULE_OURREF) _
       AndAlso gobjSystemSettings("MATTERSELECTBYREF").BooleanValue Then

        CType(mobjLabel, Label).Text = "Matter Ref"
      End If
    End If
  End Sub


  ''' <summary>
  ''' Resolves _Ref through dbValidateRef, which also receives the current client/matter text. On
  ''' success it fills Client, Matter and the name and writes the pair into txtClientMatter, raising
  ''' Changed. On failure it warns and empties the reference, the pair and the label.
  ''' </summary>
  Private Function ValidateRef() As Boolean
    Dim sClient As String
    Dim sMatter As String
    Dim sCurrentClientMatter As String
    Dim sName As String
    Dim bResult As Boolean

    sCurrentClientMatter = _ClientMatter
    sName = ""

    'pass in the existing clientmatter
    bResult = DataAccess.dbValidateRef(_Ref, sClient, sMatter, sCurrentClientMatter, sName)
    If bResult Then

      Client = sClient
      Matter = sMatter
      lblClientMatter.Text = sName
      txtClientMatter.Text = String.Concat(sClient, "/", sMatter)

    Else
      Client = ""
      Matter = ""
      _bClear = True
      clsMessage.ShowWarning("Invalid OURREF", "")
      _bClear = False
      txtRef.Text = ""
      txtClientMatter.Text = ""
      lblClientMatter.Text = ""
    End If

    Return bResult

  End Function

  Private Sub txtRef_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRef.LostFocus
    If _Ref IsNot Nothing Then
      If _Ref <> vbNullString Then
        If Not _bClear Then
          ValidateRef()
        End If
      End If
    End If
  End Sub

  Private Sub txtRef_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRef.TextChanged
    _Ref = txtRef.Text
    RaiseEvent Changed()
  End Sub
End Class
