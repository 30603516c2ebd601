Imports System.Threading

''' <summary>
''' Utilities > registration and licencing, also shown at start-up when the stored licence is not
''' valid. Shows and saves the practice details, registers the practice with Pribetia Software
''' through the vendor's web service and fetches its licence, and opens the licence window. Shown
''' modally from its constructor; with enumSTATUS_LICENCE_INVALID the caller ends the program when
''' DialogResult is Cancel.
''' </summary>
Public Class frmRegistration

#Region "Public Enumerations"
    Public Enum enumSTATUS
        enumSTATUS_NORMAL
        enumSTATUS_LICENCE_INVALID
    End Enum
#End Region

#Region "Member Variables"
    ''' <summary>
    ''' Set once in the constructor and used there to choose which buttons appear.
    ''' </summary>
    Private miStatus As enumSTATUS
    ''' <summary>
    ''' The practice details are loaded in LoadDetails and saved by btnSavePractice, apart from
    ''' gobjRegistration.
    ''' </summary>
    Private mobjPracticeDetails As New clsPracticeDetails
    ''' <summary>
    ''' Built on the UI thread before General.Thread1 starts, then only read by RegisterWithService.
    ''' </summary>
    Private mobjRegistration As PribetiaWebService.clsregistration
    ''' <summary>
    ''' This field, msLicence and msError are written by the worker thread and read once
    ''' ShowProgress returns. They are reset before each attempt so an earlier result cannot leak
    ''' into the next one.
    ''' </summary>
    Private mlRegistrationID As Long
    Private msLicence As String
    Private msError As String
