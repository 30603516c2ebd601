''' <summary>
''' Maintains the lookup tables (client types, matter types, departments, staff, VAT rates,
''' currencies and others) through one form that switches between them. The constructors fill
''' cboLookupGroup and then assign LookupGroup. That setter picks the help page, shows one edit
''' panel disabled, syncs the combo and calls SetupForm, which queries the chosen table into
''' grdItems. btnAdd and btnEdit set msMode to "A" or "E" and enable the panel. Each update button
''' builds a domain object from the panel fields, calls Save or SaveEdit according to msMode,
''' usually raises UpdateList, and calls SetupForm to requery. Choosing another group in the combo
''' runs the LookupGroup setter again once bInitFinished is True.
''' </summary>
Public Class frmLookup

    ''' <summary>
    ''' Raised after standard, staff and VAT saves and after any confirmed delete, so that
    ''' containing forms can refresh their own pick lists. The currency update handler does not
    ''' raise it.
    ''' </summary>
    Public Event UpdateList()
    ''' <summary>
    ''' Holds the staff record that btnEdit loads from the selected grid row's code before copying
    ''' its values into the staff panel.
    ''' </summary>
    Private mobjStaff As clsStaff
    ''' <summary>
    ''' The one panel that is visible for the current group. The LookupGroup setter chooses it and
    ''' leaves it disabled. Add and Edit enable it, and ClearEdit and the update handlers disable it
    ''' again.
    ''' </summary>
    Private objActivePanel As Panel
    ''' <summary>
    ''' Backing field for LookupGroup. SetupForm and every button handler branch on it, so it must
    ''' be set before any of them runs.
    ''' </summary>
    Private mLookupGroup As ctlLookup.enumLookupGroup
    ''' <summary>
    ''' Gate for cboLookupGroup_SelectedIndexChanged. While it is False, selection changes caused by
    ''' binding the combo do not re-enter the LookupGroup setter.
    ''' </summary>
    Private bInitFinished As Boolean
    ''' <summary>
    ''' Holds "A" after btnAdd and "E" after btnEdit. The update handlers call Save only for "A" and
    ''' call SaveEdit for any other value, including when neither button has been pressed yet.
    ''' </summary>
    Private msMode As String


#Region "Properties"
    ''' <summary>
    ''' Assigning this property is what switches the whole form to another table. It resets the
    ''' panels, help page, combo selection and grid contents in that order.
    ''' </summary>
    Public Property LookupGroup() As ctlLookup.enumLookupGroup
        Get
            LookupGroup = mLookupGroup
        End Get
        Set(ByVal value As ctlLookup.enumLookupGroup)
            ' Stored first because SetupForm, called at the end of this setter, reads mLookupGroup
            ' rather than the value parameter.
            mLookupGroup = value

            'Load the start panel
            pnlStaff.Visible = False
            pnlStandard.Visible = False
            pnlVatRate.Visible = False
            pnlCurrency.Visible = False

            ' Points the help button at the page for this group. A group with no Case here keeps
            ' whatever HelpDocument was set before.
            Select Case value
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                    CtlHelpButton1.HelpDocument = "clienttypes.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                    CtlHelpButton1.HelpDocument = "mattertypes.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                    CtlHelpButton1.HelpDocument = "mattersubtypes.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                    CtlHelpButton1.HelpDocument = "departments.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                    CtlHelpButton1.HelpDocument = "outlayanalysiscodes.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                    CtlHelpButton1.HelpDocument = "thirdpartycodes.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                    CtlHelpButton1.HelpDocument = "worktypes.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                    CtlHelpButton1.HelpDocument = "postingdetails.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                    CtlHelpButton1.HelpDocument = "staff.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                    CtlHelpButton1.HelpDocument = "vatrates.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                    CtlHelpButton1.HelpDocument = "currencies.htm"
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                    CtlHelpButton1.HelpDocument = "clientbankaccs.htm"
            End Select

            ' Fee earners, VAT codes and currencies have dedicated panels with extra fields. Every
            ' other group, including those only reachable through the constructor, shares the
            ' code/description panel.
            Select Case value
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                    objActivePanel = pnlStaff
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                    objActivePanel = pnlVatRate
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                    objActivePanel = pnlCurrency
                Case Else
                    objActivePanel = pnlStandard
            End Select

            ' Shown but disabled, so its fields stay read-only until btnAdd or btnEdit enables the
            ' panel.
            objActivePanel.Visible = True
            objActivePanel.Enabled = False

            ' CInt matches the Int32 ID column bound in LoadGroupCombo, which lets the value find
            ' its row. The assignment can raise SelectedIndexChanged, and with bInitFinished True
            ' that handler calls this setter again with the same group. The second pass assigns
            ' the selection that is already current, so the handler does not run a third time.
            cboLookupGroup.SelectedValue = CInt(mLookupGroup)
            ' Runs last so the grid reloads for the group stored above.
            SetupForm()

        End Set

    End Property


#End Region

    ''' <summary>
    ''' Left empty because all setup happens in the constructors through the LookupGroup setter.
    ''' </summary>
    Private Sub frmLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Picks a select statement for mLookupGroup, sets the form caption, fills a DataSet and binds
    ''' the first table to grdItems. Each query aliases the key as CodeField and the text as
    ''' DisplayField, in that order. Cells(0) is therefore the code that btnEdit and btnDelete read,
    ''' and for work types Cells(2) is PorN. Every save and delete handler calls this to requery.
    ''' </summary>
    Public Function SetupForm() As Boolean

        Dim cnTemp As SqlClient.SqlConnection
        Dim adpTemp As SqlClient.SqlDataAdapter
        Dim dstTemp As DataSet
        Dim sSQL As String

        'Connect to the DB
        cnTemp = OpenDBConn()

        'Query the DB for all items in the lookup table
        sSQL = "select [Code], [Name] from STAFF"
        ' The adapter starts with a staff query. Each Case below replaces its CommandText, so this
        ' initial text only runs when mLookupGroup matches no Case.
        adpTemp = New SqlClient.SqlDataAdapter(sSQL, cnTemp)

        'Fill a DataSet with the search results
        dstTemp = New DataSet

        'Populate the datasource for the picklist
        lblPorN.Visible = False
        ' The PorN controls are hidden on every reload and only the work type Case shows them
        ' again, so switching to another group hides them.
        ctlPorN.Visible = False

        Select Case mLookupGroup
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                Me.Text = "Client Types"
                ' Every group follows this pattern: first column aliased CodeField, second
                ' DisplayField, so the grid layout and the Cells(0) lookups work the same for all
                ' tables.
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.CLIENTTYPE"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                Me.Text = "Matter Types"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.MATTERTYPE"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                Me.Text = "Matter Subtypes"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.MATTERSUBTYPES"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                Me.Text = "Departments"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.DEPARTMENT"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                Me.Text = "Outlay Analysis Codes"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.OUTLAYANAL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                Me.Text = "Third Party Services"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.THIRDPARTY"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                Me.Text = "Work Types"
                ' Work types add a third column, PorN, which btnEdit copies into ctlPorN from
                ' Cells(2).
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField, " & _
                                                    "PorN " & _
                                                    " from dbo.WORKTYPES"
                lblPorN.Visible = True
                ctlPorN.Visible = True
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                Me.Text = "Fee Earners"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[name] DisplayField " & _
                                                    "from dbo.STAFF"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                Me.Text = "Client Bank Accounts"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.BANK"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
                Me.Text = "Nominal Codes"
                ' The display text joins code and description. For example, code "4000" with
                ' description "Sales" shows as "4000 - Sales", while CodeField keeps the bare
                ' "4000".
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[code] + ' - ' + [Description] DisplayField " & _
                                                    "from dbo.NOMINAL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
                Me.Text = "Suppliers"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[code] + ' - ' + [Name] DisplayField " & _
                                                    "from dbo.SUPPLIERS"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DISBTYPE

                Me.Text = "Disbursement Types"
                ' Builds a fixed two-item list from constant rows. Each SELECT returns one
                ' identical row per OUTLAYANAL row, and UNION removes the duplicates. For example,
                ' with 5 OUTLAYANAL rows the 10 constant rows collapse to ('E','Expense') and
                ' ('O','Outlay'). If OUTLAYANAL is empty, the list is empty.
                adpTemp.SelectCommand.CommandText = "select 'O' CodeField, " & _
                                                    "'Outlay' DisplayField " & _
                                                    "from dbo.OUTLAYANAL " & _
                                                    "UNION " & _
                                                    "select 'E' CodeField, " & _
                                                    "'Expense' DisplayField " & _
                                                    "from dbo.OUTLAYANAL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                Me.Text = "Vat Codes"
                ' Rate is cast to nvarchar so the DisplayField column is text, like every other
                ' group's display column.
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "CAST([Rate] AS nvarchar) DisplayField " & _
                                                    "from dbo.VATRATES"

            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTRANTYPE
                Me.Text = "Client Transaction Types"
                ' Same constant-row UNION as disbursement types, giving one 'P' Payment row and
                ' one 'R' Receipt row when OUTLAYANAL has any rows.
                adpTemp.SelectCommand.CommandText = "select 'P' CodeField, " & _
                                                    "'Payment' DisplayField " & _
                                                    "from dbo.OUTLAYANAL " & _
                                                    "UNION " & _
                                                    "select 'R' CodeField, " & _
                                                    "'Receipt' DisplayField " & _
                                                    "from dbo.OUTLAYANAL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANKSUBTYPE
                Me.Text = "Client Transaction Income Types"
                ' Same constant-row UNION again, producing 'R' Rental and 'O' Other, and depending
                ' on OUTLAYANAL having at least one row.
                adpTemp.SelectCommand.CommandText = "select 'R' CodeField, " & _
                                                    "'Rental' DisplayField " & _
                                                    "from dbo.OUTLAYANAL " & _
                                                    "UNION " & _
                                                    "select 'O' CodeField, " & _
                                                    "'Other' DisplayField " & _
                                                    "from dbo.OUTLAYANAL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                Me.Text = "Currencies"
                ' Currencies return six extra columns after the two standard ones. The grid shows
                ' them all, but only the first two get widths below. btnEdit reloads the record
                ' through clsCurrency instead of reading these cells.
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Name] DisplayField, " & _
                                                    "ForeignValue, " & _
                                                    "LocalValue, " & _
                                                    "Fixed, " & _
                                                    "Base, " & _
                                                    "Euro, " & _
                                                    "Symbol " & _
                                                    "from dbo.CURRENCY"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                Me.Text = "Posting Detail"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[Description] DisplayField " & _
                                                    "from dbo.POSTDETAIL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                Me.Text = "ClientBank Transaction Categories"
                adpTemp.SelectCommand.CommandText = "select [code] CodeField, " & _
                                                    "[code] + ' - ' + [Description] DisplayField " & _
                                                    "from dbo.CBCATEGORY"
        End Select

        'Fill the dataset
        adpTemp.Fill(dstTemp, "LOOKUPTABLE")
        ' The grid columns come straight from the query, so their order and names follow the
        ' aliases above.
        grdItems.DataSource = dstTemp.Tables("LOOKUPTABLE")

        ' Widths are set by index, so every query above must return at least two columns or these
        ' lines fail.
        grdItems.Columns(0).Width = 80
        grdItems.Columns(1).Width = 210

    End Function

    ''' <summary>
    ''' Opens the form on a chosen group. LoadGroupCombo must bind the combo before LookupGroup is
    ''' assigned, because the setter selects the group in the combo by value.
    ''' </summary>
    Public Sub New(ByVal InitialLookupGroup As ctlLookup.enumLookupGroup)
        InitializeComponent()

        'Load the combo with group types
        LoadGroupCombo()
        mLookupGroup = LookupGroup
        bInitFinished = True

        'Set the lookup group and init the form
        LookupGroup = InitialLookupGroup

    End Sub

    ''' <summary>
    ''' Same sequence as the other constructor but opens on client types.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        'Load the combo with group types
        LoadGroupCombo()
        mLookupGroup = LookupGroup
        bInitFinished = True

        'Set the lookup group and init the form
        LookupGroup = ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE

    End Sub

    ''' <summary>
    ''' Starts a new record for the current group: clears the active panel's fields, enables them
    ''' and focuses the code box. The actual save happens in the matching update button.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Tells the update handlers to call Save (insert) rather than SaveEdit.
        msMode = "A"

        'Enable editing of the screen and clear fields
        Select Case mLookupGroup
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                pnlStaff.Enabled = True
                txtStaffCode.Text = ""
                txtStaffName.Text = ""
                txtStaffComments.Text = ""
                ' Numeric controls reset to 0 rather than blank, so a record saved without edits
                ' stores zero rates and cost.
                curStaffRate1.Value = 0
                curStaffRate2.Value = 0
                curStaffCost.Value = 0
                ctlStaffWorkType.Value = ""
                ctlStaffDepartment.Value = ""
                ' The code box is enabled only when adding. btnEdit disables it so an existing
                ' record keeps its key.
                txtStaffCode.Enabled = True
                txtStaffCode.Focus()
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                pnlVatRate.Enabled = True
                txtVatCode.Text = ""
                curVatRate.Value = 0
                txtVatCode.Enabled = True
                txtVatCode.Focus()
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                pnlCurrency.Enabled = True
                txtCurrencyCode.Text = ""
                txtCurrencyDescription.Text = ""
                curCurrencyForeignValue.Value = 0
                curCurrencyLocalValue.Value = 0
                chkCurrencyFixed.Checked = False
                chkCurrencyBase.Checked = False
                chkCurrencyEuro.Checked = False
                txtCurrencyCode.Enabled = True
                txtCurrencyCode.Focus()
            Case Else
                pnlStandard.Enabled = True
                txtCode.Text = ""
                txtCode.Enabled = True
                txtDescription.Text = ""
                txtDescription.Enabled = True
                ' Enabled for every standard group, though SetupForm only makes it visible for
                ' work types.
                ctlPorN.Enabled = True
                txtCode.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' Loads the selected grid row into the active panel for editing. The code comes from Cells(0),
    ''' the CodeField column. With no row selected, SelectedRows(0) raises an exception.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        msMode = "E"
        'Enable editing of the screen whilst putting values
        'into the editable fields
        Select Case mLookupGroup
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                ' The staff record is fetched by code instead of copying grid cells, because the
                ' grid only carries code and name.
                mobjStaff = New clsStaff(grdItems.SelectedRows(0).Cells(0).Value)
                With mobjStaff
                    txtStaffCode.Text = .Code
                    txtStaffName.Text = .Name
                    curStaffRate1.Value = .Rate1
                    curStaffRate2.Value = .Rate2
                    curStaffCost.Value = .Cost
                    ctlStaffWorkType.Value = .WorkCode
                    ctlStaffDepartment.Value = .DepartmentCode
                    txtStaffComments.Text = .Comments
                End With
                ' The code is locked so the record is saved back under the code it was loaded
                ' with.
                txtStaffCode.Enabled = False
                txtStaffName.Focus()
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                ' VAT and currency records are likewise reloaded by code, since the grid's display
                ' columns do not hold every field the panel needs.
                Dim objVatRate As New clsVatRate(grdItems.SelectedRows(0).Cells(0).Value)
                txtVatCode.Text = objVatRate.Code
                curVatRate.Value = objVatRate.Rate
                txtVatCode.Enabled = False
                curVatRate.Focus()
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                Dim objCurrency As New clsCurrency(grdItems.SelectedRows(0).Cells(0).Value)
                txtCurrencyCode.Text = objCurrency.Code
                txtCurrencyDescription.Text = objCurrency.Name
                curCurrencyForeignValue.Value = objCurrency.ForeignValue
                curCurrencyLocalValue.Value = objCurrency.LocalValue
                chkCurrencyFixed.Checked = objCurrency.Fixed
                chkCurrencyBase.Checked = objCurrency.Base
                chkCurrencyEuro.Checked = objCurrency.Euro
                txtCurrencySymbol.Text = objCurrency.Symbol
                txtCurrencyCode.Enabled = False
                txtCurrencyDescription.Focus()
            Case Else
                Dim objListItem As clsListItem
                Dim sTableName As String
                ' Maps the group to the table name that clsListItem is constructed with. Groups
                ' with their own panels are handled in the outer cases and never reach here.
                Select Case mLookupGroup
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                        sTableName = "CLIENTTYPE"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                        sTableName = "MATTERTYPE"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                        sTableName = "MATTERSUBTYPES"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                        sTableName = "DEPARTMENT"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                        sTableName = "OUTLAYANAL"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                        sTableName = "THIRDPARTY"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                        sTableName = "WORKTYPE"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                        sTableName = "BANK"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                        sTableName = "POSTDETAIL"
                    Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                        sTableName = "CBCATEGORY"
                End Select

                ' Loads the existing code and description from the table named above, keyed by the
                ' selected row's code.
                objListItem = New clsListItem(sTableName, grdItems.SelectedRows(0).Cells(0).Value)

                txtCode.Text = objListItem.Code
                txtCode.Enabled = False
                txtDescription.Text = objListItem.Description
                txtDescription.Enabled = True

                ' Only work types carry PorN, read from the third grid cell. Any exception while
                ' reading or assigning it is swallowed, which leaves ctlPorN with its previous
                ' value.
                Try
                    If mLookupGroup = ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE Then
                        ctlPorN.Value = grdItems.SelectedRows(0).Cells(2).Value
                        ctlPorN.Enabled = True
                    End If
                Catch ex As Exception
                End Try

        End Select

        ' Enabled only after all fields are filled, so the user never edits a half-loaded panel.
        objActivePanel.Enabled = True

    End Sub

    ''' <summary>
    ''' Builds a three-entry group list with untyped columns and fixed IDs 2, 3 and 4. The
    ''' constructors call LoadGroupCombo instead.
    ''' </summary>
    Public Sub LoadGroupComboOld()

        Dim itemTable As DataSet = New DataSet
        itemTable.Tables.Add("LGROUP")
        itemTable.Tables("LGROUP").Columns.Add("LookupGroup")
        itemTable.Tables("LGROUP").Columns.Add("Description")

        Dim itemRow As DataRow

        itemRow = itemTable.Tables("LGROUP").Rows.Add
        itemRow("LookupGroup") = 2
        itemRow("Description") = "Client Types"

        itemRow = itemTable.Tables("LGROUP").Rows.Add
        itemRow("LookupGroup") = 3
        itemRow("Description") = "Matter Types"

        itemRow = itemTable.Tables("LGROUP").Rows.Add
        itemRow("LookupGroup") = 4
        itemRow("Description") = "Matter SubTypes"

        cboLookupGroup.DataSource = itemTable.Tables(0)
        cboLookupGroup.ValueMember = "LookupGroup"
        cboLookupGroup.DisplayMember = "Description"

    End Sub

    ''' <summary>
    ''' Lets the user switch tables from the combo. Each change reruns the full LookupGroup setter,
    ''' reloading panels and grid.
    ''' </summary>
    Private Sub cboLookupGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLookupGroup.SelectedIndexChanged

        If bInitFinished Then
            ' SelectedValue is an Object holding the Int32 ID and is converted implicitly to the
            ' enum.
            LookupGroup = cboLookupGroup.SelectedValue
        End If

    End Sub


    ''' <summary>
    ''' Binds cboLookupGroup to an in-memory table of 13 groups, each with an enum ID and a caption.
    ''' Groups that SetupForm handles but that are not listed here (nominal codes, suppliers,
    ''' disbursement types and the client transaction types) can only be opened through the
    ''' constructor.
    ''' </summary>
    Public Sub LoadGroupCombo()
        Dim itemTable As DataSet = New DataSet
        itemTable.Tables.Add("ListTypes")
        Dim itemRow As DataRow
        Dim itemColumn_ID As DataColumn = New DataColumn()
        ' Typing ID as Int32 makes SelectedValue an Int32, which matches the CInt value the
        ' LookupGroup setter assigns.
        itemColumn_ID.DataType = Type.GetType("System.Int32")
        itemColumn_ID.ColumnName = "ID"
        itemTable.Tables("ListTypes").Columns.Add(itemColumn_ID)

        Dim itemColumn_Description As DataColumn = New DataColumn
        itemColumn_Description.DataType = Type.GetType("System.String")
        itemColumn_Description.ColumnName = "Description"
        itemTable.Tables("ListTypes").Columns.Add(itemColumn_Description)


        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
        itemRow("Description") = "Client Types"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
        itemRow("Description") = "Matter Types"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
        itemRow("Description") = "Matter Subtypes"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
        itemRow("Description") = "Departments"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
        itemRow("Description") = "Outlay Analysis Codes"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
        itemRow("Description") = "Third Party Services"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
        itemRow("Description") = "Work Types"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        itemRow("Description") = "Staff"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
        itemRow("Description") = "Vat Rates"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        itemRow("Description") = "Client Bank Accounts"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
        itemRow("Description") = "ClientBank Trans Categories"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
        itemRow("Description") = "Currencies"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)

        itemRow = itemTable.Tables("ListTypes").NewRow
        itemRow("ID") = ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
        itemRow("Description") = "Posting Details"
        itemTable.Tables("ListTypes").Rows.Add(itemRow)


        ' ValueMember and DisplayMember are set before DataSource, so the combo binds with the
        ' right columns in a single step.
        cboLookupGroup.ValueMember = "ID"
        cboLookupGroup.DisplayMember = "Description"
        cboLookupGroup.DataSource = itemTable.Tables("ListTypes")

        ' Set only after binding, so the SelectedIndexChanged raised while DataSource is assigned
        ' still sees False and does nothing.
        bInitFinished = True

    End Sub

    ''' <summary>
    ''' Saves the code/description panel shared by the standard groups, then clears it, disables it
    ''' and reloads the grid.
    ''' </summary>
    Private Sub btnStandardUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStandardUpdate.Click

        Dim objItem As clsListItem
        Dim bSaved As Boolean

        'Create a new instance of the item for this lookup group
        ' - If we're adding, we need a new record, else if editing, we need to load the existing record
        Select Case mLookupGroup
            ' Each group builds its own clsListItem subclass from the current field values. Work
            ' types also pass the ctlPorN value.
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                objItem = New clsClientType(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                objItem = New clsMatterType(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                objItem = New clsMatterSubType(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                objItem = New clsDepartment(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                objItem = New clsOutlayAnal(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                objItem = New clsThirdPartyService(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                objItem = New clsWorkType(txtCode.Text, txtDescription.Text, ctlPorN.Value)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                objItem = New clsClientBankAcc(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                objItem = New clsPostDetail(txtCode.Text, txtDescription.Text)
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                objItem = New clsCBCategory(txtCode.Text, txtDescription.Text)

        End Select

        'Save the object that we have created to the appropriate table
        If msMode = "A" Then
            ' "A" inserts a new record. Any other mode updates the existing one through SaveEdit.
            bSaved = objItem.Save
        Else
            bSaved = objItem.SaveEdit
        End If


        'Raise an event for any containers to update their comboboxes
        RaiseEvent UpdateList()

        'Clear the edit fields
        txtCode.Text = ""
        txtDescription.Text = ""
        objActivePanel.Enabled = False

        'reload the grid
        bSaved = SetupForm()

    End Sub

    ''' <summary>
    ''' Clears only the standard code and description boxes but disables whichever panel is active.
    ''' Because grdItems_SelectionChanged calls it, moving to another row abandons an edit in
    ''' progress.
    ''' </summary>
    Public Sub ClearEdit()

        txtCode.Text = ""
        txtDescription.Text = ""
        objActivePanel.Enabled = False

    End Sub

    ''' <summary>
    ''' Any change of selected row resets the edit state, so Edit must be pressed again for the
    ''' newly selected row.
    ''' </summary>
    Private Sub grdItems_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItems.SelectionChanged

        ClearEdit()

    End Sub

    ''' <summary>
    ''' Saves the staff panel using every staff field. Unlike the standard handler, it leaves the
    ''' fields filled and disables pnlStaff only after the grid reloads.
    ''' </summary>
    Private Sub btnStaffUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStaffUpdate.Click

        Dim bSaved As Boolean

        Dim objStaff As New clsStaff(txtStaffCode.Text, _
                                     txtStaffName.Text, _
                                     curStaffRate1.Value, _
                                     curStaffRate2.Value, _
                                     curStaffCost.Value, _
                                     ctlStaffWorkType.Value, _
                                     ctlStaffDepartment.Value, _
                                     txtStaffComments.Text)

        'Save the object that we have created to the appropriate table
        If msMode = "A" Then
            bSaved = objStaff.Save
        Else
            bSaved = objStaff.SaveEdit
        End If

        'Raise an event for any containers to update their comboboxes
        RaiseEvent UpdateList()

        'reload the grid
        bSaved = SetupForm()
        pnlStaff.Enabled = False

    End Sub

    ''' <summary>
    ''' Saves the currency panel the same way as staff. This handler raises no UpdateList, so
    ''' containers are not told about currency changes.
    ''' </summary>
    Private Sub btnCurrencyUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrencyUpdate.Click

        Dim bSaved As Boolean

        Dim objCurrency As New clsCurrency(txtCurrencyCode.Text, _
                                           txtCurrencyDescription.Text, _
                                           curCurrencyForeignValue.Value, _
                                           curCurrencyLocalValue.Value, _
                                           chkCurrencyFixed.Checked, _
                                           chkCurrencyBase.Checked, _
                                           chkCurrencyEuro.Checked, _
                                           txtCurrencySymbol.Text)

        'Save the object that we have created to the appropriate table
        If msMode = "A" Then
            bSaved = objCurrency.Save
        Else
            bSaved = objCurrency.SaveEdit
        End If

        'reload the grid
        bSaved = SetupForm()
        pnlCurrency.Enabled = False

    End Sub

    ''' <summary>
    ''' Deletes the selected row's record after confirmation, then raises UpdateList and requeries
    ''' the grid.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' The code is taken from Cells(0) before the confirmation prompt. With no row selected,
        ' SelectedRows(0) raises an exception here.
        Dim sCodeToDelete As String = grdItems.SelectedRows(0).Cells(0).Value, sTableName As String, bDeleted As Boolean

        Select Case mLookupGroup
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                sTableName = "CLIENTTYPE"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                sTableName = "MATTERTYPE"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                sTableName = "MATTERSUBTYPES"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                sTableName = "DEPARTMENT"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                sTableName = "OUTLAYANAL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                sTableName = "THIRDPARTY"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                sTableName = "WORKTYPE"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                sTableName = "BANK"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                sTableName = "POSTDETAIL"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                sTableName = "STAFF"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                sTableName = "VATRATES"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                sTableName = "CURRENCY"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                sTableName = "CBCATEGORY"
        End Select

        ' Nothing is deleted unless the user confirms.
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to delete this item ?") Then

            Select Case mLookupGroup
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                    ' Standard groups build their typed class from the selected code plus whatever
                    ' txtDescription currently holds, then call Delete on it.
                    Dim objClientType As New clsClientType(sCodeToDelete, txtDescription.Text)
                    bDeleted = objClientType.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                    Dim objMatterType As New clsMatterType(sCodeToDelete, txtDescription.Text)
                    bDeleted = objMatterType.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                    Dim objMatterSubType As New clsMatterSubType(sCodeToDelete, txtDescription.Text)
                    bDeleted = objMatterSubType.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                    Dim objDept As New clsDepartment(sCodeToDelete, txtDescription.Text)
                    bDeleted = objDept.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                    Dim objOutlayAnal As New clsOutlayAnal(sCodeToDelete, txtDescription.Text)
                    bDeleted = objOutlayAnal.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                    Dim objThirdPartyService As New clsThirdPartyService(sCodeToDelete, txtDescription.Text)
                    bDeleted = objThirdPartyService.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                    Dim objWorkType As New clsWorkType(sCodeToDelete, txtDescription.Text, ctlPorN.Value)
                    bDeleted = objWorkType.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                    Dim objClientBank As New clsClientBankAcc(sCodeToDelete, txtDescription.Text)
                    bDeleted = objClientBank.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                    Dim objPostDet As New clsPostDetail(sCodeToDelete, txtDescription.Text)
                    bDeleted = objPostDet.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                    ' Staff, VAT and currency records are deleted through a plain clsListItem with
                    ' the code and table name set by hand, rather than through their own classes.
                    Dim objItem As New clsListItem
                    objItem.Code = sCodeToDelete
                    objItem.Tablename = "STAFF"
                    bDeleted = objItem.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                    Dim objItem As New clsListItem
                    objItem.Code = sCodeToDelete
                    objItem.Tablename = "VATRATES"
                    bDeleted = objItem.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                    Dim objItem As New clsListItem
                    objItem.Code = sCodeToDelete
                    objItem.Tablename = "CURRENCY"
                    bDeleted = objItem.Delete
                Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                    Dim objItem As New clsCBCategory(sCodeToDelete, txtDescription.Text)
                    bDeleted = objItem.Delete
            End Select

            'Raise the update event so that the containers can refresh their pick list
            ' - don't worry if the delete failed, as even if it did, the containers need to update so that they exclude the just attempted deleted item
            RaiseEvent UpdateList()

            'Requery the DB and update the grid
            bDeleted = SetupForm()

        End If

    End Sub

    ''' <summary>
    ''' Capitalise runs only when the box loses focus, so the text is reformatted once after typing
    ''' rather than on every keystroke.
    ''' </summary>
    Private Sub txtDescription_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.LostFocus

        txtDescription.Text = Capitalise(txtDescription.Text)
    End Sub

    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged

        'We don't want to capitalise while the text is being typed
    End Sub

    ''' <summary>
    ''' Prints the current group through ReportsLib, using the report file and database settings
    ''' from the shared configuration.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim CReportLib As New ReportsLib.clsReport2003

        Dim sReportEXE As String = String.Empty
        Dim sDatabase As String = String.Empty
        Dim sUsername As String = String.Empty
        Dim sPassword As String = String.Empty
        Dim sServer As String = String.Empty

        ' The report location and connection details all come from General.gobjConfigSettings, so
        ' printing needs that object loaded first.
        sReportEXE = General.gobjConfigSettings.sReportLibrary
        sServer = General.gobjConfigSettings.sReportServer
        sDatabase = General.gobjConfigSettings.sReportDatabase
        sUsername = General.gobjConfigSettings.sReportUserID
        sPassword = General.gobjConfigSettings.sReportPassword


        'Firstly check whether or not the report executable exists
        'If it doesn't, exit the sub
        If sReportEXE = Nothing Then
            ' In Visual Basic, a String compared with = Nothing is also True for "", so an empty
            ' library setting stops here as well.
            clsMessage.ShowError("An unexpected error has been encountered", "Cannot find Reports Library")
            Exit Sub
        End If

        'Populate report details
        Select Case mLookupGroup
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
                CReportLib.sReportCaption = "Client Types"
                CReportLib.sReportFileName = "clienttypedetails"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
                CReportLib.sReportCaption = "Matter Types"
                CReportLib.sReportFileName = "mattertypedetails"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
                CReportLib.sReportCaption = "Matter Subtypes"
                CReportLib.sReportFileName = "mattersubtypedetails"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
                CReportLib.sReportCaption = "Departments"
                CReportLib.sReportFileName = "deptcodedetail"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
                CReportLib.sReportCaption = "Outlay Analysis Codes"
                CReportLib.sReportFileName = "outlayanalysis"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
                CReportLib.sReportCaption = "Third Party Services"
                CReportLib.sReportFileName = "thirdpartyservice"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
                CReportLib.sReportCaption = "Work Types"
                CReportLib.sReportFileName = "worktypelist"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_POSTINGDETAIL
                CReportLib.sReportCaption = "Posting Details"
                CReportLib.sReportFileName = "postingdetail"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
                CReportLib.sReportCaption = "Fee Earners"
                CReportLib.sReportFileName = "stafflist"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
                CReportLib.sReportCaption = "Vat Codes"
                CReportLib.sReportFileName = "vatratedetail"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
                CReportLib.sReportCaption = "Currencies"
                CReportLib.sReportFileName = "currencydetail"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
                CReportLib.sReportCaption = "Reconciliation"
                CReportLib.sReportFileName = "reconciliation"
            Case ctlLookup.enumLookupGroup.LOOKUPGROUP_CBCATEGORY
                CReportLib.sReportCaption = "Client Bank Transaction Categories"
                CReportLib.sReportFileName = "cbcategorydetails"
        End Select

        ' The path is plain concatenation, so sReportLibrary must end with a path separator. For
        ' example, "Reports\" + "stafflist" + ".rpt" gives "Reports\stafflist.rpt". A group with
        ' no Case above leaves sReportFileName at its prior value.
        CReportLib.sReportFullFilename = sReportEXE & CReportLib.sReportFileName & ".rpt"
        CReportLib.sServer = sServer
        CReportLib.sDatabase = sDatabase
        CReportLib.sUserID = sUsername
        CReportLib.sPassword = sPassword

        ' The wait cursor covers the time ShowReport takes to load, and the default cursor is
        ' restored after it returns.
        Me.Cursor = Cursors.WaitCursor
        CReportLib.ShowReport()
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Saves the VAT panel, raises UpdateList, clears the code and rate, and reloads the grid.
    ''' </summary>
    Private Sub btnVatRateUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVatRateUpdate.Click

        Dim bSaved As Boolean

        ' Built from the code box and the rate control. Save or SaveEdit then persists it
        ' according to msMode.
        Dim objItem = New clsVatRate(txtVatCode.Text, curVatRate.Value)

        If Not (objItem Is Nothing) Then
            ' The rate is assigned again from the control after construction, so the saved value
            ' is the one on screen.
            objItem.Rate = curVatRate.Value

            'Save the object that we have created to the appropriate table
            If msMode = "A" Then
                bSaved = objItem.Save
            Else
                bSaved = objItem.SaveEdit
            End If


            'Raise an event for any containers to update their comboboxes
            RaiseEvent UpdateList()

            'Clear the edit fields
            txtVatCode.Text = ""
            ' The rate resets to 0 rather than blank after saving.
            curVatRate.Value = 0

            'reload the grid
            bSaved = SetupForm()

        End If

    End Sub


    ''' <summary>
    ''' Same capitalising on focus loss as the standard description box, applied to the currency
    ''' name.
    ''' </summary>
    Private Sub txtCurrencyDescription_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCurrencyDescription.LostFocus

        txtCurrencyDescription.Text = Capitalise(txtCurrencyDescription.Text)

    End Sub

    ''' <summary>
    ''' Staff names are capitalised in the same way when the name box loses focus.
    ''' </summary>
    Private Sub txtStaffName_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStaffName.LostFocus

        txtStaffName.Text = Capitalise(txtStaffName.Text)

    End Sub

End Class
