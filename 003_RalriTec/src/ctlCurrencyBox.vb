''' <summary>
''' Edits a money amount in a text box: setting Value writes the text with two decimals, and the
''' stored value is taken back from the text on Enter or when focus leaves, where the text is
''' reformatted and BoxLostFocus is raised. Key presses are limited to digits, backspace, point and
''' minus, with one point and at most two digits after it. With bNudgeFix on and a nonzero value set
''' through Value, a typed value more than 0.025 away from it is rejected; for example, 10.00
''' accepts 10.02 but not 10.03. F12 opens a currency converter whose result fills the local and
''' foreign boxes.
''' </summary>
Public Class ctlCurrencyBox

    Event BoxLostFocus()
    Event BoxTextChanged()
    Event BoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    Public bFocusChange As Boolean
    Public bShowForeignCurr As Boolean
    Public _bNudgeFix As Boolean

    Private WithEvents objfrmCurrencyConverter As frmCurrencyConverter

    Private _Value As Double
    Public Property Value() As Double
        Get
            Return _Value
        End Get
        Set(ByVal value As Double)
            _Value = value
            If bNudgeFix Then _NudgeFixValue = value
            TextBox1.Text = _Value.ToString("#######0.00", Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property

    Private _NudgeFixValue As Double

    Private Sub objfrmCurrencyConverter_CalcDone(ByVal sForeignCurr As String, ByVal fForeignAmt As Double, ByVal fLocalAmt As Double) Handles objfrmCurrencyConverter.CalcDone
        txtForeignCurr.Text = sForeignCurr
        txtForeignAmt.Text = fForeignAmt.ToString("######0.00", Globalization.CultureInfo.InvariantCulture)
        TextBox1.Text = fLocalAmt.ToString("######0.00", Globalization.CultureInfo.InvariantCulture)
    End Sub

    Public Property IsReadOnly() As Boolean
        Get
            Return TextBox1.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            TextBox1.ReadOnly = value
        End Set
    End Property

    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        If bFocusChange Then
            TextBox1.SelectAll()
            bFocusChange = False
        End If
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        bFocusChange = True
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.F12 Then
            txtForeignCurr.Text = Nothing
            txtForeignAmt.Text = Nothing
            objfrmCurrencyConverter = New frmCurrencyConverter
            objfrmCurrencyConverter.Show()
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            If Not (bNudgeFix AndAlso _NudgeFixValue <> 0 AndAlso Math.Abs(Val(TextBox1.Text) - _NudgeFixValue) > 0.025) Then
                _Value = Val(TextBox1.Text)
            End If
        End If

        'prevent more than one decimal point
        If e.KeyChar = "." AndAlso TextBox1.Text.Contains(".") Then
            e.Handled = True
        End If

        If (Char.IsDigit(e.KeyChar) = False And e.KeyChar <> Chr(Keys.Back) And e.KeyChar <> "." And e.KeyChar <> "-") Then
            e.Handled = True
        End If

        'prevent more than 2 digits after decimal point (except for BACKSPACE)
        If (e.KeyChar <> Chr(Keys.Back) And TextBox1.SelectedText = Nothing And TextBox1.Text.Contains(".") = True) Then
            If TextBox1.Text.IndexOf(".") + 2 < TextBox1.Text.Length Then
                e.Handled = True
            End If
        End If

        RaiseEvent BoxKeyPress(sender, e)
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If bNudgeFix Then
            If _NudgeFixValue <> 0 Then
                If Math.Abs(Val(TextBox1.Text) - _NudgeFixValue) > 0.025 Then
                    MsgBox("Invalid value")
                    TextBox1.Text = _Value.ToString("######0.00", Globalization.CultureInfo.InvariantCulture)
                    Exit Sub
                End If
            End If
        End If
        _Value = Val(TextBox1.Text)
        TextBox1.Text = _Value.ToString("######0.00", Globalization.CultureInfo.InvariantCulture)
        RaiseEvent BoxLostFocus()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        RaiseEvent BoxTextChanged()
    End Sub

    Public Property bNudgeFix() As Boolean
        Get
            Return _bNudgeFix
        End Get
        Set(ByVal value As Boolean)
            _bNudgeFix = value
        End Set
    End Property

    Public Property ShowForeignCurr() As Boolean
        Get
            Return bShowForeignCurr
        End Get
        Set(ByVal value As Boolean)
            bShowForeignCurr = value
            txtForeignCurr.Visible = value
            txtForeignAmt.Visible = value
        End Set
    End Property

    ReadOnly Property ForeignCurrencySelected() As Boolean
        Get
            Return IIf(txtForeignCurr.Text <> Nothing, True, False)
        End Get
    End Property

    ReadOnly Property ForeignCurr() As String
        Get
            Return txtForeignCurr.Text
        End Get
    End Property

    ReadOnly Property ForeignAmt() As Double
        Get
            Return Val(txtForeignAmt.Text)
        End Get
    End Property

End Class
