''' <summary>
''' Shows a combo box whose code/display list comes from the table chosen by LookupGroup, with a
''' "[PLEASE SELECT]" row added in front, and checks typed text when the box loses focus. BindList
''' builds and runs the query on Load, so LookupGroup must be set before the control loads. It runs
''' again whenever a lookup, nominal or supplier form raises UpdateList. The flags mbValidate and
''' bInLostFocus, driven by the combo's TextChanged, SelectedIndexChanged and LostFocus handlers,
''' decide when typed text is checked and when Changed is raised. The split button creates analysis
''' or VAT split forms, whose UpdateControl events copy the split codes and amounts back into the
''' split properties and set IsSplit.
''' </summary>
Public Class ctlLookup
    Enum enumLookupGroup
        LOOKUPGROUP_FEEEARNER = 1
        LOOKUPGROUP_CLIENTTYPE = 2
        LOOKUPGROUP_MATTERTYPE = 3
        LOOKUPGROUP_MATTERSUBTYPE = 4
        LOOKUPGROUP_CLIENTBANK = 5
        LOOKUPGROUP_NOMINALCODE = 6
        LOOKUPGROUP_SUPPLIER = 7
        LOOKUPGROUP_OUTLAYANAL = 8
        LOOKUPGROUP_DISBTYPE = 9
        LOOKUPGROUP_VATCODE = 10
        LOOKUPGROUP_CLIENTTRANTYPE = 11
        LOOKUPGROUP_CLIENTBANKSUBTYPE = 12
        LOOKUPGROUP_DEPARTMENT = 13
        LOOKUPGROUP_THIRDPARTY = 14
        LOOKUPGROUP_WORKTYPE = 15
        LOOKUPGROUP_WORKTYPETYPE = 16
        LOOKUPGROUP_CURRENCY = 17
        LOOKUPGROUP_POSTINGDETAIL = 18
        LOOKUPGROUP_USER = 19
        LOOKUPGROUP_NOMINALCATEGORY = 20
        LOOKUPGROUP_CBCATEGORY = 21
    End Enum
    Event Changed(ByVal sText As String)
    Event BoxLostFocus()
    Private WithEvents objfrmLookup As frmLookup
    Private WithEvents objfrmNominal As frmNominal
    Private WithEvents objfrmAnalysisSplit As frmAnalysisSplit
    Private WithEvents objfrmVatSplit As frmVatSplit
    Private WithEvents objfrmSupplier As frmSupplier
    Private objStaff As clsStaff
    Private pbForceSplit As Boolean
    Private pfSplitChecksumAmount As Double
    Private pbIsSplit As Boolean
    Private psNominalCodeSplit As String
    Private psNominalDescriptionSplit As String
    Private psVatCodeSplit As String
    Private psAmountSplit As String
    ''' <summary>
    ''' Set only while LostFocus assigns SelectedValue from the typed text, so the text change
    ''' caused by that assignment does not raise Changed.
    ''' </summary>
    Private bInLostFocus As Boolean
    ''' <summary>
    ''' Set by TextChanged and cleared by SelectedIndexChanged, so LostFocus checks the text only
    ''' when the last change seen was a text change.
    ''' </summary>
    Private mbValidate As Boolean
    Private mbIsLocked As Boolean
    Private mLookupGroup As enumLookupGroup

    Public Property LookupGroup() As enumLookupGroup
        Get
            Return mLookupGroup
        End Get
        Set(ByVal value As enumLookupGroup)
            mLookupGroup = value
        End Set
    End Property
    ''' <summary>
    ''' Split visibility is held by the button itself rather than a field, so reading it reflects
    ''' any direct change to the button.
    ''' </summary>
    Public Property ShowSplit() As Boolean
        Get
            Return btnLookupSplit.Visible
        End Get
        Set(ByVal bValue As Boolean)
            btnLookupSplit.Visible = bValue
        End Set
    End Property
    Public Property ForceSplit() As Boolean
        Get
            Return pbForceSplit
        End Get
        Set(ByVal bValue As Boolean)
            pbForceSplit = bValue
        End Set
    End Property
    Public Property IsSplit() As Boolean
        Get
            Return pbIsSplit
        End Get
        Set(ByVal bValue As Boolean)
            pbIsSplit = bValue
        End Set
    End Property
    Public Property SplitChecksumAmount() As Double
        Get
            Return pfSplitChecksumAmount
        End Get
        Set(ByVal fValue As Double)
            pfSplitChecksumAmount = fValue
        End Set
    End Property
    Public Property NominalCodeSplit() As String
        Get
            Return psNominalCodeSplit
        End Get
        Set(ByVal sValue As String)
            psNominalCodeSplit = sValue
        End Set
    End Property
    Public Property VatCodeSplit() As String
        Get
            Return psVatCodeSplit
        End Get
        Set(ByVal sValue As String)
            psVatCodeSplit = sValue
        End Set
    End Property
    Public Property AmountSplit() As String
        Get
            Return psAmountSplit
        End Get
        Set(ByVal sValue As String)
            psAmountSplit = sValue
        End Set
    End Property
    ''' <summary>
    ''' Locking disables the combo and both buttons together, so no typing, lookup form or split
    ''' form can change the value while locked.
    ''' </summary>
    Public Property IsLocked() As Boolean
        Get
            Return mbIsLocked
        End Get
        Set(ByVal bVal As Boolean)
            mbIsLocked = bVal
            cboLookup.Enabled = Not bVal
            btnLookup.Enabled = Not bVal
            btnLookupSplit.Enabled = Not bVal
        End Set
    End Property

    ''' <summary>
    ''' The list is bound once here from the current LookupGroup; changing LookupGroup later does
    ''' not rebind until an UpdateList event calls BindList.
    ''' </summary>
    Private Sub ctlLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BindList()
    End Sub
    Private Sub cboLookup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLookup.LostFocus
        Dim bValid As Boolean

        ' The Select checks the text with a DataAccess validator for table-backed groups and with
        ' fixed letter pairs for the groups whose lists BindList builds from literal values.
        If mbValidate Then
            Select Case mLookupGroup
                Case enumLookupGroup.LOOKUPGROUP_FEEEARNER
                    bValid = DataAccess.dbValidateFeeEarner(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                    bValid = DataAccess.dbValidateClientType(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                    bValid = DataAccess.dbValidateMatterType(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                    bValid = DataAccess.dbValidateMatterSubType(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                    bValid = DataAccess.dbValidateClientBank(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_NOMINALCODE
                    bValid = DataAccess.dbValidateNominalCode(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_SUPPLIER
                    bValid = DataAccess.dbValidateSupplier(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                    bValid = DataAccess.dbValidateOutlayAnal(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_WORKTYPE
                    bValid = DataAccess.dbValidateWorkType(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                    bValid = DataAccess.dbValidateDepartment(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                    bValid = DataAccess.dbValidateThirdParty(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_DISBTYPE
                    ' Letter checks use ToUpper, so "e" passes as well as "E"; these pairs match
                    ' the literal rows BindList builds for the same group.
                    bValid = IIf(cboLookup.Text.ToUpper = "O" Or cboLookup.Text.ToUpper = "E", True, False)

                Case enumLookupGroup.LOOKUPGROUP_VATCODE
                    bValid = DataAccess.dbValidateVatCode(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_CLIENTTRANTYPE
                    bValid = IIf(cboLookup.Text.ToUpper = "P" Or cboLookup.Text.ToUpper = "R", True, False)

                Case enumLookupGroup.LOOKUPGROUP_CLIENTBANKSUBTYPE
                    bValid = IIf(cboLookup.Text.ToUpper = "R" Or cboLookup.Text.ToUpper = "O", True, False)

                Case enumLookupGroup.LOOKUPGROUP_WORKTYPETYPE
                    bValid = IIf(cboLookup.Text.ToUpper = "P" Or cboLookup.Text.ToUpper = "N", True, False)

                Case enumLookupGroup.LOOKUPGROUP_CURRENCY
                    bValid = DataAccess.dbValidateCurrency(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_USER
                    bValid = DataAccess.dbValidateUser(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_NOMINALCATEGORY
                    bValid = DataAccess.dbValidateNominalCategory(cboLookup.Text)

                Case enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                    ' Posting detail accepts any text, so free text typed here is never rejected.
                    bValid = True

                Case enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                    bValid = DataAccess.dbValidateCBCategory(cboLookup.Text)

            End Select

            ' Assigning the typed text as SelectedValue picks the row whose code matches, e.g.
            ' typing "o" for the disbursement type group passes the letter check and is assigned
            ' as the selected value.
            If bValid Then
                bInLostFocus = True
                cboLookup.SelectedValue = cboLookup.Text
                bInLostFocus = False
            Else
                ' Checking for the placeholder stops a loop: after the reset, leaving the box
                ' again with the placeholder text skips the warning and raises BoxLostFocus. The
                ' reset itself fires TextChanged, which raises Changed with the placeholder text.
                If cboLookup.Text <> "[PLEASE SELECT]" Then
                    cboLookup.Text = "[PLEASE SELECT]"
                    clsMessage.ShowWarning("Invalid value", "")
                    cboLookup.Focus()
                    ' An invalid entry leaves without raising BoxLostFocus, and focus is pushed
                    ' back to the box.
                    Exit Sub
                End If
            End If
        End If

        RaiseEvent BoxLostFocus()
    End Sub
    ''' <summary>
    ''' Returns the CodeField of the selected row; the placeholder row yields an empty string, and
    ''' Nothing comes back only when no row is selected.
    ''' </summary>
    Public Property Value() As String
        Get
            If cboLookup.SelectedValue Is Nothing Then
                Return Nothing
            End If

            Return cboLookup.SelectedValue.ToString
        End Get
        Set(ByVal sValue As String)
            ' VB treats Nothing and "" as equal in this comparison, so an empty string also takes
            ' the branch that selects the first item.
            If sValue <> Nothing Then
                cboLookup.SelectedValue = sValue
            Else
                If cboLookup.Items.Count > 0 Then
                    ' Validation is switched off around the programmatic selection so that it is
                    ' not later checked as typed text.
                    mbValidate = False
                    cboLookup.SelectedItem = cboLookup.Items.Item(0)
                    cboLookup.Refresh()
                    mbValidate = True
                End If
            End If

            Me.Refresh()
        End Set
    End Property
    Public Property TextField() As String
        Get
            Return cboLookup.Text
        End Get
        Set(ByVal sValue As String)
            cboLookup.Text = sValue
        End Set
    End Property
    Private Sub cboLookup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLookup.SelectedIndexChanged
        ' Choosing a row from the list clears the validate flag, so LostFocus skips the check for
        ' a picked item.
        mbValidate = False
    End Sub

    Private Sub cboLookup_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLookup.TextChanged
        ' Any text change, typed or programmatic, re-arms validation; Changed is held back only
        ' during the LostFocus assignment.
        mbValidate = True
        If Not bInLostFocus Then
            RaiseEvent Changed(cboLookup.Text)
        End If
    End Sub

    Private Sub btnLookup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLookup.Click
        ' Nominal codes open either the analysis split form, when ForceSplit is set, passing the
        ' checksum and current split values, or the nominal form. Suppliers open the supplier form
        ' for creditors, and every other group opens the generic lookup form for that group.
        Select Case LookupGroup
            Case enumLookupGroup.LOOKUPGROUP_NOMINALCODE

                If ForceSplit Then
                    objfrmAnalysisSplit = New frmAnalysisSplit(Me.SplitChecksumAmount, Me.NominalCodeSplit, Me.AmountSplit)
                Else
                    objfrmNominal = New frmNominal
                End If
            Case enumLookupGroup.LOOKUPGROUP_SUPPLIER
                objfrmSupplier = New frmSupplier(RalriTec.Enums.enumSUPPLIERTYPE.enumSUPPLIERTYPE_CREDITOR)

            Case Else
                objfrmLookup = New frmLookup(Me.LookupGroup)
                objfrmLookup.Show()

        End Select
    End Sub
    Private Sub btnLookupSplit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLookupSplit.Click
        ' Split forms are only created while the split button is visible, and only for the nominal
        ' code and VAT code groups; other groups do nothing here.
        If ShowSplit() Then
            Select Case LookupGroup
                Case enumLookupGroup.LOOKUPGROUP_NOMINALCODE
                    objfrmAnalysisSplit = New frmAnalysisSplit(Me.SplitChecksumAmount, Me.NominalCodeSplit, Me.AmountSplit)

                Case enumLookupGroup.LOOKUPGROUP_VATCODE
                    objfrmVatSplit = New frmVatSplit(Me.SplitChecksumAmount, Me.VatCodeSplit, Me.AmountSplit)

            End Select
        End If
    End Sub
    Private Sub objfrmAnalysisSplit_UpdateControl() Handles objfrmAnalysisSplit.UpdateControl
        ' A non-empty code from the split form records the split codes and amounts; an empty one
        ' clears both and marks the value as not split.
        If objfrmAnalysisSplit.NominalCodeSplit() <> Nothing Then
            NominalCodeSplit() = objfrmAnalysisSplit.NominalCodeSplit
            AmountSplit() = objfrmAnalysisSplit.AmountSplit
            IsSplit = True
        Else
            NominalCodeSplit() = ""
            AmountSplit() = ""
            IsSplit = False
        End If
        ' Setting the WithEvents field to Nothing detaches its handlers, so further events from
        ' that form instance are not handled here.
        objfrmAnalysisSplit = Nothing
    End Sub
    Private Sub BindList()
        Dim con As SqlClient.SqlConnection
        Dim com As SqlClient.SqlDataAdapter
        Dim ds As DataSet

        ' The connection is opened before the Try, so a failure to open skips the Finally and
        ' nothing is closed.
        con = DataAccess.OpenDBConn()
        Try
        ' The STAFF query is only a starting text; each matched group replaces it. An unmatched
        ' group value such as the default 0 keeps it, and the UNION still yields CodeField and
        ' DisplayField because the first SELECT of a UNION names the columns.
        com = New SqlClient.SqlDataAdapter("select [Code], [Name] from STAFF", con)
        ds = New DataSet

        Select Case mLookupGroup
            Case enumLookupGroup.LOOKUPGROUP_FEEEARNER
                ' Once the placeholder SELECT is prefixed below, this ORDER BY sorts the whole
                ' combined result.
                com.SelectCommand.CommandText = "select [code] CodeField, [name] DisplayField from dbo.STAFF ORDER BY [Codefield]"

            Case enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.CLIENTTYPE"

            Case enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.MATTERTYPE"

            Case enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.MATTERSUBTYPES"

            Case enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                ' Display text puts the code before the description, e.g. code "01" shows as "01 -
                ' " followed by its description, while the code alone stays as the value.
                com.SelectCommand.CommandText = "select [code] CodeField, [code] + ' - ' + [Description] DisplayField from dbo.BANK"

            Case enumLookupGroup.LOOKUPGROUP_NOMINALCODE
                com.SelectCommand.CommandText = "select [code] CodeField, [code] + ' - ' + [Description] DisplayField from dbo.NOMINAL"

            Case enumLookupGroup.LOOKUPGROUP_NOMINALCATEGORY
                ' Category acts as both value and display text, and DISTINCT leaves one row per
                ' category. The lookup button is hidden for this group only.
                com.SelectCommand.CommandText = "select DISTINCT [Category] CodeField, [category] DisplayField from dbo.NOMINAL"
                btnLookup.Visible = False

            Case enumLookupGroup.LOOKUPGROUP_SUPPLIER
                com.SelectCommand.CommandText = "select [code] CodeField, [code] + ' - ' + [Name] DisplayField from dbo.SUPPLIERS"

            Case enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                com.SelectCommand.CommandText = "select [code] CodeField, [code] + ' - ' + [Description] DisplayField from dbo.OUTLAYANAL"

            Case enumLookupGroup.LOOKUPGROUP_DISBTYPE
                ' The literal pairs are selected from CURRENCY only to produce rows; UNION removes
                ' duplicates, so each pair appears once however many currency rows exist, and none
                ' appear if CURRENCY is empty.
                com.SelectCommand.CommandText = "select 'O' CodeField, 'Outlay' DisplayField from dbo.CURRENCY " & _
                                                "UNION select 'E' CodeField, 'Expense' DisplayField from dbo.CURRENCY"

            Case enumLookupGroup.LOOKUPGROUP_VATCODE
                ' The rate is cast to nvarchar so it can be joined to the code string for display.
                com.SelectCommand.CommandText = "select [code] CodeField, [code] + ' - ' + CAST([Rate] AS nvarchar) DisplayField from dbo.VATRATES"

            Case enumLookupGroup.LOOKUPGROUP_CLIENTTRANTYPE
                com.SelectCommand.CommandText = "select 'P' CodeField, 'Payment' DisplayField from dbo.CURRENCY " & _
                                                "UNION select 'R' CodeField, 'Receipt' DisplayField from dbo.CURRENCY"

            Case enumLookupGroup.LOOKUPGROUP_CLIENTBANKSUBTYPE
                com.SelectCommand.CommandText = "select 'R' CodeField, 'Rental' DisplayField from dbo.CURRENCY " & _
                                                "UNION select 'O' CodeField, 'Other' DisplayField from dbo.CURRENCY"

            Case enumLookupGroup.LOOKUPGROUP_WORKTYPE
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.WORKTYPES"

            Case enumLookupGroup.LOOKUPGROUP_WORKTYPETYPE
                com.SelectCommand.CommandText = "select 'P' CodeField, 'Productive' DisplayField from dbo.CURRENCY " & _
                                                "UNION select 'N' CodeField, 'Non-Productive' DisplayField from dbo.CURRENCY"


            Case enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.DEPARTMENT"

            Case enumLookupGroup.LOOKUPGROUP_CURRENCY
                com.SelectCommand.CommandText = "select [code] CodeField, [Name] DisplayField from dbo.CURRENCY"

            Case enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.THIRDPARTY"

            Case enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                com.SelectCommand.CommandText = "select [code] CodeField, [Description] DisplayField from dbo.POSTDETAIL"

            Case enumLookupGroup.LOOKUPGROUP_USER
                com.SelectCommand.CommandText = "select [UserID] CodeField, [name] DisplayField from dbo.USERS"

            Case enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                com.SelectCommand.CommandText = "select DISTINCT [Code] CodeField, [description] DisplayField from dbo.CBCATEGORY"

        End Select


        ' The placeholder row has an empty code and the display text that LostFocus compares
        ' against; UNION also removes duplicate rows from the group query.
        com.SelectCommand.CommandText = "select '' CodeField, '[PLEASE SELECT]' DisplayField UNION " + com.SelectCommand.CommandText

        com.Fill(ds, "LOOKUPTABLE")

        ' The table's CodeField becomes SelectedValue, which Value returns, and DisplayField is
        ' the shown text.
        cboLookup.DataSource = ds.Tables("LOOKUPTABLE")
        cboLookup.ValueMember = "CodeField"
        cboLookup.DisplayMember = "DisplayField"

        Finally
            If com IsNot Nothing Then com.Dispose()
            If con IsNot Nothing Then con.Close()
            con = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Rebinding after the lookup or nominal form reports a change reloads the list from the
    ''' database, so records added or edited there appear in the box.
    ''' </summary>
    Private Sub objfrmLookup_UpdateList() Handles objfrmLookup.UpdateList, objfrmNominal.UpdateList
        Call BindList()
    End Sub
    Private Sub objfrmVatSplit_UpdateControl() Handles objfrmVatSplit.UpdateControl
        ' Same copy-back as the analysis split, but for VAT codes, and it also raises Changed with
        ' an empty string so the parent reacts to the split result.
        If objfrmVatSplit.VatCodeSplit() <> Nothing Then
            VatCodeSplit() = objfrmVatSplit.VatCodeSplit()
            AmountSplit() = objfrmVatSplit.AmountSplit
            IsSplit = True
        Else
            VatCodeSplit() = ""
            AmountSplit() = ""
            IsSplit = False
        End If
        objfrmVatSplit = Nothing

        RaiseEvent Changed("")
    End Sub
    ''' <summary>
    ''' Rebinds after the supplier form reports a change, reloading the supplier rows.
    ''' </summary>
    Private Sub objfrmSupplier_UpdateList() Handles objfrmSupplier.UpdateList
        Call BindList()
    End Sub
End Class
