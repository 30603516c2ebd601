''' <summary>
''' Lets the user split an amount across VAT codes, keeping each code and amount as a row of the
''' "SplitVat" table in a SplitVat dataset shown in grdSplitVat. Rows come from semicolon-separated
''' code and amount strings passed to the constructor, or from double-clicking a code in
''' grdVatCodes, which adds a row with amount 0. After each change, CompileSplitFields joins the
''' rows back into the semicolon strings exposed by VatCodeSplit and AmountSplit and refreshes the
''' total. Accept hides the form and raises UpdateControl only when that total equals the checksum
''' amount, so the caller should read the two properties in its handler.
''' </summary>
Public Class frmVatSplit

    Public Event UpdateControl()

    Private mobjSplitVat As SplitVat

    Public ReadOnly Property VatCodeSplit() As String
        Get
            VatCodeSplit = txtVatCodeSplit.Text
        End Get
    End Property

    Public ReadOnly Property AmountSplit() As String
        Get
            AmountSplit = txtAmountSplit.Text
        End Get
    End Property

    Private Sub frmAnalysisSplit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VATRATESTableAdapter.Fill(Me.VatDataSet11.VATRATES)
        grdSplitVat.AutoGenerateColumns = False
    End Sub
    Sub New(ByVal fSplitChecksumAmount As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()
        curChecksumTotal.Value = fSplitChecksumAmount
        mobjSplitVat = New SplitVat()

    End Sub
    Sub New(ByVal fSplitChecksumAmount As Double, ByVal sVatCodeSplit As String, ByVal sVatAmountSplit As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim drnew As DataRow
        Me.Show()
        curChecksumTotal.Value = fSplitChecksumAmount
        mobjSplitVat = New SplitVat()
        ' Comparing a String to Nothing in VB treats Nothing as an empty string, so both null and
        ' "" skip parsing and leave the table empty.
        If sVatCodeSplit <> Nothing Then
            ' Each pass cuts the text before the first semicolon from both strings, so the amount
            ' list needs a semicolon wherever the code list has one; "A;B" with "10;5" gives rows
            ' (A, 10) and (B, 5).
            While sVatCodeSplit.Contains(";")
                drnew = mobjSplitVat.Tables("SplitVat").Rows.Add
                drnew("VatCode") = sVatCodeSplit.Substring(0, sVatCodeSplit.IndexOf(";"))
                drnew("Amount") = CDbl(sVatAmountSplit.Substring(0, sVatAmountSplit.IndexOf(";")))
                sVatCodeSplit = sVatCodeSplit.Substring(sVatCodeSplit.IndexOf(";") + 1)
                sVatAmountSplit = sVatAmountSplit.Substring(sVatAmountSplit.IndexOf(";") + 1)
            End While
            ' The part after the last semicolon, or the whole string when there is none, becomes
            ' the final row.
            drnew = mobjSplitVat.Tables("SplitVat").Rows.Add
            drnew("VatCode") = sVatCodeSplit
            drnew("Amount") = CDbl(sVatAmountSplit)
        End If

        grdSplitVat.DataSource = mobjSplitVat
        grdSplitVat.DataMember = "SplitVat"
        CompileSplitFields()

    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()
        mobjSplitVat = New SplitVat()

    End Sub
    Public Sub AddLookupValueToSplitGrid()

        Dim drnew As DataRow
        Dim sGrid As String
        ' Takes the first cell of the first selected row, so a row must be selected.
        sGrid = CStr(grdVatCodes.SelectedRows(0).Cells(0).Value)
        drnew = mobjSplitVat.Tables("SplitVat").Rows.Add
        drnew("VatCode") = sGrid
        drnew("Amount") = 0
        grdSplitVat.DataSource = mobjSplitVat
        grdSplitVat.DataMember = "SplitVat"
        CompileSplitFields()

    End Sub
    Private Sub CalculateTotal()

        Dim dr As DataRow
        Dim curTot As Double

        For Each dr In mobjSplitVat.Tables("SplitVat").Rows
            curTot += dr("Amount")
        Next

        curTotal.Value = curTot

    End Sub
    Private Sub CompileSplitFields()

        Dim dr As DataRow
        Dim sVatCodeSplit As String = ""
        Dim sVatAmountSplit As String = ""
        Dim curTot As Double = 0

        For Each dr In mobjSplitVat.Tables("SplitVat").Rows
            ' The separator goes only between items: rows (A, 10) and (B, 5) give "A;B", "10;5"
            ' and a total of 15.00.
            sVatCodeSplit += IIf(sVatCodeSplit <> "", ";", "") & dr("VatCode")
            sVatAmountSplit += IIf(sVatAmountSplit <> "", ";", "") & dr("Amount").ToString
            curTot += Val(dr("Amount"))
        Next
        txtVatCodeSplit.Text = sVatCodeSplit
        txtAmountSplit.Text = sVatAmountSplit

        curTotal.Value = Format(curTot, "######0.00")

    End Sub

    Private Sub grdVatCodes_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdVatCodes.CellDoubleClick

        AddLookupValueToSplitGrid()

    End Sub

    Private Sub grdSplitVat_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSplitVat.CellEndEdit

        CompileSplitFields()

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click

        'accept and raise event to pass data back to caller form
        CompileSplitFields()
        ' Recompiling first makes the comparison use the latest cell edits.
        If curTotal.Value <> curChecksumTotal.Value Then
            clsMessage.ShowWarning("Invalid amount split", "Total of vat split does not match with checksum total.")
        Else
            ' Hiding rather than closing keeps the form alive, so handlers of UpdateControl can
            ' still read VatCodeSplit and AmountSplit.
            Me.Hide()
            RaiseEvent UpdateControl()
        End If

    End Sub
End Class
