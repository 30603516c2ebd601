''' <summary>
''' Edits the program's system settings and the client and matter extra-detail field lists. The
''' constructor fills the category tree from DataAccess, shows the form, then ReadSettings builds a
''' fresh clsAllSystemSettings and copies each keyed value into its control. Clicking a tree node
''' shows only the panels whose Tag equals that node's Tag. Save runs ValidateSettings, then
''' WriteSettings copies the controls back into the same settings object, which is saved; the global
''' gobjSystemSettings is then reloaded. The two extra-detail grids are refilled from their table
''' adapters on Load, after a field is added through frmExtraDetailAdd, and after a field is
''' removed.
''' </summary>
Public Class frmSettings

    ''' <summary>
    ''' Created only by ReadSettings and reused by WriteSettings and btnSave, so ReadSettings must
    ''' have run before a save; the constructor makes sure of this.
    ''' </summary>
    Private objAllSystemSettings As clsAllSystemSettings

    ''' <summary>
    ''' Declared WithEvents so that the UpdateGrid event of whichever instance is currently assigned
    ''' here reaches objfrmExtraDetailAdd_UpdateGrid.
    ''' </summary>
    Private WithEvents objfrmExtraDetailAdd As frmExtraDetailAdd

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim alstSettingCategories As List(Of clsSystemSettingCategory) = DataAccess.dbGetSettingsCategories()
        ' This first node is never added to the tree; each loop pass replaces it with a new node
        ' for one category.
        Dim objTreeNode As New TreeNode
        Dim objSystemSettingCategory As clsSystemSettingCategory

        ' If no category list comes back, the tree stays empty, but the form is still shown and
        ' its settings are still read.
        If alstSettingCategories IsNot Nothing Then
            For Each objSystemSettingCategory In alstSettingCategories
                objTreeNode = New TreeNode(objSystemSettingCategory.sDescription)
                ' The category ID stored in Tag is what NodeMouseClick compares against each
                ' panel's Tag to choose the visible panel.
                objTreeNode.Tag = objSystemSettingCategory.lID
                tvwCategories.Nodes.Add(objTreeNode)
            Next
        End If
        ' Showing the form raises its Load event, so the extra-detail grids are filled before
        ' ReadSettings runs.
        Me.Show()

        ReadSettings()

        ' Until a tree node is clicked, only the first panel is visible.
        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False


    End Sub


    Private Sub tvwCategories_NodeMouseClick(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) _
                                             Handles tvwCategories.NodeMouseClick
        ' For example, a node with Tag 3 makes visible only the panel whose Tag is 3 and hides the
        ' rest. If no panel's Tag matches, every panel is hidden.
        Dim objControl As Control

        For Each objControl In FlowLayoutPanel1.Controls
            ' TypeName must be exactly "Panel", so controls of other types in the flow panel,
            ' including types derived from Panel, are left unchanged.
            If TypeName(objControl) = "Panel" Then
                objControl.Visible = IIf(objControl.Tag = e.Node.Tag, True, False)

            End If
        Next

    End Sub


    Private Sub frmSettings_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles MyBase.Load

        ' Both grids are bound to these datasets. The same two fills run again in
        ' objfrmExtraDetailAdd_UpdateGrid.
        Me.MATTEREXTRADETAILFIELDSTableAdapter.Fill(Me.DsMatterExtraDetailFields.MATTEREXTRADETAILFIELDS)
        Me.CLIENTEXTRADETAILFIELDSTableAdapter.Fill(Me.DsClientExtraDetailFields.CLIENTEXTRADETAILFIELDS)

    End Sub

    Private Sub ReadSettings()
        Dim s As String
        Dim objAll As clsAllSystemSettings

        ' A new settings object is created on each call, so calling this again discards any values
        ' written into the previous object but not saved.
        objAllSystemSettings = New clsAllSystemSettings

        objAll = objAllSystemSettings

        With objAll


            ' Values are fetched by string key. Numeric values reach text boxes through VB's
            ' implicit conversion.
            txtLedgercardFormat.Text = .Item("LEDGERCARDFORMAT").NumericValue
            txtInvoiceFormat.Text = .Item("INVOICEFORMAT").NumericValue
            txtStatementFormat.Text = .Item("STATEMENTFORMAT").NumericValue
            txtOfficeChequeFormat.Text = .Item("OFFICECHEQUEFORMAT").NumericValue
            txtClientChequeFormat.Text = .Item("CLIENTCHEQUEFORMAT").NumericValue
            txtAlternativeReports.Text = .Item("ALTREPORTS").NumericValue
            chkShowDetailedClientBalReport.Checked = .Item("SHOWDETAILEDCLIENTBAL").BooleanValue
            lupDefaultBank.Value = .Item("DEFAULTOFFICEBANK").StringValue
            lupDefaultFees.Value = .Item("DEFAULTFEES").StringValue
            lupDefaultWriteoff.Value = .Item("DEFAULTWRITEOFF").StringValue
            lupDefaultProfit.Value = .Item("DEFAULTPROFIT").StringValue
            chkAllowControlAcReconciliation.Checked = .Item("ALLOWCONTROLREC").BooleanValue
            lupDefaultFeeEarner.Value = .Item("DEFAULTFEEEARNER").StringValue
            chkAllowUnpaidDisbs.Checked = .Item("ALLOWUNPAIDDISB").BooleanValue
            txtVatSales.Text = .Item("VATSALES").StringValue
            txtVatPurchases.Text = .Item("VATPURCHASES").StringValue
            cur3rdPartyLimit.Value = .Item("3RDPARTYLIMIT").NumericValue
            dtePeriodStart.Value = .Item("PERIODSTART").DateValue
            dtePeriodEnd.Value = .Item("PERIODEND").DateValue
            lupDefaultClientAc.Value = .Item("CLIENTBANKAC").StringValue
            s = .Item("CLIENTBANKAC").StringValue
            lupDefaultClientAc.Value = s
            chkAllowOverdrawnClient.Checked = .Item("ALLOWOVERDRAWNCLIENT").BooleanValue
            s = .Item("CLIENTREPORTSDEFAULTBANKAC").StringValue
            lupClientRepDefaultBankAc.Value = s
            txtClientRepDefaultClientAc.Text = .Item("CLIENTREPORTSDEFAULTCLIENTAC").StringValue
            txtLinkStatus.Text = .Item("LINKSTATUS").NumericValue
            txtArchivePeriod.Text = .Item("ARCHIVEPERIOD").NumericValue
            chkPromptSuppRemit.Checked = .Item("PROMPTSUPPREMIT").BooleanValue
            chkMatterSelectByRef.Checked = .Item("MATTERSELECTBYREF").BooleanValue
            chkShowClientOfficeBals.Checked = .Item("SHOWCLIENTOFFICEBALS").BooleanValue
            chkTimeLink.Checked = .Item("TIMELINK").BooleanValue
            chkExtraDetails.Checked = .Item("EXTRADETAILS").BooleanValue
            ' Setting Checked from code does not raise Click, so the panel's enabled state has to
            ' be synced here as well as in chkExtraDetails_CheckChanged.
            pnlExtraDetails.Enabled = chkExtraDetails.Checked
            chkSendErrors.Checked = .Item("SENDERRORS").BooleanValue

        End With

    End Sub

    ''' <summary>
    ''' Writes only to the in-memory object created by ReadSettings, using the same keys. Nothing is
    ''' stored until Save is called in btnSave_Click.
    ''' </summary>
    Private Sub WriteSettings()

        Dim objAll As clsAllSystemSettings

        objAll = objAllSystemSettings

        With objAll


            ' Text is converted to the numeric value implicitly. Format fields can hold several
            ' digits because their KeyPress filters do not limit length.
            .Item("LEDGERCARDFORMAT").NumericValue = txtLedgercardFormat.Text
            .Item("INVOICEFORMAT").NumericValue = txtInvoiceFormat.Text
            .Item("STATEMENTFORMAT").NumericValue = txtStatementFormat.Text
            .Item("OFFICECHEQUEFORMAT").NumericValue = txtOfficeChequeFormat.Text
            .Item("CLIENTCHEQUEFORMAT").NumericValue = txtClientChequeFormat.Text
            .Item("ALTREPORTS").NumericValue = txtAlternativeReports.Text
            .Item("SHOWDETAILEDCLIENTBAL").BooleanValue = chkShowDetailedClientBalReport.Checked
            .Item("DEFAULTOFFICEBANK").StringValue = lupDefaultBank.Value
            .Item("DEFAULTFEES").StringValue = lupDefaultFees.Value
            .Item("DEFAULTWRITEOFF").StringValue = lupDefaultWriteoff.Value
            .Item("DEFAULTPROFIT").StringValue = lupDefaultProfit.Value
            .Item("ALLOWCONTROLREC").BooleanValue = chkAllowControlAcReconciliation.Checked
            .Item("DEFAULTFEEEARNER").StringValue = lupDefaultFeeEarner.Value
            .Item("ALLOWUNPAIDDISB").BooleanValue = chkAllowUnpaidDisbs.Checked
            .Item("VATSALES").StringValue = txtVatSales.Text
            .Item("VATPURCHASES").StringValue = txtVatPurchases.Text
            .Item("3RDPARTYLIMIT").NumericValue = cur3rdPartyLimit.Value
            .Item("PERIODSTART").DateValue = dtePeriodStart.Value
            .Item("PERIODEND").DateValue = dtePeriodEnd.Value
            .Item("CLIENTBANKAC").StringValue = lupDefaultClientAc.Value
            .Item("ALLOWOVERDRAWNCLIENT").BooleanValue = chkAllowOverdrawnClient.Checked
            .Item("CLIENTREPORTSDEFAULTBANKAC").StringValue = lupClientRepDefaultBankAc.Value
            .Item("CLIENTREPORTSDEFAULTCLIENTAC").StringValue = txtClientRepDefaultClientAc.Text
            .Item("LINKSTATUS").NumericValue = txtLinkStatus.Text
            .Item("ARCHIVEPERIOD").NumericValue = txtArchivePeriod.Text
            .Item("PROMPTSUPPREMIT").BooleanValue = chkPromptSuppRemit.Checked
            .Item("MATTERSELECTBYREF").BooleanValue = chkMatterSelectByRef.Checked
            .Item("SHOWCLIENTOFFICEBALS").BooleanValue = chkShowClientOfficeBals.Checked
            .Item("TIMELINK").BooleanValue = chkTimeLink.Checked
            .Item("EXTRADETAILS").BooleanValue = chkExtraDetails.Checked
            .Item("SENDERRORS").BooleanValue = chkSendErrors.Checked


        End With

    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btnSave.Click

        ' Validation comes first, so rejected input never reaches the settings object.
        If ValidateSettings() = False Then
            Exit Sub
        End If

        WriteSettings()


        ' After a successful save, the global settings are reloaded so the rest of the program
        ' sees the new values. After a failed save, the written values stay in
        ' objAllSystemSettings and go out on the next Save.
        If objAllSystemSettings.Save() = True Then
            gobjSystemSettings.LoadAllSettings()
            clsMessage.ShowInfo("Action successful", "Pribetia.NET system settings were updated")
        Else
            clsMessage.ShowWarning("Action failed", "Settings were not updated successfully")

        End If

    End Sub

    ''' <summary>
    ''' Every check runs even after one has failed, so each problem gets its own warning. The
    ''' function returns False if any check fails. For example, VAT sales "X" with the period start
    ''' after the period end gives two warnings and False.
    ''' </summary>
    Private Function ValidateSettings() As Boolean

        Dim bRet As Boolean = True

        ' The text must be exactly "I" or "C". An empty box, or "II" typed past the KeyPress
        ' filter, fails here.
        If txtVatSales.Text <> "I" And txtVatSales.Text <> "C" Then
            clsMessage.ShowWarning("Invalid Vat sales method", "Vat sales method must be I (invoices) or C (cash receipts)")
            bRet = False
        End If

        If txtVatPurchases.Text <> "I" And txtVatPurchases.Text <> "C" Then
            clsMessage.ShowWarning("Invalid Vat purchases method", "Vat purchases method must be I (invoices) or C (cash receipts)")
            bRet = False
        End If

        ' An equal start and end date passes this check.
        If dtePeriodStart.Value > dtePeriodEnd.Value Then
            clsMessage.ShowWarning("Invalid Vat return date", "Period end start cannot be before period start date")
            bRet = False
        End If

        Return bRet

    End Function

    Private Sub btnClientDetailsAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientDetailsAdd.Click
        ' The new instance is stored in the WithEvents field, so its UpdateGrid event is handled
        ' by this form.
        objfrmExtraDetailAdd = New frmExtraDetailAdd(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT)

    End Sub

    Private Sub btnMatterDetailsAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatterDetailsAdd.Click
        objfrmExtraDetailAdd = New frmExtraDetailAdd(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER)

    End Sub

    Private Sub chkExtraDetails_CheckChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles chkExtraDetails.Click
        ' Click fires after the checkbox has toggled, so Checked already holds the new state here.
        pnlExtraDetails.Enabled = chkExtraDetails.Checked

    End Sub

    ''' <summary>
    ''' Both grids are refilled whichever field type was added. The field is then cleared, so events
    ''' from that instance are no longer handled.
    ''' </summary>
    Private Sub objfrmExtraDetailAdd_UpdateGrid() _
                Handles objfrmExtraDetailAdd.UpdateGrid

        'Update the grid on the settings tab when a new field has been added to the database in frmExtraDetail form
        Me.MATTEREXTRADETAILFIELDSTableAdapter.Fill(Me.DsMatterExtraDetailFields.MATTEREXTRADETAILFIELDS)
        Me.CLIENTEXTRADETAILFIELDSTableAdapter.Fill(Me.DsClientExtraDetailFields.CLIENTEXTRADETAILFIELDS)


        'Finished with the frmExtraDetailAdd form as we have added to the database. So now set the objfrmExtraDetailAdd = Nothing
        objfrmExtraDetailAdd = Nothing

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnClose.Click
        ' The form is hidden, not closed, so this instance, its controls and objAllSystemSettings
        ' all stay alive, including any unsaved edits.
        Me.Hide()

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btnTest.Click

        ' Only the lookup control changes. Nothing is stored until Save.
        lupDefaultBank.Value = "108"

    End Sub

    Private Sub chkMatterSelectByRef_Click(sender As Object, e As EventArgs) Handles chkMatterSelectByRef.Click
        ' The uniqueness check runs only when the option is being turned on. Unchecking the box
        ' from code below does not raise Click again.
        If chkMatterSelectByRef.Checked = True Then
            Dim ret As Boolean = DataAccess.dbCheckOurRefUnique()
            If ret = False Then
                clsMessage.ShowError("Cannot enable feature", "Matter OurRefs must be unique before enabling this option")
                chkMatterSelectByRef.Checked = False
            End If
        End If

    End Sub

    Private Sub txtLedgercardFormat_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtLedgercardFormat.KeyPress
        ' Setting Handled drops the key. Only the digits 1 to 3 and backspace (Chr(8)) get
        ' through. Pasted text and length are not checked. The handlers below do the same with
        ' their own digit ranges.
        If (e.KeyChar < "1" Or e.KeyChar > "3") And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtInvoiceFormat_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtInvoiceFormat.KeyPress
        If (e.KeyChar < "1" Or e.KeyChar > "5") And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtStatementFormat_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtStatementFormat.KeyPress
        If (e.KeyChar < "1" Or e.KeyChar > "2") And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtOfficeChequeFormat_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtOfficeChequeFormat.KeyPress
        If (e.KeyChar < "1" Or e.KeyChar > "7") And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtClientChequeFormat_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtClientChequeFormat.KeyPress
        If (e.KeyChar < "1" Or e.KeyChar > "7") And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtClientRepDefaultClientAc_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtClientRepDefaultClientAc.KeyPress

        ' Lower-case c and d are replaced with upper case before the position checks, so typing
        ' "d2" produces "D2".
        If e.KeyChar = "c" Then e.KeyChar = "C"
        If e.KeyChar = "d" Then e.KeyChar = "D"

        ' The first position (an empty box or the caret at the start) takes only C or D. The
        ' second position takes only 1 or 2. Past the second position, any key is accepted.
        If txtClientRepDefaultClientAc.TextLength = 0 Or txtClientRepDefaultClientAc.SelectionStart = 0 Then
            If e.KeyChar <> "C" And e.KeyChar <> "D" And e.KeyChar <> Chr(8) Then e.Handled = True
        ElseIf txtClientRepDefaultClientAc.TextLength = 1 Or txtClientRepDefaultClientAc.SelectionStart = 1 Then
            If e.KeyChar <> "1" And e.KeyChar <> "2" And e.KeyChar <> Chr(8) Then e.Handled = True
        End If

    End Sub

    Private Sub txtVatSales_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVatSales.KeyPress
        ' Lower-case keys are upper-cased so they match what ValidateSettings requires. Length is
        ' not limited here, so ValidateSettings is what enforces a single letter.
        If e.KeyChar = "i" Then e.KeyChar = "I"
        If e.KeyChar = "c" Then e.KeyChar = "C"
        If e.KeyChar <> "I" And e.KeyChar <> "C" And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtVatPurchases_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVatPurchases.KeyPress
        If e.KeyChar = "i" Then e.KeyChar = "I"
        If e.KeyChar = "c" Then e.KeyChar = "C"
        If e.KeyChar <> "I" And e.KeyChar <> "C" And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub txtLinkStatus_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtLinkStatus.KeyPress
        ' Unlike the format fields, this range starts at 0, so only 0, 1, 2 and backspace get
        ' through.
        If (e.KeyChar < "0" Or e.KeyChar > "2") And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub

    Private Sub btnClientDetailsRemove_Click(sender As Object, e As EventArgs) Handles btnClientDetailsRemove.Click
        Dim bRet As Boolean
        ' Only the first selected row is used. Nothing happens if no row is selected.
        If grdClientExtraDetails.SelectedRows IsNot Nothing AndAlso grdClientExtraDetails.SelectedRows.Count > 0 AndAlso grdClientExtraDetails.SelectedRows(0) IsNot Nothing Then
            If clsMessage.ShowQuestion("Confirm action", "Any client extra detail information stored in this field will be lost. Do you wish to continue ?") = True Then
                ' The first cell's value is taken as the field ID passed to the delete call.
                Dim lId As Long = grdClientExtraDetails.SelectedRows(0).Cells(0).Value
                bRet = DataAccess.dbClientExtraDetailFieldDelete(lId)

                ' The grid is refilled after the delete call so it shows what is now in the
                ' database.
                Me.CLIENTEXTRADETAILFIELDSTableAdapter.Fill(Me.DsClientExtraDetailFields.CLIENTEXTRADETAILFIELDS)

            End If
        End If

    End Sub

    Private Sub btnMatterDetailsRemove_Click(sender As Object, e As EventArgs) Handles btnMatterDetailsRemove.Click
        Dim bRet As Boolean
        Dim lID As Long

        ' Follows the same steps as btnClientDetailsRemove_Click, but for matter fields and the
        ' matter grid.
        If grdMatterExtraDetails.SelectedRows IsNot Nothing AndAlso _
        grdMatterExtraDetails.SelectedRows.Count > 0 AndAlso _
        grdMatterExtraDetails.SelectedRows(0) IsNot Nothing Then

            If clsMessage.ShowQuestion("Confirm action", _
            "Any matter extra detail information stored in this field will be lost. Do you wish to continue ?") _
            = True Then
                lID = grdMatterExtraDetails.SelectedRows(0).Cells(0).Value

                bRet = DataAccess.dbMatterExtraDetailFieldDelete(lID)

                Me.MATTEREXTRADETAILFIELDSTableAdapter.Fill(Me.DsMatterExtraDetailFields.MATTEREXTRADETAILFIELDS)

            End If
        End If

    End Sub

End Class
