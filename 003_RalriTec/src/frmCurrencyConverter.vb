''' <summary>
''' Loads the currency list from dbGetAllCurrencies into cboCurrencies, multiplies the typed amount
''' by the selected currency's LocalValue, raises CalcDone with the currency code, the foreign
''' amount and the local amount, then hides itself. The TextBox1 handlers share bFocusChange:
''' GotFocus sets it, the next Click selects all the text and clears it, and LostFocus reformats the
''' amount.
''' </summary>
Public Class frmCurrencyConverter
    Dim colCurrencies As List(Of clsCurrency)
    Public bFocusChange As Boolean

    Public Event CalcDone(ByVal sForeignCurr As String, ByVal fForeignAmt As Double, ByVal fLocalAmt As Double)

    Private Sub frmCurrencyConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        colCurrencies = dbGetAllCurrencies()
        cboCurrencies.DataSource = colCurrencies
        cboCurrencies.DisplayMember = "Name"
        ' With Code as the value member, SelectedValue yields the currency code that
        ' btnCalculate_Click passes to GetCurrencyByCode.
        cboCurrencies.ValueMember = "Code"
    End Sub

    ''' <summary>
    ''' Linear search over the loaded list: the first currency whose Code matches wins, and Nothing
    ''' comes back when no code matches.
    ''' </summary>
    Private Function GetCurrencyByCode(ByVal sCode As String) As clsCurrency
        For Each objCurrency As clsCurrency In colCurrencies
            If objCurrency.Code = sCode Then
                Return objCurrency
            End If
        Next
        Return Nothing
    End Function

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim objCurrency As clsCurrency = GetCurrencyByCode(CStr(cboCurrencies.SelectedValue))
        Dim sForeignCurr As String
        Dim fForeignAmt As Double
        Dim fLocalAmt As Double

        ' When no currency matches, no event is raised and the form stays open.
        If Not objCurrency Is Nothing Then
            sForeignCurr = CStr(cboCurrencies.SelectedValue)
            ' Val reads the leading number and always treats a dot as the decimal separator, so
            ' "12.5abc" gives 12.5 and "abc" gives 0; with a LocalValue of 2 the local amount is
            ' then 25.
            fForeignAmt = Val(TextBox1.Text)
            fLocalAmt = fForeignAmt * objCurrency.LocalValue

            RaiseEvent CalcDone(sForeignCurr, fForeignAmt, fLocalAmt)

            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Only the first click after gaining focus selects everything, so later clicks can place the
    ''' caret normally.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        If bFocusChange Then
            TextBox1.SelectAll()
            bFocusChange = False
        End If
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        bFocusChange = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' Shows the amount with two decimals and a dot, which Val reads back, so "12.6" is shown
        ' as "12.60" in any culture.
        TextBox1.Text = Val(TextBox1.Text).ToString("######0.00", Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
