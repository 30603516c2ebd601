' Holds the program's global state and startup helpers: report ids, the bank, cash and I&E nominal
' codes, and the shared objects each form reads through the g-prefixed fields. Initialize must
' have run before the version functions, since they use gobjConfigSettings and gobjVersion, which
' only Initialize creates here. Main sets the nominal codes, creates the module manager and then
' hands control to the startup form. Both version checks return an empty string when all is well,
' or message text for the caller to show. The rest are small helpers for logging errors, locking
' controls, capitalising text and showing the registration progress form.
Imports System.Threading
Imports ReportsLib

Public Module General

#Region "Public Declarations"

    Public Const REPORT_OFFICE_PRINT_CHEQUES As Integer = 35
    Public Const REPORT_BANK_AND_CASH_ENTRIES_RECEIPTS As Integer = 51
    Public Const REPORT_SUPPLIER_LEDGER_CARD As Integer = 118
    Public Const REPORT_DISBURSEMENTS_LIST As Integer = 36
    Public Const REPORT_CLIENT_BANK_ACCOUNT_DETAILS As Integer = 119
    Public Const REPORT_CLIENT_TRANSFER_LISTING As Integer = 45 ' report_id
    Public Const REPORT_NOMINAL_DETAILS As Integer = 57 ' report_id
    Public Const REPORT_TRIAL_BALANCE As Integer = 54 ' report_id
    Public Const REPORT_BUDGET As Integer = 120
    Public Const REPORT_LINKED_DISBURSEMENTS As Integer = 122
    Public Const REPORT_JOURNAL_LIST As Integer = 60
    Public Const REPORT_OFFICE_CASH_RECEIVED As Integer = 27
    Public Const REPORT_ACCRUALS As Integer = 131
    Public Const REPORT_PREPAYMENTS As Integer = 132
    Public Const REPORT_RECONCILIATION_OFFICE As Integer = 52
    Public Const REPORT_RECONCILIATION_CLIENT As Integer = 143

    ''' <summary>
    ''' These stay Nothing until GetNominalCodes fills them, which Main does first.
    ''' </summary>
    Public gsBank As String
    Public gsCash As String
    Public gsIandE As String

    Public WithEvents Thread1 As Thread
    ''' <summary>
    ''' ShowProgress replaces this with a new form on each call.
    ''' </summary>
    Public WithEvents objfrmRegisterProgress As frmRegisterProgress

#End Region

#Region "Run time objects"

    Public gobjUser As clsUser
    Public g_lSilent As Boolean
    Public gobjVersion As clsVersion
    Public gobjRegistration As clsRegistration
    Public gobjLicence As clsLicence
    Public gobjModuleManager As clsModuleManager
    Public gobjConfigSettings As clsConfigSettings
    Public gobjSystemSettings As clsSystemSettings
    Public gobjGlobalFunctions As clsGlobalFunctions
    Public gobjStartUpUpdateManager As clsStartupUpdateManager

#End Region

#Region "Initialization"

    ''' <summary>
    ''' Each object is created only when still Nothing, so a repeat call keeps the existing
    ''' instances, but the connection setting below is copied again every time.
    ''' </summary>
    Public Sub Initialize(ByVal sStartupPath As String)

        'always up and running
        If gobjConfigSettings Is Nothing Then gobjConfigSettings = New clsConfigSettings(sStartupPath)
        'The TableAdapters read the connection string through My.Settings: the one the program reads itself.
        My.Settings("PribetiaConnectionString") = gobjConfigSettings.sConnectionString

        If gobjVersion Is Nothing Then gobjVersion = New clsVersion

        If gobjRegistration Is Nothing Then gobjRegistration = New clsRegistration

        'instantiation of the User object occurs at log in

    End Sub

#End Region

#Region "Entry Point: Main "

    Public Sub Main()

        'Did we find nominal codes?
        Dim bDone As Boolean = GetNominalCodes()

        ' Created before the startup form runs, so that form and anything it opens can use
        ' gobjModuleManager.
        gobjModuleManager = New clsModuleManager

        Dim frmStartupForm As New frmStartup
        ' Blocks until frmStartupForm closes; Main returns and the program ends after that.
        Application.Run(frmStartupForm)

    End Sub

#End Region

