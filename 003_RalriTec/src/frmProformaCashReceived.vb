''' <summary>
''' Shows proforma debtor records from the DEBTORS_PROFORMA table, opens an add form on request, and
''' reloads the table whenever that add form raises UpdateGrid. The constructor displays the form
''' itself, and the close button only hides it.
''' </summary>
Public Class frmProformaCashReceived

    Private WithEvents objfrmProformaCashReceivedAdd As frmProformaCashReceivedAdd

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        Me.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding rather than closing keeps this instance and its loaded data available.
        Me.Hide()
    End Sub

    Private Sub frmProformaCashReceived_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DEBTORS_PROFORMATableAdapter.Fill(DsProformaCashReceived.DEBTORS_PROFORMA)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Assigning to the WithEvents field hooks this add form's UpdateGrid event and unhooks the
        ' previously opened one.
        objfrmProformaCashReceivedAdd = New frmProformaCashReceivedAdd
    End Sub

    Private Sub objfrmProformaCashReceivedAdd_UpdateGrid() Handles objfrmProformaCashReceivedAdd.UpdateGrid
        ' Refetches the whole table so records added elsewhere appear.
        DEBTORS_PROFORMATableAdapter.Fill(DsProformaCashReceived.DEBTORS_PROFORMA)
    End Sub
End Class
