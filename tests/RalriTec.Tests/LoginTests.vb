Imports RalriTec
Imports Xunit

'The start and the login: the login check, the code's own 30-day demo licence at the first
'start and the version check, through frmStartup, clsLicence, clsVersion and DataAccess against the
'database.
Public Class LoginTests

    ' The licence record of a fresh installation (seed.sql): every field empty.
    Private Const EMPTY_LICENCE As String = "<clsLicence><lID></lID><lRegistrationID></lRegistrationID><sSource></sSource><sDescription></sDescription><dIssue></dIssue><dExpiry></dExpiry><lMaxUsers></lMaxUsers><lBrowsers></lBrowsers><sModules></sModules><sHash></sHash></clsLicence>"

#Region "Helpers"
    ' frmStartup as RalriTec.exe shows it: its Load runs the start (versions, updates, registration,
    ' licence, settings).
    Private Shared Sub StartProgram()
        Using frm As New frmStartup
            frm.Show()
            Application.DoEvents()
            frm.Hide()
        End Using
    End Sub
#End Region

    <Fact>
    Public Sub LoginIsAcceptedWithTheUsersPasswordOnly()
        Dim sUser As String = "L" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Assert.True(New clsUser(sUser, 1L, "Login Test", False).SaveNew())
        Try
            ' A new user's password is not the user ID; the user logs in once a password is set.
            Assert.False(DataAccess.dbValidateLogin(sUser, sUser.ToLower))
            Dim objUser As New clsUser(sUser)
            Assert.Equal("Login Test", objUser.sName)
            objUser.sPassword = "s3cret"
            Assert.True(DataAccess.dbUserSetPassword(objUser))

            Assert.True(DataAccess.dbValidateLogin(sUser, "s3cret"))
            Assert.False(DataAccess.dbValidateLogin(sUser, "wrong"))
            Assert.False(DataAccess.dbValidateLogin(sUser, ""))
            Assert.False(DataAccess.dbValidateLogin(sUser & "X", "s3cret"))
        Finally
            Call New clsUser(sUser).Delete()
        End Try
    End Sub

    <Fact>
    Public Sub FirstStartCreatesTheDemoLicenceAndTheNextStartKeepsIt()
        Scalar("UPDATE LICENCE SET Licence = @p0 WHERE ID = 1", EMPTY_LICENCE)

        ' First start: no licence yet, so the code starts its own 30-day demo and saves it.
        StartProgram()
        Assert.True(General.gobjLicence.IsValid)
        Assert.Equal(Today, General.gobjLicence.dIssue)
        Assert.Equal(Today.AddDays(30), General.gobjLicence.dExpiry)
        Assert.Equal(0L, General.gobjLicence.lMaxUsers)
        Dim sSaved As String = CStr(Scalar("SELECT Licence FROM LICENCE WHERE ID = 1"))
        Assert.Contains("<lMaxUsers>0</lMaxUsers>", sSaved)

        ' Next start: the saved demo licence loads as valid and is left as it is.
        StartProgram()
        Assert.True(General.gobjLicence.IsValid)
        Assert.Equal(sSaved, CStr(Scalar("SELECT Licence FROM LICENCE WHERE ID = 1")))

        ' The saved record is checked: an altered one is not valid.
        Dim objLicence As New clsLicence
        Assert.True(objLicence.Load())
        objLicence.lMaxUsers = 10
        Assert.False(objLicence.IsValid)
    End Sub

    <Fact>
    Public Sub VersionMismatchIsReportedAndMatchingVersionsPass()
        General.gobjVersion = New clsVersion
        ' The seeded database version equals the program's Major.Minor.
        Assert.Equal("", General.loadAndValidateVersion())

        General.gobjVersion.fVersion = General.gobjVersion.fdbVersion + 1
        Dim sMessage As String = General.loadAndValidateVersion()
        Assert.Contains("does not match the application version", sMessage)
        Assert.Contains(General.gobjVersion.getDBVersion(), sMessage)

        General.gobjVersion = New clsVersion
    End Sub

End Class