#Region "GetNominalCodes"

    ''' <summary>
    ''' Fixed codes: bank "760", cash "770", I&amp;E "940". The returned value is bDone's default,
    ''' False.
    ''' </summary>
    Public Function GetNominalCodes() As Boolean

        Dim bDone As Boolean

        'these could be made dynamic later (probably not)
        gsBank = "760"
        gsCash = "770"
        gsIandE = "940"

        Return bDone

    End Function

#End Region

#Region "Error Handling Routine"

    ''' <summary>
    ''' Only builds a clsError with number 0 and the text, then drops the reference; any recording
    ''' happens inside that class.
    ''' </summary>
    Public Sub LogError(ByVal sErr As String)

        Dim oErr As New clsError(0, sErr)
        oErr = Nothing

    End Sub


    ''' <summary>
    ''' ex.ToString puts the type, message and stack trace into the logged text.
    ''' </summary>
    Public Sub LogError(ByVal ex As Exception)

        Dim oErr As New clsError(0, ex.ToString)
        oErr = Nothing

    End Sub

#End Region

#Region "Disable Controls for View"

    ''' <summary>
    ''' Locks only the direct children of objParent and of objParent.Parent, so controls nested
    ''' inside panels or group boxes are left as they are. objParent.Parent must not be Nothing.
    ''' TextBoxes turn read-only and stay selectable, but DateTimePickers are disabled outright.
    ''' </summary>
    Public Sub DisableForView(ByRef objParent As System.Windows.Forms.Control)

        Dim objCtl As System.Windows.Forms.Control
        Dim sTypeName As String

        For Each objCtl In objParent.Controls
            sTypeName = TypeName(objCtl)
            ' TypeName gives the runtime class name with no namespace, so a class derived from
            ' TextBox under another name is not matched.
            Select Case TypeName(objCtl)
                Case Is = "TextBox"
                    CType(objCtl, TextBox).ReadOnly = True
                Case Is = "ctlLookup"
                    CType(objCtl, ctlLookup).IsLocked = True
                Case Is = "DateTimePicker"
                    CType(objCtl, DateTimePicker).Enabled = False
            End Select
        Next

        'For module level objects
        For Each objCtl In objParent.Parent.Controls
            sTypeName = TypeName(objCtl)
            Select Case TypeName(objCtl)
                Case Is = "TextBox"
                    CType(objCtl, TextBox).ReadOnly = True
                Case Is = "ctlLookup"
                    CType(objCtl, ctlLookup).IsLocked = True
                Case Is = "DateTimePicker"
                    CType(objCtl, DateTimePicker).Enabled = False
            End Select
        Next

    End Sub

#End Region

#Region "String Capitalise"

    ''' <summary>
    ''' Uppercases the first letter of each word. Example: "hello big world" becomes
    ''' "hello_Big_World" in the loop, then "hello Big World", then "Hello Big World". A trailing
    ''' space makes Substring(iChr + 1, 1) throw, so the catch returns the input unchanged, as it
    ''' also does for Nothing.
    ''' </summary>
    Public Function Capitalise(ByVal sText As String) As String
        Dim s As String = sText

        Try
            Dim sTemp As String
            Dim iChr As Integer

            iChr = sText.IndexOf(" ")
            Do While Not iChr = -1

                If iChr > 0 And iChr < sText.Length Then
                    sTemp = sText.Substring(0, iChr) & "_" & _
                    sText.Substring(iChr + 1, 1).ToUpper
                    ' Appends the rest of the text after the uppercased letter, when any remains.
                    If iChr < sText.Length - 1 Then
                        sTemp &= sText.Substring(iChr + 2)
                    End If
                    sText = sTemp
                Else
                    ' A leading space (iChr = 0) is swapped for "_" without uppercasing the next
                    ' letter; the final step below capitalises it.
                    sText = sText.Substring(0, iChr) & "_" & sText.Substring(iChr + 1)
                End If
                iChr = sText.IndexOf(" ")

            Loop

            ' "_" marked the spaces already handled so IndexOf would move on; any underscores in
            ' the input also become spaces here.
            sText = sText.Replace("_", " ")

            If sText.Length > 1 Then
                ' A one-character string is returned as it is, without being uppercased.
                sText = sText.Substring(0, 1).ToUpper & sText.Substring(1)
            End If
            Return sText

        Catch ex As Exception
            Return s

        End Try

    End Function

