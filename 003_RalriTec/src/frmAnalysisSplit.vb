' Lets the user split a transaction amount across nominal codes and checks that the split adds up
' to that amount before handing it back. The rows live in the "SplitAnalysis" table bound to
' grdSplitAnalysis. They come either from two semicolon-joined strings parsed by the constructor
' or from double-clicking codes in the nominal lookup grid. After each change, CompileSplitFields
' joins the rows back into the two text boxes read by NominalCodeSplit and AmountSplit and
' refreshes the total. Accept rebuilds them once more and compares the total with the checksum.
' Only on a match does it hide the form and raise UpdateControl.
Imports System.Data.SqlClient
Public Class frmAnalysisSplit


    ''' <summary>
    ''' Created by every constructor; all other methods read or append rows through its
    ''' "SplitAnalysis" table.
    ''' </summary>
    Private mobjSplitAnalysis As SplitAnalysis
    ''' <summary>
    ''' Raised only by btnAccept_Click once the total matches, so handlers can read the split
    ''' properties then.
    ''' </summary>
    Public Event UpdateControl()

    ''' <summary>
    ''' Reflects the rows only as of the last CompileSplitFields call, which fills the text box.
    ''' </summary>
    Public ReadOnly Property NominalCodeSplit() As String
        Get
            NominalCodeSplit = Me.txtNominalCodeSplit.Text
        End Get
    End Property

    Public ReadOnly Property AmountSplit() As String
        Get
            AmountSplit = Me.txtAmountSplit.Text
        End Get
    End Property

    Private Sub frmAnalysisSplit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NOMINALTableAdapter.Fill(Me.PribetiaDataSet6.NOMINAL)
        ' Bound columns come only from the designer, because the grid is given its data source
        ' later.
        Me.grdSplitAnalysis.AutoGenerateColumns = False
    End Sub

    Public Sub New(ByVal fSplitChecksumAmount As Double)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Show raises Load, which fills the lookup and turns off AutoGenerateColumns before
        ' anything binds the grid.
        Me.Show()
        curChecksumTotal.Value = fSplitChecksumAmount
        mobjSplitAnalysis = New SplitAnalysis
    End Sub

    Public Sub New(ByVal fSplitChecksumAmount As Double, ByVal sAnalysisCodeSplit As String, ByVal sAnalysisAmountSplit As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.Show()
        curChecksumTotal.Value = fSplitChecksumAmount
        mobjSplitAnalysis = New SplitAnalysis
        ' VB treats a Nothing string as empty here, so both Nothing and "" skip parsing.
        If sAnalysisCodeSplit <> Nothing Then
            Dim drNewAnalysisRow As DataRow
            Dim objNominalCode As clsNominal

            ' The amount string must hold at least as many ";"-separated parts as the code string.
            ' For "4000;5000" with "60;40", this loop adds 4000/60 and leaves "5000" and "40" for
            ' the row after it.
            Do While sAnalysisCodeSplit.Contains(";")
                drNewAnalysisRow = mobjSplitAnalysis.Tables("SplitAnalysis").Rows.Add()

                drNewAnalysisRow.Item("NominalCode") = sAnalysisCodeSplit.Substring(0, sAnalysisCodeSplit.IndexOf(";"))
                objNominalCode = New clsNominal(CStr(drNewAnalysisRow.Item("NominalCode")))
                drNewAnalysisRow.Item("Description") = objNominalCode.sDescription
                drNewAnalysisRow.Item("Amount") = CDbl(sAnalysisAmountSplit.Substring(0, sAnalysisAmountSplit.IndexOf(";")))

                sAnalysisCodeSplit = sAnalysisCodeSplit.Substring(sAnalysisCodeSplit.IndexOf(";") + 1)
                sAnalysisAmountSplit = sAnalysisAmountSplit.Substring(sAnalysisAmountSplit.IndexOf(";") + 1)
            Loop

            ' The text after the last ";" is always one more row, so n separators give n+1 rows.
            drNewAnalysisRow = mobjSplitAnalysis.Tables("SplitAnalysis").Rows.Add()

            drNewAnalysisRow.Item("NominalCode") = sAnalysisCodeSplit
            objNominalCode = New clsNominal(CStr(drNewAnalysisRow.Item("NominalCode")))
            drNewAnalysisRow.Item("Description") = objNominalCode.sDescription
            drNewAnalysisRow.Item("Amount") = CDbl(sAnalysisAmountSplit)
        End If
        Me.grdSplitAnalysis.DataSource = mobjSplitAnalysis
        Me.grdSplitAnalysis.DataMember = "SplitAnalysis"
        CompileSplitFields()

    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.Show()

        ' Add any initialization after the InitializeComponent() call.
        mobjSplitAnalysis = New SplitAnalysis

    End Sub

    ''' <summary>
    ''' Needs a selected row in grdNominalCodes, whose cells 0 and 1 give the code and description.
    ''' The new row starts at amount 0.
    ''' </summary>
    Sub AddLookupValueToSplitGrid()
        Dim drNewAnalysisRow As DataRow
        Dim sCode As String
        Dim sDescription As String
        sCode = CStr(Me.grdNominalCodes.SelectedRows.Item(0).Cells(0).Value)
        sDescription = CStr(Me.grdNominalCodes.SelectedRows.Item(0).Cells(1).Value)


        drNewAnalysisRow = mobjSplitAnalysis.Tables("SplitAnalysis").Rows.Add()

        drNewAnalysisRow.Item("NominalCode") = sCode
        drNewAnalysisRow.Item("Description") = sDescription
        drNewAnalysisRow.Item("Amount") = 0

        ' Binding here also covers the constructors that never bind the grid themselves.
        Me.grdSplitAnalysis.DataSource = mobjSplitAnalysis
        Me.grdSplitAnalysis.DataMember = "SplitAnalysis"
        CompileSplitFields()

    End Sub

    Private Sub CalculateTotal()
        Dim drSplitAnalysis As DataRow
        Dim dTotal As Double
        For Each drSplitAnalysis In mobjSplitAnalysis.Tables("SplitAnalysis").Rows
            dTotal += drSplitAnalysis("Amount")
        Next

        curTotal.Value = dTotal
    End Sub

    Private Sub CompileSplitFields()
        Dim drSplitAnalysis As DataRow
        Dim sNominalCodeSplit As String = ""
        Dim sAmountSplit As String = ""
        Dim fTotal As Double = 0

        For Each drSplitAnalysis In mobjSplitAnalysis.Tables("SplitAnalysis").Rows
            ' The ";" is added only before the second and later entries. Rows 4000/60 and 5000/40
            ' give "4000;5000" and "60;40", the same format the constructor parses.
            sNominalCodeSplit += IIf(sNominalCodeSplit <> "", ";", "") & drSplitAnalysis("NominalCode")
            sAmountSplit += IIf(sAmountSplit <> "", ";", "") & drSplitAnalysis("Amount").ToString
            fTotal += Val(drSplitAnalysis("Amount"))
        Next
        txtNominalCodeSplit.Text = sNominalCodeSplit
        txtAmountSplit.Text = sAmountSplit
        ' Rounds for display: 33.333 + 66.664 = 99.997 shows as 100.00.
        curTotal.Value = CDbl(Format(fTotal, "######0.00"))

    End Sub

    Private Sub grdNominalCodes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdNominalCodes.CellContentClick

    End Sub

    Private Sub grdNominalCodes_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdNominalCodes.CellDoubleClick
        Me.AddLookupValueToSplitGrid()
    End Sub

    Private Sub grdSplitAnalysis_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSplitAnalysis.CellEndEdit
        ' Keeps the joined strings and the total current after each cell edit.
        Me.CompileSplitFields()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' Rebuilt first so the total checked below and the two split properties hold the latest
        ' edits, also after a row was deleted, before UpdateControl handlers read them.
        Me.CompileSplitFields()

        ' A gap over 0.01 keeps the form open with a warning. For example, a total of 95 against a
        ' checksum of 100 is rejected.
        If Math.Abs(Me.curTotal.Value - Me.curChecksumTotal.Value) > 0.01 Then
            clsMessage.ShowWarning("Invalid analysis split", "The analysis split total must match with the amount entered on the transaction screen")
            Exit Sub
        End If

        ' The form is hidden rather than closed, so UpdateControl handlers can still read its
        ' properties.
        Me.Hide()
        RaiseEvent UpdateControl()
    End Sub


End Class
