''' <summary>
''' Help > about: the program and database versions, the registration and the licence. Shown
''' from its constructor.
''' </summary>
Public Class frmabout

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblVersion.Text = "Version " & gobjVersion.getAppVersion()
        lblDBVersion.Text = "Database version " & gobjVersion.getDBVersion()
        lblRegistration.Text = "Registration: " & gobjRegistration.sStatusDesc & IIf(gobjRegistration.sPracticeName <> "", " - " & gobjRegistration.sPracticeName, "")
        If Year(gobjLicence.dExpiry) > 1000 Then
            lblLicence.Text = "Licence expires " & Format(gobjLicence.dExpiry, "d")
        Else
            lblLicence.Text = "Licence: " & gobjLicence.sDescription
        End If
        lblCopyright.Text = "Pribetia Software"

        Me.ShowDialog()

    End Sub

End Class
