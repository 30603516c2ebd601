''' <summary>
''' Lets the user edit a grid bound to the dsGridFields of the ctlCustomise it is given, then asks
''' that control to save. The constructor stores the control, binds the grid and shows the form
''' without blocking. Save's result decides whether the form hides with a success message or stays
''' open with a warning.
''' </summary>
Public Class frmCustomise
    Private mobjctlCustomise As ctlCustomise

    Private Sub frmCustomise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New(ByRef objctlCustomise As ctlCustomise)
        Call MyBase.New

        InitializeComponent()

        mobjctlCustomise = objctlCustomise

        ' With column generation off, the grid shows only its designer-defined columns.
        grdCustomiseColumns.AutoGenerateColumns = False
        grdCustomiseColumns.DataSource = mobjctlCustomise.dsGridFields

        Me.Show()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim bSuccess As Boolean

        bSuccess = mobjctlCustomise.Save()

        If bSuccess Then
            clsMessage.ShowInfo("Action successful", "Customisation was saved successfully")
            Me.Hide()
        Else
            clsMessage.ShowWarning("Action failed", "Save customisation failed")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

End Class