#End Region

    Public Sub New(ByVal iStatus As enumSTATUS)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        miStatus = iStatus
        ' With an invalid licence the close button is captioned Exit and Continue is shown, so the
        ' user can go on once a licence has been installed.
        If miStatus = enumSTATUS.enumSTATUS_LICENCE_INVALID Then
            btnClose.Text = "Exit"
            btnContinue.Visible = True
        Else
            btnContinue.Visible = False
        End If

        ' Details are filled in before ShowDialog, which blocks, so New returns only after the
        ' window has closed.
        LoadDetails()
        Me.ShowDialog()

    End Sub

    Private Sub LoadDetails()

        mobjPracticeDetails.Load()
        txtPracticeName.Text = mobjPracticeDetails.sName
        txtAddress1.Text = mobjPracticeDetails.sAddress1
        txtAddress2.Text = mobjPracticeDetails.sAddress2
        txtAddress3.Text = mobjPracticeDetails.sAddress3
        txtAddress4.Text = mobjPracticeDetails.sAddress4
        txtVatNo.Text = mobjPracticeDetails.sVatNo

        With gobjRegistration
            txtPhone.Text = .sPhone
            txtFax.Text = .sFax
            txtEmail.Text = .sEmail
            txtPrincipleUser.Text = .sPrincipleUser
            ' IIf evaluates both branches and returns Object, so a count of zero or less shows a
            ' blank box.
            txtNumPCs.Text = IIf(.iNumPCs > 0, .iNumPCs, "")
        End With

        ShowStatus()

    End Sub

    Private Sub ShowStatus()
        Dim sStatus As String = "Registration: " & gobjRegistration.sStatusDesc
        If gobjRegistration.lID > 0 Then sStatus &= " (" & gobjRegistration.lID & ")"
        If gobjLicence IsNot Nothing Then
            If gobjLicence.IsValid Then
                ' The year test hides the "until" part for an expiry left near the minimum date,
                ' for example year 1. Format with "d" gives the short date of the current culture.
                sStatus &= "    Licence: valid" & IIf(Year(gobjLicence.dExpiry) > 1000, " until " & Format(gobjLicence.dExpiry, "d"), "")
            Else
                sStatus &= "    Licence: NOT VALID - please register to obtain a new licence"
            End If
        End If
        lblStatus.Text = sStatus
    End Sub

    Private Sub btnSavePractice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePractice.Click

        With mobjPracticeDetails
            .sName = txtPracticeName.Text
            .sAddress1 = txtAddress1.Text
            .sAddress2 = txtAddress2.Text
            .sAddress3 = txtAddress3.Text
            .sAddress4 = txtAddress4.Text
            .sVatNo = txtVatNo.Text
        End With

        If mobjPracticeDetails.Save() = True Then
            clsMessage.ShowInfo("Action successful", "The practice details have been saved")
        Else
            clsMessage.ShowWarning("Action failed", "The practice details were not saved successfully")
        End If

    End Sub

    ''' <summary>
    ''' Sends the registration to Pribetia Software and, once registered, fetches and installs the
    ''' licence issued for it. The call runs on General.Thread1 behind the wait window.
    ''' </summary>
    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click

        ' Or evaluates both sides, and either blank field stops the registration before anything
        ' is sent.
        If txtPracticeName.Text.Trim = "" Or txtRegUserCode.Text.Trim = "" Then
            clsMessage.ShowWarning("Details required", "Please enter the practice name and the registration code given to you by Pribetia Software")
            Exit Sub
        End If

        mobjRegistration = New PribetiaWebService.clsregistration
        With mobjRegistration
            ' An lID of 0 makes RegisterWithService create a new registration, and any other value
            ' updates the existing one.
            .lID = gobjRegistration.lID
            .sPracticeName = txtPracticeName.Text
            ' All four address lines are joined with CRLF, so empty lines still leave their line
            ' breaks.
            .sAddress = Join(New String() {txtAddress1.Text, txtAddress2.Text, txtAddress3.Text, txtAddress4.Text}, vbCrLf)
            .sPhone = txtPhone.Text
            .sFax = txtFax.Text
            .sEmail = txtEmail.Text
            .sPrincipleUser = txtPrincipleUser.Text
            ' Val gives 0 for blank or non-numeric text.
            .iNoPCS = Val(txtNumPCs.Text)
            .sRegUserCode = txtRegUserCode.Text
            .sRegPassword = txtRegPassword.Text
            .sProduct = gobjVersion.sName
            .sProductVersion = gobjVersion.getAppVersion()
            .sClientOS = Environment.OSVersion.ToString
            .sServerOS = ""
            .sUserSetup = IIf(gobjConfigSettings.bFullInstall, "FULL", "CLIENT")
            .dRegistration = Now
            .dAcquired = Now
            .dLastLicenceRetrieval = Now
            .iStatus = gobjRegistration.iStatus
        End With

        mlRegistrationID = 0
        msLicence = Nothing
        msError = Nothing

        ' The worker thread starts before the wait window opens. The window closes once the thread
        ' has ended, so after ShowProgress the result fields are final.
        General.Thread1 = New Thread(AddressOf RegisterWithService)
        General.Thread1.Start()
        General.ShowProgress()

        ' A failure is either an exception on the thread or no positive ID. When msError is
        ' Nothing, the generic rejection text is shown instead.
        If msError IsNot Nothing Or mlRegistrationID <= 0 Then
            clsMessage.ShowWarning("Registration failed", "Pribetia.NET could not be registered." & vbCrLf & vbCrLf & _
                IIf(msError IsNot Nothing, msError, "The registration was not accepted by Pribetia Software.") & vbCrLf & vbCrLf & _
                "Please check your registration details or contact Pribetia Software.")
            Exit Sub
        End If

        ' Registered: keep the registration, then install the licence issued for it.
        With gobjRegistration
            .lID = mlRegistrationID
            .sPracticeName = txtPracticeName.Text
            .sAddress1 = txtAddress1.Text
            .sAddress2 = txtAddress2.Text
            .sAddress3 = txtAddress3.Text
            .sAddress4 = txtAddress4.Text
            .sVatNo = txtVatNo.Text
            .sPhone = txtPhone.Text
            .sFax = txtFax.Text
            .sEmail = txtEmail.Text
            .sPrincipleUser = txtPrincipleUser.Text
            .iNumPCs = Val(txtNumPCs.Text)
        End With
        ' The registration is saved before any licence is checked, so it is kept even if no valid
        ' licence arrives.
        gobjRegistration.Save()

        Dim objLicence As New clsLicence
        Dim objXML As New Xml.XmlDocument
        Try
            ' A parse failure is swallowed, leaving objXML empty, and the result then rests on
            ' DeSerialize.
            objXML.LoadXml(msLicence)
        Catch ex As Exception
        End Try
        ' AndAlso checks the hash only once DeSerialize has succeeded, and only a licence that
        ' passes both checks is saved.
        If objLicence.DeSerialize(objXML) AndAlso objLicence.IsHashValid Then
            objLicence.Save()
            ' The global licence is reloaded so that ShowStatus and later licence checks use the
            ' new one.
            gobjLicence.Load()
            clsMessage.ShowInfo("Registration complete", "Pribetia.NET has been registered and its licence installed")
        Else
            clsMessage.ShowWarning("Licence not installed", "Pribetia.NET has been registered, but no valid licence was received. Please contact Pribetia Software.")
        End If
        ShowStatus()

    End Sub

    ''' <summary>
    ''' Runs on General.Thread1: registers (or updates the registration) and fetches the licence.
    ''' </summary>
    Private Sub RegisterWithService()
        Dim svc As New PribetiaWebService.PribetiaWebService
        Try
            ' A new registration takes the ID returned by Register. An update keeps the existing
            ' ID only when RegisterUpdate returns True, and otherwise the ID stays 0, which
            ' btnRegister reports as not accepted.
            If mobjRegistration.lID = 0 Then
                mlRegistrationID = svc.Register(mobjRegistration)
            ElseIf svc.RegisterUpdate(mobjRegistration) Then
                mlRegistrationID = mobjRegistration.lID
            End If

            If mlRegistrationID > 0 Then
                ' The licence XML is parsed here only to read /clsLicence/lID and mark that
                ' licence as downloaded. An exception at any step sets msError, so btnRegister
                ' reports failure even if an ID was obtained.
                msLicence = svc.GetLicence(mlRegistrationID)
                Dim objXML As New Xml.XmlDocument
                objXML.LoadXml(msLicence)
                svc.MarkLicenceDownloaded(Val(objXML.SelectSingleNode("/clsLicence/lID").InnerText))
            End If
        Catch ex As Exception
            msError = ex.Message
        End Try
    End Sub

    Private Sub btnLicence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicence.Click
        ' The instance is not used again after construction here.
        Dim objfrmLicence As New frmLicence(False)
    End Sub

    ''' <summary>
    ''' Going on past an invalid licence needs a valid one installed meanwhile.
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' When no valid licence loads, setting DialogResult back to None keeps the dialog open
        ' instead of letting Continue close it.
        If gobjLicence.Load() = False Then
            clsMessage.ShowWarning("Licence not valid", "This installation of Pribetia.NET has no valid licence. Please register or install a licence file to continue.")
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

End Class
