Imports System.IO
Imports System.Configuration
Imports System.Security.AccessControl
Imports System.Data.SqlClient
Public Class frmStartup
    ''' <summary>
    ''' Working copy of the connection string shared by every method here: GetConfig loads it,
    ''' GetConnectionStringValue reads it, SetConnectionStringValue edits it, and it is then tested
    ''' or written back on save.
    ''' </summary>
    Public sConnectionString As String
    ''' <summary>
    ''' Kept open from GetConfig so that btnSave_Click changes and saves the same configuration
    ''' object that InitForm read.
    ''' </summary>
    Public ConfigFile As System.Configuration.Configuration

    Private Sub frmStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sPath As String = Application.StartupPath
        'Windows ACLs: where the platform has none (Mono on Linux), the folder keeps its own rights.
        Try
            Dim directoryInfo As New DirectoryInfo(sPath)
            Dim directorySecurity As New DirectorySecurity(sPath, AccessControlSections.Access)
            ' Adds an Allow rule for the built-in Users group to the folder's existing access
            ' rules, with inheritance flags so it also covers files and subfolders created beneath
            ' it.
            directorySecurity.AddAccessRule(New FileSystemAccessRule(New System.Security.Principal.SecurityIdentifier(System.Security.Principal.WellKnownSidType.BuiltinUsersSid, Nothing), FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, System.Security.AccessControl.AccessControlType.Allow))
            directoryInfo.SetAccessControl(directorySecurity)
            directorySecurity = Nothing
            directoryInfo = Nothing
        Catch ex As PlatformNotSupportedException
        End Try

        Dim bInit As Boolean = InitForm()
    End Sub
    'this code is called on every form load, it initializes form values
    Public Function InitForm() As Boolean
        ' Must run first: the lookups below read sConnectionString, and the Master setting is read
        ' from the ConfigFile that this call opens.
        sConnectionString = GetConfig()

        ' Keys are matched as literal, case-sensitive text, so a string written with "Server="
        ' instead of "Data Source=" leaves the server box empty.
        Dim sServer As String = GetConnectionStringValue("Data Source")
        Dim sDatabase As String = GetConnectionStringValue("Database")
        Dim sAttachDBFilename As String = GetConnectionStringValue("AttachDBFilename")
        Dim sIntegSecurity As String = GetConnectionStringValue("Integrated Security")
        Dim sMaster As String = ConfigFile.AppSettings.Settings("Master").Value
        txtmaster.Text = sMaster
        txtServer.Text = sServer
        txtDatabase.Text = sDatabase

        ' In VB an empty string compares equal to Nothing, so a key with an empty value also
        ' leaves the box unchecked.
        If sAttachDBFilename <> Nothing Then
            chkAttach.Checked = True
            txtAttachDBFileName.Text = sAttachDBFilename
        Else
            chkAttach.Checked = False
            txtAttachDBFileName.Text = Nothing
        End If

        ' Case-insensitive, so "True" and "true" both check the box; a missing key leaves it
        ' unchecked.
        chkIntegratedSecurity.Checked = (sIntegSecurity IsNot Nothing AndAlso sIntegSecurity.ToUpper = "TRUE")
    End Function

    ''' <summary>
    ''' Finds the first occurrence of "key=" and returns the text after it up to the next semicolon
    ''' or the end, e.g. "Data Source=srv;Database=db" with key "Database" gives "db".
    ''' </summary>
    Public Function GetConnectionStringValue(ByVal sKey As String) As String
        sKey &= "="
        If Not sConnectionString.Contains(sKey) Then
            Return Nothing
        End If

        Dim iIndex As Integer = sConnectionString.IndexOf(sKey)
        ' A key that ends the string with nothing after its "=" counts as absent.
        If iIndex + sKey.Length >= sConnectionString.Length Then
            Return Nothing
        End If

        Dim sVal As String = sConnectionString.Substring(iIndex + sKey.Length)
        If sVal.Contains(";") Then
            sVal = sVal.Substring(0, sVal.IndexOf(";"))
        End If
        Return sVal
    End Function

    ''' <summary>
    ''' Handles three cases: key absent (append it if the new value is non-empty), new value given
    ''' (swap the old "key=value" text), or new value empty (cut the pair out). It reports True in
    ''' every case.
    ''' </summary>
    Public Function SetConnectionStringValue(ByVal sKey As String, ByVal sNewValue As String) As Boolean
        Dim sOldValue As String = GetConnectionStringValue(sKey)

        sKey &= "="

        ' When the old value is Nothing this is just "key=", since concatenating Nothing adds no
        ' text.
        Dim sOldString As String = sKey & sOldValue
        Dim sNewString As String = sKey & sNewValue

        If Not sConnectionString.Contains(sKey) Then
            If sNewValue <> Nothing Then
                ' Example: "Data Source=srv" with Database "db" becomes "Data
                ' Source=srv;Database=db;".
                sConnectionString += IIf(sConnectionString.EndsWith(";"), "", ";") + sKey + sNewValue + ";"
            End If
            Return True
        End If

        If sNewValue <> Nothing Then
            ' String.Replace swaps every occurrence of the exact old "key=value" text, not only
            ' the first.
            sConnectionString = sConnectionString.Replace(sOldString, sNewString)
        Else
            ' Example: "A=1;AttachDBFilename=x;B=2" cuts from the key through the semicolon after
            ' "x", leaving "A=1;B=2"; with no following semicolon, everything from the key onward
            ' is dropped.
            Dim iKeyIndex As Integer = sConnectionString.IndexOf(sKey)
            Dim iIndex As Integer = sConnectionString.IndexOf(";", iKeyIndex)
            If iIndex <> -1 Then
                sConnectionString = sConnectionString.Substring(0, iKeyIndex) & sConnectionString.Substring(iIndex + 1)
            Else

                sConnectionString = sConnectionString.Substring(0, iKeyIndex)
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds sConnectionString from the controls. The order matters: the Integrated Security
    ''' value is lowercased and a trailing semicolon added before the swaps below, because they
    ''' match only the exact "Integrated Security=false;" or "=true;" text. Example: "Integrated
    ''' Security=True" becomes "Integrated Security=true;", then "=false;" if the box is unchecked.
    ''' When the key is absent, the checkbox changes nothing.
    ''' </summary>
    Public Function CompileConnectionString() As Boolean
        Dim bSuccess As Boolean
        bSuccess = SetConnectionStringValue("Data Source", txtServer.Text)
        bSuccess = SetConnectionStringValue("Database", txtDatabase.Text)

        If chkAttach.Checked Then
            bSuccess = SetConnectionStringValue("AttachDBFilename", txtAttachDBFileName.Text)
        Else
            ' Passing Nothing removes the AttachDBFilename pair completely instead of leaving it
            ' empty.
            bSuccess = SetConnectionStringValue("AttachDBFilename", Nothing)
        End If

        Dim sIntegSecurity As String = GetConnectionStringValue("Integrated Security")
        If sIntegSecurity <> Nothing Then
            bSuccess = SetConnectionStringValue("Integrated Security", sIntegSecurity.ToLower())
        End If
        If Not sConnectionString.EndsWith(";") Then
            sConnectionString &= ";"
        End If

        If chkIntegratedSecurity.Checked = True Then
            sConnectionString = sConnectionString.Replace("Integrated Security=false;", "Integrated Security=true;")
        Else
            sConnectionString = sConnectionString.Replace("Integrated Security=true;", "Integrated Security=false;")
        End If

    End Function

    'This code is called on every form load
    Public Function GetConfig() As String
        ' Opens the configuration belonging to the executable in the startup folder, not this
        ' utility's own configuration.
        ConfigFile = ConfigurationManager.OpenExeConfiguration(Application.StartupPath & "\RalriTec.exe")
        ' ConnectionStringSettings.ToString returns the connection string itself.
        Return ConfigFile.ConnectionStrings.ConnectionStrings("RalriTec.My.MySettings.PribetiaConnectionString").ToString()
    End Function

    Private Sub btnTestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestConnection.Click
        'this code is called, when the test database connection was clicked
        Dim bSuccess As Boolean = CompileConnectionString()
        TestConnection()
    End Sub

    Public Sub TestConnection()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sqlConn As New SqlConnection(sConnectionString)
            ' Open throws on any failure, which sends control to the handler below.
            sqlConn.Open()
            sqlConn.Dispose()
            Me.Cursor = Cursors.Default
            MsgBox("Test Connection Succeeded")
            ' Save is enabled only after a successful test and is disabled again by a failed one.
            btnSave.Enabled = True
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The message shows the full connection string together with the exception details.
            MsgBox("Connection String: " & vbCrLf & sConnectionString & vbCrLf & vbCrLf & "failed with the following error: " & vbCrLf & vbCrLf & ex.ToString())
            btnSave.Enabled = False
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'hides form
        Me.Hide()
    End Sub

    Private Sub chkAttach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAttach.CheckedChanged
        txtAttachDBFileName.Enabled = chkAttach.Checked
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Saves the new configuration
        Dim bSuccess As Boolean = CompileConnectionString()

        ' Writes the compiled string back; the two report settings are set to the raw server and
        ' database text.
        ConfigFile.ConnectionStrings.ConnectionStrings("RalriTec.My.MySettings.PribetiaConnectionString").ConnectionString = sConnectionString
        ConfigFile.AppSettings.Settings("ReportServer").Value = txtServer.Text
        ConfigFile.AppSettings.Settings("ReportDatabase").Value = txtDatabase.Text
        If txtmaster.Text <> Nothing Then
            Dim sDirectory As String = Path.GetDirectoryName(txtmaster.Text)
            ' Stores only the folder of the chosen executable, always ending in a backslash, e.g.
            ' "C:\App\x.exe" gives "C:\App\".
            sDirectory = sDirectory + IIf(sDirectory.EndsWith("\"), "", "\")
            ConfigFile.AppSettings.Settings("Master").Value = sDirectory
        End If
        ConfigFile.Save()
        MsgBox("Configuration File has been updated")
        ' Ends the application after saving instead of returning to the form.
        Application.Exit()
    End Sub

    Private Sub btnmaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaster.Click
        ' The filter accepts only files with this exact name.
        OpenFileDialog1.Filter = "RalriTec.exe Executable Files|RalriTec.exe"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> Nothing Then
            txtmaster.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub chkAttach_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAttach.CheckedChanged

    End Sub

    Private Sub chkIntegratedSecurity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntegratedSecurity.CheckedChanged
        ' Each toggle rewrites sConnectionString at once, so a later test or save sees the new
        ' value.
        Dim bSuccess As Boolean = CompileConnectionString()

    End Sub
    ''' <summary>
    ''' Shadows Interaction.MsgBox inside this form, so every MsgBox call here gets a default
    ''' caption.
    ''' </summary>
    Public Function MsgBox(ByVal Prompt As Object, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As Object = Nothing) As MsgBoxResult
        If Title = Nothing Then
            Title = "Pribetia.NET Configuration Utility"
        End If
        Return Interaction.MsgBox(Prompt, Buttons, Title)
    End Function

End Class
