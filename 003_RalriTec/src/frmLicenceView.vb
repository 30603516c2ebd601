''' <summary>
''' Shows a licence in a modal dialog, optionally with an install button; the licence lives on the
''' embedded display control, which the property reads and writes directly.
''' </summary>
Public Class frmLicenceView

    Public Property objLicence() As clsLicence
        Get
            Return CtlLicenceDisplay1.objLicence
        End Get
        Set(ByVal value As clsLicence)
            CtlLicenceDisplay1.objLicence = value
        End Set
    End Property


    ''' <summary>
    ''' Sets the licence and button visibility before ShowDialog, which blocks until the dialog
    ''' closes.
    ''' </summary>
    Public Sub LoadForView(ByRef objLicence As clsLicence, ByVal bInstallOption As Boolean)
        Me.objLicence = objLicence
        btnInstall.Visible = bInstallOption
        Me.ShowDialog()
    End Sub

    Private Sub frmLicenceView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding ends the modal ShowDialog without disposing the form, so objLicence stays
        ' readable afterwards.
        Me.Hide()
    End Sub
End Class
