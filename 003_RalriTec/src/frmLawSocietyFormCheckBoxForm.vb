''' <summary>
''' A small modeless dialog for editing one clsLawSocietyFormEntryCheckBoxItem: the constructor
''' fills the title, description and text box from the item and shows the form itself. OK writes the
''' text back into the item's FormValue, and Cancel leaves it unchanged. Both only hide the form, so
''' the instance and its item reference stay alive.
''' </summary>
Public Class frmLawSocietyFormCheckBoxForm

    Private udtLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem

    Public Sub New(ByVal objLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem)

        ' This call is required by the designer.
        InitializeComponent()

        udtLawSocietyFormEntryCheckBoxItem = objLawSocietyFormEntryCheckBoxItem
        Me.Text = udtLawSocietyFormEntryCheckBoxItem.FormTitle
        lblDescription.Text = udtLawSocietyFormEntryCheckBoxItem.FormDescription
        txtValue.Text = udtLawSocietyFormEntryCheckBoxItem.FormValue

        Me.Show()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        udtLawSocietyFormEntryCheckBoxItem.FormValue = txtValue.Text
        Me.Hide()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub
End Class
