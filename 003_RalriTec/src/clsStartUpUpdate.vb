Imports System.Xml

''' <summary>
''' One start-up update as spStartUpUpdatesLoad returns it: a command run once per machine, in the
''' folder named by sPath, before the program it belongs to (sOperationMode "Main" for PrinoLin,
''' "App" for RalriTec) goes on. Shared by RalriTec.exe and PrinoLin.exe.
''' </summary>
Public Class clsStartUpUpdate

#Region "Variables"

    Public lID As Long
    Public fVersionNumber As Double
    Public sDeploymentType As String
    Public sOperationMode As String
    Public sCommand As String
    Public sPath As String
    Public sUpdateName As String
    Public sMsg As String
    Public bRestartRequired As Boolean
    Public bShowProgress As Boolean
    Public lShowProgressWidth As Long
    Public bApplied As Boolean

    ''' <summary>
    ''' The checks that tell whether the update is already on this machine; Nothing when the row
    ''' has no INSTALLCHECKS.
    ''' </summary>
    Public objInstallChecks As clsInstallChecks

#End Region

    Public Sub New()

    End Sub

#Region "XML Functions"

    ''' <summary>
    ''' Reads the install checks from the INSTALLCHECKS column, laid out as clsInstallChecks
    ''' serializes: /clsInstallChecks/sMode and /clsInstallChecks/listRegistryCheck/clsRegistryCheck.
    ''' </summary>
    Public Function DeSerialize(ByRef objXMLDoc As XmlDocument) As Boolean
        Try
            Dim objChecks As New clsInstallChecks
            objChecks.sMode = objXMLDoc.SelectSingleNode("/clsInstallChecks/sMode").InnerText

            For Each objNode As XmlNode In objXMLDoc.SelectNodes("/clsInstallChecks/listRegistryCheck/clsRegistryCheck")
                Dim objCheck As New clsRegistryCheck
                objCheck.sRegistryKey = NodeText(objNode, "sRegistryKey")
                objCheck.sKey = NodeText(objNode, "sKey")
                objCheck.sValue = NodeText(objNode, "sValue")
                objCheck.sProperty = NodeText(objNode, "sProperty")
                objCheck.sOperator = NodeText(objNode, "sOperator")
                objChecks.listRegistryCheck.Add(objCheck)
            Next

            objInstallChecks = objChecks
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Function NodeText(ByVal objNode As XmlNode, ByVal sName As String) As String
        Dim objChild As XmlNode = objNode.SelectSingleNode(sName)
        If objChild Is Nothing Then Return Nothing
        Return objChild.InnerText
    End Function

#End Region

#Region "Apply"

    ''' <summary>
    ''' True when the install checks find the update already on this machine.
    ''' </summary>
    Public ReadOnly Property IsInstalled() As Boolean
        Get
            Return objInstallChecks IsNot Nothing AndAlso objInstallChecks.IsInstalled()
        End Get
    End Property

    ''' <summary>
    ''' The folder the command runs in: sPath, taken under the upgrades folder unless it is a full
    ''' path.
    ''' </summary>
    Public Function sFolder() As String
        If String.IsNullOrEmpty(sPath) Then Return gobjConfigSettings.sUpgradeDir
        If IO.Path.IsPathRooted(sPath) Then Return sPath
        Return gobjConfigSettings.sUpgradeDir & sPath
    End Function

    ''' <summary>
    ''' Shows the update's message, runs its command and waits for it. True when the command ends
    ''' with exit code 0.
    ''' </summary>
    Public Function Apply() As Boolean
        Dim frmShowProgress As Form = Nothing

        If Not String.IsNullOrEmpty(sMsg) Then
            MsgBox(sMsg, MsgBoxStyle.Information, sUpdateName)
        End If

        Try
            If bShowProgress Then
                frmShowProgress = ShowProgressWindow()
            End If

            Dim objStartInfo As New ProcessStartInfo
            Dim sCommandLine As String = sCommand.Trim
            ' The first word (or quoted part) is the program, the rest its arguments.
            Dim iSplit As Integer
            If sCommandLine.StartsWith("""") Then
                iSplit = sCommandLine.IndexOf("""", 1)
                objStartInfo.FileName = sCommandLine.Substring(1, iSplit - 1)
                objStartInfo.Arguments = sCommandLine.Substring(iSplit + 1).Trim
            Else
                iSplit = sCommandLine.IndexOf(" ")
                If iSplit < 0 Then
                    objStartInfo.FileName = sCommandLine
                Else
                    objStartInfo.FileName = sCommandLine.Substring(0, iSplit)
                    objStartInfo.Arguments = sCommandLine.Substring(iSplit + 1).Trim
                End If
            End If
            'The folder is built with "\"; a process's working directory is not mapped by MONO_IOMAP.
            objStartInfo.WorkingDirectory = sFolder().Replace("\"c, IO.Path.DirectorySeparatorChar)
            objStartInfo.UseShellExecute = False

            Using objProcess As Process = Process.Start(objStartInfo)
                ' Messages are pumped while the update runs, so the progress window stays painted.
                Do Until objProcess.WaitForExit(100)
                    Application.DoEvents()
                Loop
                Return objProcess.ExitCode = 0
            End Using

        Catch ex As Exception
            MsgBox("The start-up update " & sUpdateName & " could not be applied:" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            Return False
        Finally
            If frmShowProgress IsNot Nothing Then frmShowProgress.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' A small window naming the update while it runs, lShowProgressWidth pixels wide.
    ''' </summary>
    Private Function ShowProgressWindow() As Form
        Dim frmShow As New Form
        Dim lblUpdate As New Label

        frmShow.FormBorderStyle = FormBorderStyle.FixedDialog
        frmShow.ControlBox = False
        frmShow.StartPosition = FormStartPosition.CenterScreen
        frmShow.Text = "Pribetia.NET"
        frmShow.Width = IIf(lShowProgressWidth > 0, lShowProgressWidth, 400)
        frmShow.Height = 100

        lblUpdate.Dock = DockStyle.Fill
        lblUpdate.TextAlign = ContentAlignment.MiddleCenter
        lblUpdate.Text = "Applying update: " & sUpdateName
        frmShow.Controls.Add(lblUpdate)

        frmShow.Show()
        Application.DoEvents()
        Return frmShow
    End Function

#End Region

End Class
