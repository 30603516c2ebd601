Imports System.IO
Imports RalriTec
Imports Xunit

'Support console, data backup and error reports: the backup through clsDataBackup and the SMO
'stand-in, the upload through clsSplitMerge and the program's own web service client, an instruction carried
'out by clsInstructionProcessor, and error reports through clsError. The web
'service stand-in keeps its data in /tmp/ralritec-ws (RALRITEC_WS_DATA where another instance is used).
Public Class SupportBackupTests

    ''' <summary>
    ''' If with two arguments takes the environment variable when it is set and "/tmp/ralritec-ws"
    ''' when it is Nothing.
    ''' </summary>
    Private Shared ReadOnly sWsData As String = If(Environment.GetEnvironmentVariable("RALRITEC_WS_DATA"), "/tmp/ralritec-ws")
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own eight hex characters
    ''' for file names and backup descriptions.
    ''' </summary>
    Private ReadOnly sKey As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    ' Under the runner the program's application settings are not read: the web service URL is taken from the
    ' installation's RalriTec.exe.config, as RalriTec.exe reads it.
    Shared Sub New()
        ' Single throws unless the installed config holds exactly one setting with this name, so a
        ' bad config stops every test in the class.
        Dim sName As String = "RalriTec_PribetiaWebService_PribetiaWebService"
        RalriTec.My.MySettings.Default(sName) = XElement.Load(Path.Combine(TestStart.sInstallDir, "RalriTec.exe.config")).
            Descendants("setting").Single(Function(e) CStr(e.Attribute("name")) = sName).Element("value").Value
    End Sub

    ''' <summary>
    ''' WithEvents lets the Handles clause below receive SendToServer from whichever clsSplitMerge
    ''' SplitToServer last assigned.
    ''' </summary>
    Private WithEvents objSplitMerge As clsSplitMerge
    Private ReadOnly svc As New PribetiaWebService.PribetiaWebService
    Private lDataBackupID As Long
    Private lCancelAfter As Long
    ''' <summary>
    ''' Holds fragment numbers in the order they were sent; the test clears it between the two runs.
    ''' </summary>
    Private ReadOnly lstSent As New List(Of Long)

    ' The upload as clsDataBackup wires it: each fragment goes to DataBackupSendFragment.
    Private Sub objSplitMerge_SendToServer(ByVal aFile() As Byte, ByVal lFragmentsTotal As Long, ByVal lFragmentNo As Long, ByRef bSendSuccess As Boolean) Handles objSplitMerge.SendToServer
        ' bSendSuccess is ByRef, so the service's answer goes back to clsSplitMerge, which decides
        ' from it whether to go on.
        bSendSuccess = svc.DataBackupSendFragment(lDataBackupID, General.gobjRegistration.lID, lFragmentsTotal, lFragmentNo, aFile)
        lstSent.Add(lFragmentNo)
        ' lCancelAfter is 0 in the first run and fragment numbers start at 1, so only the second
        ' run, with lCancelAfter 1, cancels after its first fragment.
        If lFragmentNo = lCancelAfter Then objSplitMerge.DoCancel()
    End Sub

    Private Function SplitToServer(ByVal aData() As Byte, ByVal sOutput As String) As Boolean
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "split-" & sKey & ".zip")
        File.WriteAllBytes(sFile, aData)
        ' Each call opens a new backup record before splitting starts, so the handler reads this
        ' run's ID and the cancelled run lands in a folder of its own.
        lDataBackupID = CLng(svc.DataBackupAdd(General.gobjRegistration.lID, "test " & sKey))
        objSplitMerge = New clsSplitMerge
        With objSplitMerge
            .bSendToServer = True
            ' With 1000-byte chunks the 2500-byte test data splits into three fragments of 1000,
            ' 1000 and 500 bytes.
            .ChunkSize = 1000
            .FileName = sFile
            .OutputPath = sOutput
            .DeleteFileAfterSplit = False
            ' SplitFile returns True once every fragment has been sent and False after DoCancel,
            ' as the two runs assert.
            Return .SplitFile()
        End With
    End Function

    <Fact>
    Public Sub TakeBackup_WritesZipHoldingTheDatabaseDump()
        ' The backup name "test-" & sKey also names the .bak entry looked up inside the zip.
        Dim objBackup As New clsDataBackup("test-" & sKey, "")
        Assert.True(objBackup.TakeBackup())
        Try
            ' After zipping, the .bak file no longer stands beside the zip.
            Assert.False(File.Exists(objBackup.sBackupFullFilePathFromClient()))
            Using objZip As New ICSharpCode.SharpZipLib.Zip.ZipFile(objBackup.sZipFileFullFilePathFromClient())
                Dim objEntry = objZip.GetEntry("test-" & sKey & ".bak")
                Assert.NotNull(objEntry)
                Using objReader As New StreamReader(objZip.GetInputStream(objEntry))
                    Dim sDump As String = objReader.ReadToEnd()
                    Assert.Contains("Database: Pribetia", sDump)
                    Assert.Contains("CREATE TABLE `users`", sDump)
                    Assert.Contains("'admin'", sDump)
                End Using
            End Using
        Finally
            File.Delete(objBackup.sZipFileFullFilePathFromClient())
        End Try
    End Sub

    <Fact>
    Public Sub SplitFile_SendsFragmentsTheStandInReassembles_AndStopsWhenCancelled()
        ' The array holds 2500 bytes (0 To 2499); a fixed seed of 7 gives the same bytes on every
        ' run.
        Dim aData(2499) As Byte
        Dim objRandom As New Random(7)
        objRandom.NextBytes(aData)
        Dim sOutput As String = Path.Combine(Path.GetTempPath(), "split-" & sKey) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(sOutput)
        Try
            Assert.True(SplitToServer(aData, sOutput))
            Assert.Equal({1L, 2L, 3L}, lstSent)
            ' The pattern ".zip.00?" matches the three numbered fragment files left in the output
            ' folder.
            Assert.Equal(3, Directory.GetFiles(sOutput, "split-" & sKey & ".zip.00?").Length)
            Dim sServerFolder As String = Path.Combine(sWsData, "backups", lDataBackupID.ToString())
            ' The service joins the fragments into backup.zip in a folder named by the backup ID,
            ' and its bytes must equal the source.
            Assert.Equal(aData, File.ReadAllBytes(Path.Combine(sServerFolder, "backup.zip")))
            Assert.Equal("OK", svc.MarkDataBackupCompleted(lDataBackupID))

            ' Cancelled after the first fragment: nothing more is sent and the server is told.
            lstSent.Clear()
            lCancelAfter = 1
            ' The source file is rewritten and split again under a new backup ID; this time only
            ' fragment 1 goes out before the cancel.
            Assert.False(SplitToServer(aData, sOutput))
            Assert.Equal({1L}, lstSent)
            Assert.Equal("OK", svc.MarkDataBackupCancelled(lDataBackupID))
            ' The path is built again because lDataBackupID now holds the second backup's ID.
            sServerFolder = Path.Combine(sWsData, "backups", lDataBackupID.ToString())
            Assert.False(File.Exists(Path.Combine(sServerFolder, "backup.zip")))
            Assert.Equal("cancelled", File.ReadAllText(Path.Combine(sServerFolder, "state.txt")))
        Finally
            Directory.Delete(sOutput, True)
            File.Delete(Path.Combine(Path.GetTempPath(), "split-" & sKey & ".zip"))
        End Try
    End Sub

    <Fact>
    Public Sub GetAndProcessInstruction_CarriesOutQueuedInstructionAndSendsResponse()
        ' Random.Next excludes its upper bound, so the ID falls in 100000 to 999998; a fresh ID
        ' keeps this instruction file apart from others.
        Dim lID As Long = New Random().Next(100000, 999999)
        ' The response files use this XML namespace, while the instruction file written below has
        ' none.
        Dim nsTypes As XNamespace = "http://www.pribetia.example/"
        Dim objInstruction As New XElement("clsInstruction",
            New XElement("lID", lID), New XElement("lRegistrationID", 0),
            New XElement("sCargo1", "SELECT Name FROM USERS WHERE UserId = 'admin'"),
            New XElement("iInstructionType", "enumINSTRUCTIONTYPE_RUNSCALARQUERY"))
        ' Dropping the file into the service's instructions folder queues the instruction for
        ' GetAndProcessInstruction to fetch.
        objInstruction.Save(Path.Combine(sWsData, "instructions", lID & ".xml"))

        Assert.True(clsInstructionProcessor.GetAndProcessInstruction(False))
        Assert.Equal("RUNSCALARQUERY", clsInstructionProcessor.sLastInstruction)
        Assert.Equal("Administrator", clsInstructionProcessor.sLastInstructionResult)
        ' Once the instruction has been handed out, its file is gone from the queue.
        Assert.False(File.Exists(Path.Combine(sWsData, "instructions", lID & ".xml")))

        ' Single picks this test's response by its instruction ID from any responses left by
        ' earlier runs.
        Dim objResponse As XElement = Directory.GetFiles(Path.Combine(sWsData, "responses"), "*.response.xml").
            Select(Function(f) XElement.Load(f)).Single(Function(x) CStr(x.Element(nsTypes + "lInstructionID")) = lID.ToString())
        Assert.Equal("Administrator", CStr(objResponse.Element(nsTypes + "sCargo1")))
        Assert.Equal("OK", CStr(objResponse.Element(nsTypes + "sResponseDetail")))
    End Sub

    <Fact>
    Public Sub LogError_ReportsToTheStandInOnlyWithSendErrorsOn()
        ' The flag is changed on the program's loaded global setting, the one General.LogError
        ' reads.
        Dim objSetting As clsSystemSetting = General.gobjSystemSettings("SENDERRORS")
        Dim fnReported = Function(sText As String) Directory.GetFiles(Path.Combine(sWsData, "errors"), "*.xml").
            Any(Function(f) File.ReadAllText(f).Contains(sText))
        Using objMessages As New Messages
            Try
                objSetting.BooleanValue = True
                ' Only the part before "|" is shown to the user, as the Shown list asserts, while
                ' the report sent to the service holds the whole text.
                General.LogError("Report " & sKey & " on|detail")
                objSetting.BooleanValue = False
                General.LogError("Report " & sKey & " off|detail")
            Finally
                ' Resetting in Finally leaves error reporting off for later tests even if a
                ' LogError call throws.
                objSetting.BooleanValue = False
            End Try
            ' Both messages are shown whatever the setting; only the report to the service depends
            ' on it.
            Assert.Equal({"Report " & sKey & " on", "Report " & sKey & " off"}, objMessages.Shown)
        End Using
        Assert.True(fnReported("Report " & sKey & " on|detail"))
        Assert.False(fnReported("Report " & sKey & " off|detail"))
    End Sub

End Class
