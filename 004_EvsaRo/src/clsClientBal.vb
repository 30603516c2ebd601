' Shows a client's ledger card report. ShowLedgerCard first checks the client code and, when a
' matter is given, that the matter exists and belongs to that client, returning False after
' logging any mismatch. It then reads the report settings through clsConfigSettings. Next it asks
' dbClientBankLedger or dbLedgerCard for a data ID, and hands that ID with the chosen report file
' to clsLedgerCard for display.
Imports ReportsLib
Public Class clsClientBal
    Public Function ShowLedgerCard(ByVal AccountNo As String, ByVal MatterNo As String, _
    ByVal OurRef As String, _
    ByVal ToDate As String, _
    ByVal bSuppressAllocated As Boolean, _
    ByVal bShowClientLedgerOnly As Boolean, _
    ByVal bUseOpeningBalance As Boolean, _
    ByVal FromDate As String, _
    Optional ByVal bSilent As Boolean = False) As Boolean

        Dim lngDataID As Long, sFormat As String, sOur As String
        ' Declared As Object, so the setting reads below are resolved at run time.
        Dim ConfigSettings As Object = New clsConfigSettings(System.IO.Path.GetDirectoryName(GetType(clsClientBal).Assembly.Location))
        g_lSilent = bSilent
        Dim sDate As String

        'First check that the client code exists:
        If Not dbValidateClient(AccountNo, sOur) Then
            LogError("The client code entered is not valid: " & AccountNo)
            ShowLedgerCard = False
            Exit Function
        End If
        ' A Nothing matter counts as no matter: the matter checks are skipped and an empty string
        ' is passed on.
        If MatterNo Is Nothing Then
            MatterNo = ""
        End If
        If MatterNo <> "" Then
            Dim sMatterOur As String
            'First check that the matter code exsists
            If Not dbValidateMatter(MatterNo, sMatterOur) Then
                LogError("The matter code entered is not valid: " & MatterNo)
                ShowLedgerCard = False
                Exit Function
            End If
            'Now check that our ref belongs to client and file
            If AccountNo.ToUpper <> sMatterOur.ToUpper Then
                ' Reached when the client code returned for the matter differs from AccountNo;
                ' case is ignored, so "abc1" matches "ABC1".
                LogError("The client\matter code combination entered is not valid: " & AccountNo & "/" & MatterNo)
                ShowLedgerCard = False
                Exit Function
            End If
        End If

        Dim sReportLibrary As String = String.Empty
        Dim sReportDatabase As String = String.Empty
        Dim sReportServer As String = String.Empty
        Dim sReportUserID As String = String.Empty
        Dim sReportPassword As String = String.Empty
        Dim sScale As String = String.Empty
        Dim sZoom As String = String.Empty

        sReportLibrary = ConfigSettings.sReportLibrary
        sReportDatabase = ConfigSettings.sReportDatabase
        sReportServer = ConfigSettings.sReportServer
        sReportUserID = ConfigSettings.sReportUserID
        sReportPassword = ConfigSettings.sReportPassword
        sScale = ConfigSettings.sReportScale
        sZoom = ConfigSettings.sReportZoom

        If sReportLibrary = vbNullString Then
            LogError("Cannot find Reports Library")
            ShowLedgerCard = False
            Exit Function
        End If

        sFormat = dbGetSettingString("LEDGERCARDFORMAT")
        ' sFormat picks the file ledgermatter<sFormat>.rpt. A setting other than a single 1, 2 or 3
        ' falls back to 1.
        If Len(sFormat) <> 1 OrElse Not ("123").Contains(sFormat) Then sFormat = "1"

        Try
            If bShowClientLedgerOnly Then
                ' Client-ledger-only always uses format 1, overriding the setting; FromDate is the
                ' start date only when an opening balance is wanted.
                sFormat = "1"
                If bUseOpeningBalance Then
                    sDate = FromDate
                Else
                    sDate = vbNullString
                End If
                lngDataID = dbClientBankLedger(AccountNo, MatterNo, sDate, ToDate)
            Else
                lngDataID = dbLedgerCard(AccountNo, MatterNo, OurRef, ToDate, bSuppressAllocated)
            End If
        Catch ex As Exception
            ' On an exception lngDataID keeps its initial 0, so no report is shown.
            LogError(ex) ' Notify error
        End Try
        ' A non-positive ID opens no report, yet the function still returns True. With
        ' sReportLibrary "C:\App\reports\" and format 2 the file is
        ' C:\App\reports\ledgermatter2.rpt.
        If lngDataID > 0 Then
            Dim clsReports As New clsLedgerCard( _
            lngDataID, _
            AccountNo, _
            MatterNo, _
            ToDate, _
            1, _
            sReportLibrary & "ledgermatter" & sFormat & ".rpt")
            clsReports.sServer = sReportServer
            clsReports.sDatabase = sReportDatabase
            clsReports.sUserID = sReportUserID
            clsReports.sPassword = sReportPassword
            clsReports.ShowLedger()
        End If
        ShowLedgerCard = True

    End Function

End Class
