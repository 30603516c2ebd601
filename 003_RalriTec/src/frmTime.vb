' Shows the TIME table, filled from its table adapter on load. Add opens an add form in add mode,
' and that form's UpdateGrid event refills the table so new rows appear.
Imports RalriTec.Enums
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class frmTime

  ''' <summary>
  ''' WithEvents lets UpdateGrid be handled, and each Add click replaces this reference.
  ''' </summary>
  Private WithEvents objfrmTimeAdd As frmTimeAdd

  Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.Show()
  End Sub

 
  Private Sub frmTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.TIMETableAdapter.Fill(PribetiaDataSet10.TIME)
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    ' Hides rather than closes, so the form stays alive for reuse.
    Me.Hide()
  End Sub

  Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
    objfrmTimeAdd = New frmTimeAdd(enumFORMMODE.enumFORMMODE_ADD)
  End Sub

  Private Sub objfrmTimeAdd_UpdateGrid() Handles objfrmTimeAdd.UpdateGrid
    TIMETableAdapter.Fill(PribetiaDataSet10.TIME)
  End Sub

End Class
