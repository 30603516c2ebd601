''' <summary>
''' Shows the current licence and lets the user pick, check and install a licence file. The
''' constructor shows the form modally when forced, and otherwise non-modally. The forced flag swaps
''' which of the Exit and Close buttons is usable. Picking a file builds a licence object and checks
''' its hash, and only a passing file enables Install. Install rebuilds the licence from the path in
''' the text box and saves it, while the view link reads the dialog's last file name.
''' </summary>
Public Class frmLicence

    Dim pbForced As Boolean
    Public Property bForced() As Boolean
        Get
            bForced = pbForced
        End Get
        Set(ByVal value As Boolean)
            ' Keeps the buttons in step with the flag: forced shows Exit and disables Close,
            ' unforced hides Exit and enables Close.
            pbForced = value
            btnExit.Visible = pbForced
            btnClose.Enabled = Not (pbForced)
        End Set
    End Property

    Sub New(ByVal bForced As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If gobjLicence.IsValid = False Then pnlNoLicence.Visible = True
        CtlLicenceDisplay1.objLicence = General.gobjLicence
        ' Set through the property rather than the field so the button states are applied before
        ' the form is shown.
        Me.bForced = bForced
        If Me.bForced Then
            'Begin form as modal
            Me.TabControl1.SelectedIndex = 1
            ' ShowDialog blocks here, so in forced mode New returns only after the form closes.
            Me.ShowDialog()
        Else : Me.Show()
        End If
    End Sub
    Private Sub btnOpenLicenceFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenLicenceFile.Click
        OpenFileDialog1.Filter = "Pribetia.NET Licence Files (licence.xml)|licence.xml"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so the link stays hidden and the Install
        ' button keeps its previous state.
        lnkViewLicence.Visible = False
        If OpenFileDialog1.FileName <> vbNullString Then
            Dim objLicenceTest As New clsLicence(OpenFileDialog1.FileName)
            If objLicenceTest.IsHashValid = True Then
                Me.txtLicenceFile.Text = OpenFileDialog1.FileName
                lnkViewLicence.Visible = True
                btnLicenceInstall.Enabled = True
            Else
                clsMessage.ShowWarning("Invalid licence file", "This is not a valid Pribetia.NET licence file.  Please install a valid licence file or contact Pribetia Software for assistance.")
                btnLicenceInstall.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnLicenceInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicenceInstall.Click
        ' Checks the hash again from the text box path instead of reusing the object built when
        ' the file was picked.
        Dim objLicence As New clsLicence(Me.txtLicenceFile.Text)
        If objLicence.IsHashValid = True Then
            Cursor = Cursors.WaitCursor
            If objLicence.Save() = True Then
                Cursor = Cursors.Default
                clsMessage.ShowInfo("Action successful", "Licence file installed successfully")
            Else
                Cursor = Cursors.Default
                clsMessage.ShowWarning("Action failed", "Licence could not be installed.  Please contact Pribetia Software for further assistance.")

            End If
        Else
            clsMessage.ShowWarning("Invalid licence file", "This is not a valid Pribetia.NET licence file.  Please install a valid licence file or contact Pribetia Software for assistance.")
        End If

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close only hides the form and does nothing in forced mode.
        If bForced = False Then Me.Hide()
    End Sub

    Private Sub lnkViewLicence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkViewLicence.Click
        Dim objLicence As New frmLicenceView
        ' Reads the dialog's file name, not the text box, and the link is visible only after a
        ' hash check passes.
        objLicence.LoadForView(New clsLicence(OpenFileDialog1.FileName), False)

    End Sub
    Public Event AppExit()
    Private Sub frmLicence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
    End Sub
End Class
