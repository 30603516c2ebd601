' A dialog for choosing a client, matter or reference and printing a ledger card report. Each
' constructor decides which inputs are enabled and shows the form itself. btnLaunch_Click
' validates the codes and reads the report connection settings from configuration. It then gets a
' report key from dbLedgerCard or dbClientBankLedger and hands it to clsLedgerCard, which displays
' the chosen .rpt layout. The LostFocus and TextChanged handlers share two flags so that each edit
' produces at most one validation warning.
Imports ReportsLib

Public Class frmLedgerCard

    ''' <summary>
    ''' Set when a LostFocus validation runs and cleared by TextChanged, so the refocus after a
    ''' warning does not fire the warning again in a loop.
    ''' </summary>
    Private bBlockWarnClient As Boolean
    Private bBlockWarnMatter As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Show()

        ' Selection by reference is offered only when the OURREF module is enabled and the
        ' MATTERSELECTBYREF setting is true; otherwise the client and matter boxes are enabled,
        ' with focus on the client box.
        If General.gobjModuleManager.IsModuleEnabled(clsModuleManager.enumMODULE.enumMODULE_OURREF) _
            And General.gobjSystemSettings("MATTERSELECTBYREF").BooleanValue Then

            txtOurref.Enabled = True

        Else

            txtClient.Enabled = True
            txtMatter.Enabled = True
            txtClient.Select()

        End If

        ' Only this constructor assigns the flags explicitly; the other constructors rely on the
        ' Boolean default of False.
        bBlockWarnClient = False
        bBlockWarnMatter = False

    End Sub

    'Used to launch a screen for a specific matter
    Public Sub New(ByVal sClient As String, ByVal sMatter As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Assigning the client raises txtClient_TextChanged, which disables the matter box when
        ' the client is non-empty.
        txtClient.Text = sClient
        txtMatter.Text = sMatter
        Me.Show()

    End Sub

    'used for client
    Public Sub New(ByVal sClient As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        txtClient.Text = sClient
        ' With the matter box disabled, the card can only be run for the given client.
        txtMatter.Enabled = False
        Me.Show()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub btnLaunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLaunch.Click
        ' Print out the client/matter ledger card
        Dim lReportKey As Long
        Dim sMatter As String
        Dim sClient As String
        Dim sDateFrom As String
        Dim sFormat As String
        Dim sReportLibrary As String = String.Empty
        Dim sReportDatabase As String = String.Empty
        Dim sReportServer As String = String.Empty
        Dim sReportPassword As String = String.Empty
        Dim sReportUserID As String = String.Empty
        Dim sReportScale As String = String.Empty
        Dim sReportZoom As String = String.Empty

        ' Sanity checks
        If txtClient.Text <> vbNullString Then
            If dbValidateClient(txtClient.Text, sClient) = False Then
                clsMessage.ShowWarning("Invalid Client", "The client code entered is not valid")
                txtClient.Focus()
                Exit Sub
            End If
        End If
        If txtMatter.Text <> vbNullString Then
            If dbValidateMatter(txtMatter.Text, sMatter) = True Then
                txtClient.Text = sMatter
            Else
                clsMessage.ShowWarning("Invalid Matter", "The matter code entered is not valid")
                txtMatter.Focus()
                Exit Sub
            End If
        End If

        ' Set up report
        sReportLibrary = gobjConfigSettings.sReportLibrary
        sReportDatabase = gobjConfigSettings.sReportDatabase
        sReportServer = gobjConfigSettings.sReportServer
        sReportPassword = gobjConfigSettings.sReportPassword
        sReportUserID = gobjConfigSettings.sReportUserID
        sReportScale = gobjConfigSettings.sReportScale
        sReportZoom = gobjConfigSettings.sReportZoom

        If sReportLibrary = vbNullString Then
            clsMessage.ShowError("An unexpected error has been encountered", "Cannot find Reports Library")
            Exit Sub
        End If
        ' Set up format depending on printing office in settings
        sFormat = dbGetSettingString("LEDGERCARDFORMAT")
        Me.Cursor = Cursors.WaitCursor

        ' Make sure the format is valid
        If sFormat Is Nothing OrElse sFormat.Length <> 1 OrElse Not "123".Contains(sFormat) Then
            sFormat = "1"
        End If

        Try
            ' Display ledger card, or transactions for a bank/client a/c only
            If chkShowClientLedgerOnly.Checked = False Then
                lReportKey = dbLedgerCard(txtClient.Text, txtMatter.Text, txtOurref.Text, dteTo.Value, chkSuppressAllocated.Checked)
            Else

                ' Get latest settings
                sFormat = "1"

                ' The from date is passed only when an opening balance is wanted; otherwise
                ' Nothing is passed.
                If chkUseOpeningBalance.Checked = True Then
                    sDateFrom = dteFrom.Value.ToString
                Else
                    sDateFrom = Nothing
                End If
                lReportKey = dbClientBankLedger(txtClient.Text, txtMatter.Text, sDateFrom, dteTo.Value)
            End If
        Catch e1 As Exception
            LogError(e1)
        End Try

        ' A positive key identifies the prepared report data. The file name is the library path
        ' followed by "ledgermatter", the format and ".rpt"; for example format "2" gives
        ' ledgermatter2.rpt.
        If lReportKey > 0 Then
            Dim objLedgerCard As clsLedgerCard
            objLedgerCard = New clsLedgerCard(lReportKey, txtClient.Text, txtMatter.Text, dteTo.Value, 1, sReportLibrary & "ledgermatter" & sFormat & ".rpt")
            objLedgerCard.sServer = sReportServer
            objLedgerCard.sDatabase = sReportDatabase
            objLedgerCard.sUserID = sReportUserID
            objLedgerCard.sPassword = sReportPassword
            objLedgerCard.sScale = sReportScale
            objLedgerCard.sZoom = sReportZoom
            objLedgerCard.ShowLedger()
            Me.Hide()
        End If
        ' The cursor is restored whether or not a report was produced.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmLedgerCard_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub frmLedgerCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub chkShowClientLedgerOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowClientLedgerOnly.CheckedChanged
        ' The opening balance option only applies to the client bank ledger mode.
        chkUseOpeningBalance.Enabled = chkShowClientLedgerOnly.Checked
    End Sub

    Private Sub chkUseOpeningBalance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseOpeningBalance.CheckStateChanged
        ' Wired to CheckStateChanged rather than CheckedChanged; the from date is editable only
        ' while the opening balance option is ticked.
        dteFrom.Enabled = chkUseOpeningBalance.Checked
    End Sub

    Private Sub txtClient_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.LostFocus

        Dim sName As String

        ' Prevent infinite recursion
        ' This would happen when an invalid client code is input
        If bBlockWarnClient = True Then
            Exit Sub
        Else
            bBlockWarnClient = True
        End If


        ' Sanity checks
        If txtClient.Text <> vbNullString Then
            If dbValidateClient(txtClient.Text, sName) = False Then
                clsMessage.ShowWarning("Invalid Client", "The client code entered is not valid")
                txtClient.Focus()
            End If
        End If
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged

        ' Clearing the flag lets the next LostFocus validate the new text.
        bBlockWarnClient = False
        ' Assigning Text resets the caret, so its position is saved and restored around the
        ' upper-casing.
        Dim iCaret As Integer = txtClient.SelectionStart
        txtClient.Text = txtClient.Text.ToUpper
        txtClient.SelectionStart = iCaret

        ' Clearing the client also clears and re-enables the matter box; any client text locks the
        ' matter box.
        If String.IsNullOrEmpty(txtClient.Text) Then
            txtMatter.Text = String.Empty
            txtMatter.Enabled = True
        Else
            txtMatter.Enabled = False
        End If

    End Sub

    Private Sub txtMatter_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMatter.LostFocus

        Dim sDescription As String

        ' Prevent infinite recursion
        ' This would happen when an invalid matter code is input
        If bBlockWarnMatter = True Then
            Exit Sub
        Else
            bBlockWarnMatter = True
        End If


        ' Sanity checks
        If txtMatter.Text <> vbNullString Then
            If dbValidateMatter(txtMatter.Text, sDescription) = True Then
                txtClient.Text = sDescription
            Else
                clsMessage.ShowWarning("Invalid Matter", "The matter code entered is not valid")
                txtMatter.Focus()
            End If
        End If
    End Sub

    Private Sub txtMatter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMatter.TextChanged

        ' This allows the next LostFocus to validate the edited matter code.
        bBlockWarnMatter = False

    End Sub
End Class