#End Region

#Region "Register Progress"

    Public Sub ShowProgress()

        objfrmRegisterProgress = New frmRegisterProgress
        objfrmRegisterProgress.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here; the
        ' module field still refers to the disposed form afterwards.
        objfrmRegisterProgress.Dispose()

    End Sub

#End Region

#Region "apply Startup Updates"

    ''' <summary>
    ''' gobjStartUpUpdateManager is not created in this module and must already be set. The restart
    ''' flag is read after applyUpdates has run.
    ''' </summary>
    Public Function applyStartupUpdates(ByVal sOperationMode As String) As Boolean

        'checks for new updates and applies them if any found
        gobjStartUpUpdateManager.applyUpdates(sOperationMode)

        Return gobjStartUpUpdateManager.bRestartRequired

    End Function

#End Region

#Region "Current Running Client File Version Info"

    Public Function GetFileVersionInfo() As Double

        Dim sApplicationversion As String
        Dim ReturnVal As Double
        Dim app_version As Version

        sApplicationversion = String.Empty

        sApplicationversion = FileVersionInfo.GetVersionInfo(gobjConfigSettings.sStartupPath & "\RalriTec.exe").FileVersion

        app_version = Version.Parse(sApplicationversion)

        ReturnVal = System.Double.Parse(app_version.Major & "." & app_version.Minor, System.Globalization.CultureInfo.InvariantCulture)

        Return ReturnVal

    End Function

    ''' <summary>
    ''' If Load fails, the database version becomes 0. A message is returned only when the app is at
    ''' 15.1 or later and the database is below it: app 15.1 with database 14.9 gives the message,
    ''' while app 15.0 never does.
    ''' </summary>
    Public Function validateRemoteServerRelease() As String

        Dim sMsg As String = ""

        If Not gobjVersion.Load() Then
            gobjVersion.fdbVersion = 0
            gobjVersion.sdbName = "Pribetia.NET Version"
            gobjVersion.sdbDescription = ""
            gobjVersion.ddbReleaseDate = Now
        End If

        If gobjVersion.fVersion >= 15.1 And gobjVersion.fdbVersion < 15.1 Then

            sMsg = "The Pribetia.NET Server you are connected to is from an old release." & _
                  ControlChars.NewLine & ControlChars.NewLine & _
                   "Application start-up will be aborted, please contact your system administrator."

        End If

        Return sMsg

    End Function


    ''' <summary>
    ''' Any difference, in either direction, gives a message. A failed Load makes the database
    ''' version 0, so any non-zero app version mismatches. The closing text asks for Yes or No, so
    ''' the caller is expected to show it as a Yes/No question.
    ''' </summary>
    Public Function loadAndValidateVersion() As String
        ' Function made public so that it could also be called after an update takes place against the machine
        Dim sMsg As String = ""


        If Not gobjVersion.Load() Then
            gobjVersion.fdbVersion = 0
            gobjVersion.sdbName = "Pribetia.NET Version"
            gobjVersion.sdbDescription = ""
            gobjVersion.ddbReleaseDate = Now
        End If

        If gobjVersion.fVersion <> gobjVersion.fdbVersion Then

            sMsg = "Your database version " & gobjVersion.getDBVersion & " does not match the application version " & _
                    gobjVersion.getAppVersion & "." & ControlChars.NewLine & ControlChars.NewLine

            ' The advice depends on bFullInstall: run the updater on a full install, or grant
            ' folder permissions otherwise.
            If gobjConfigSettings.bFullInstall Then
                sMsg &= "This can be usually fixed by running the Pribetia.NET Updater. Otherwise, please contact your system administrator." & _
                        ControlChars.NewLine & ControlChars.NewLine
            Else
                sMsg &= "This can be usually fixed by granting the current user full permissions on RalriTec Client directory. Otherwise, please contact your system administrator." & _
                        ControlChars.NewLine & ControlChars.NewLine
            End If

            sMsg &= "Please press No to exit the application now, or press Yes to continue (the application may not function properly in this case)."
        End If

        Return sMsg

    End Function


#End Region

End Module
