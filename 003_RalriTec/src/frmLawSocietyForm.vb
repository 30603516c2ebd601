Imports Word = Microsoft.Office.Interop.Word

Public Class frmLawSocietyForm

    ''' <summary>
    ''' The token suffix and the control name suffix are separate constants, so changing one does
    ''' not affect the other.
    ''' </summary>
    Public Const TO_DATE_BACK_TOKEN_SUFFIX As String = "_BACK"
    Public Const TO_DATE_BACK_CONTROL_NAME_SUFFIX As String = "_BACK"

    Private bFormLoaded As Boolean = False
    Private udtLawSocietyForm As clsLawSocietyForm

    ''' <summary>
    ''' Showing the form here raises Load, so the dynamic controls are built before New returns.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' Show the screen
        Me.Show()

        AddHandler btnCalculate.Click, AddressOf btnCalculate_Click

    End Sub

    Private Sub frmLawSocietyForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctlLabel As Label
        Dim ctlTextBox As TextBox
        Dim udtLawSocietyFormEntry As clsLawSocietyFormEntry
        Dim udtLawSocietyFormEntryLabel As clsLawSocietyFormEntryLabel
        Dim udtLawSocietyFormEntrySingle As clsLawSocietyFormEntrySingle
        Dim udtLawSocietyFormEntryMulti As clsLawSocietyFormEntryMulti
        Dim iItemNumCounter As Integer
        Dim ctlBtnExtraAdd As Button
        Dim iItemExtraNumCounter As Integer
        Dim ctlDate As datebox
        Dim udtLawSocietyFormEntryDate As clsLawSocietyFormEntryDate
        Dim ctlCheckBox As CheckBox
        Dim udtLawSocietyFormEntryCheckBox As clsLawSocietyFormEntryCheckBox
        Dim udtLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem
        Dim ctlBtn As Button

        udtLawSocietyForm = New clsLawSocietyForm
        udtLawSocietyForm.Load()

        For Each udtLawSocietyFormEntry In udtLawSocietyForm.udtEntries

            If TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryLabel Then

                udtLawSocietyFormEntryLabel = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryLabel)

                ' Create the label
                ctlLabel = New Label
                ctlLabel.Name = "lblLabel" & udtLawSocietyFormEntryLabel.ID.ToString
                ctlLabel.Text = udtLawSocietyFormEntryLabel.Description
                ' Any orientation other than exactly "Left" is centered.
                If udtLawSocietyFormEntryLabel.LabelOrientation <> "Left" Then
                    ctlLabel.TextAlign = ContentAlignment.MiddleCenter
                End If
                If udtLawSocietyFormEntryLabel.LabelBold Then
                    ctlLabel.Font = New Font(ctlLabel.Font, FontStyle.Bold)
                End If
                ' Add the label to the panel
                pnlEntries.Controls.Add(ctlLabel)
                ' Controls are kept on the entry, so layout and generation read them from the
                ' definition rather than finding them on the panel by name.
                udtLawSocietyFormEntryLabel.Label = ctlLabel

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntrySingle Then
                udtLawSocietyFormEntrySingle = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntrySingle)

                ' Create the label
                ctlLabel = New Label
                ctlLabel.Name = "lblLabel" & udtLawSocietyFormEntrySingle.ID.ToString
                ' Add the label to the panel
                pnlEntries.Controls.Add(ctlLabel)
                udtLawSocietyFormEntrySingle.Label = ctlLabel

                'Create the text box
                ctlTextBox = New TextBox
                ctlTextBox.Name = "txtTextBox" & udtLawSocietyFormEntrySingle.ID.ToString
                ctlTextBox.MaxLength = udtLawSocietyFormEntry.MaxInputSize
                ' Add the text box to the panel
                pnlEntries.Controls.Add(ctlTextBox)
                udtLawSocietyFormEntrySingle.TextBox = ctlTextBox

                ' Back controls exist only when ShowBackDateValue is set. Layout and generation
                ' check the same flag before using Label_Back and TextBox_Back.
                If udtLawSocietyFormEntrySingle.ShowBackDateValue Then
                    ' Create the label
                    ctlLabel = New Label
                    ctlLabel.Name = "lblLabel" & udtLawSocietyFormEntrySingle.ID.ToString & TO_DATE_BACK_CONTROL_NAME_SUFFIX
                    ' Add the label to the panel
                    pnlEntries.Controls.Add(ctlLabel)
                    udtLawSocietyFormEntrySingle.Label_Back = ctlLabel

                    'Create the text box
                    ctlTextBox = New TextBox
                    ctlTextBox.Name = "txtTextBox" & udtLawSocietyFormEntrySingle.ID.ToString & TO_DATE_BACK_CONTROL_NAME_SUFFIX
                    ctlTextBox.MaxLength = udtLawSocietyFormEntry.MaxInputSize
                    ' Add the text box to the panel
                    pnlEntries.Controls.Add(ctlTextBox)
                    udtLawSocietyFormEntrySingle.TextBox_Back = ctlTextBox
                End If

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryMulti Then
                udtLawSocietyFormEntryMulti = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryMulti)

                'Create Description label
                ctlLabel = New Label
                ctlLabel.Name = "lblLabelDesc" & udtLawSocietyFormEntryMulti.ID.ToString
                ctlLabel.Text = udtLawSocietyFormEntryMulti.Description
                ' Add the label to the panel
                pnlEntries.Controls.Add(ctlLabel)
                udtLawSocietyFormEntryMulti.Label = ctlLabel

                For iItemNumCounter = 1 To udtLawSocietyFormEntryMulti.MultiValueNumber

                    ' Create the label
                    ctlLabel = New Label
                    ctlLabel.Name = "lblLabel" & udtLawSocietyFormEntryMulti.ID.ToString & "." & iItemNumCounter.ToString
                    ctlLabel.Text = iItemNumCounter.ToString & " of " & udtLawSocietyFormEntryMulti.MultiValueNumber.ToString
                    ctlLabel.TextAlign = ContentAlignment.MiddleRight
                    ' Add the label to the panel
                    pnlEntries.Controls.Add(ctlLabel)
                    udtLawSocietyFormEntryMulti.Labels.Add(ctlLabel)

                    'Create the text box
                    ctlTextBox = New TextBox
                    ctlTextBox.Name = "txtTextBox" & udtLawSocietyFormEntryMulti.ID.ToString & "." & iItemNumCounter.ToString
                    ctlTextBox.MaxLength = udtLawSocietyFormEntry.MaxInputSize
                    ' Add the text box to the panel
                    pnlEntries.Controls.Add(ctlTextBox)
                    udtLawSocietyFormEntryMulti.TextBox.Add(ctlTextBox)
                Next iItemNumCounter

                ' The add and remove buttons and the extra rows exist only for entries with
                ' MultiValueExtraPage. Rows for the starting MultiValueNumberExtra are created
                ' here; later rows come from ButtonExtraAdd_Click.
                If udtLawSocietyFormEntryMulti.MultiValueExtraPage Then
                    'Create button to add extra field
                    ctlBtnExtraAdd = New Button
                    ctlBtnExtraAdd.Name = "btnButtonExtraAdd" & udtLawSocietyFormEntryMulti.ID.ToString
                    ctlBtnExtraAdd.Text = "Add Extra Field"
                    ' The Tag carries the entry, so one handler serves every multi entry.
                    ctlBtnExtraAdd.Tag = udtLawSocietyFormEntryMulti
                    AddHandler ctlBtnExtraAdd.Click, AddressOf ButtonExtraAdd_Click
                    ' Add the button to the panel
                    pnlEntries.Controls.Add(ctlBtnExtraAdd)
                    udtLawSocietyFormEntryMulti.ButtonExtraAdd = ctlBtnExtraAdd

                    'Create button to remove extra field
                    ctlBtnExtraAdd = New Button
                    ctlBtnExtraAdd.Name = "btnButtonExtraRemove" & udtLawSocietyFormEntryMulti.ID.ToString
                    ctlBtnExtraAdd.Text = "Remove Extra Field"
                    ctlBtnExtraAdd.Tag = udtLawSocietyFormEntryMulti
                    AddHandler ctlBtnExtraAdd.Click, AddressOf ButtonExtraRemove_Click
                    ' Add the button to the panel
                    pnlEntries.Controls.Add(ctlBtnExtraAdd)
                    udtLawSocietyFormEntryMulti.ButtonExtraRemove = ctlBtnExtraAdd

                    For iItemExtraNumCounter = 1 To udtLawSocietyFormEntryMulti.MultiValueNumberExtra

                        ' Create the label
                        ctlLabel = New Label
                        ctlLabel.Name = "lblLabelExtra" & udtLawSocietyFormEntryMulti.ID.ToString & "." & iItemExtraNumCounter.ToString
                        ' Add the label to the panel
                        pnlEntries.Controls.Add(ctlLabel)
                        udtLawSocietyFormEntryMulti.LabelExtra.Add(ctlLabel)

                        'Create the text box
                        ctlTextBox = New TextBox
                        ctlTextBox.Name = "txtTextBoxExtra" & udtLawSocietyFormEntryMulti.ID.ToString & "." & iItemExtraNumCounter.ToString
                        ctlTextBox.MaxLength = udtLawSocietyFormEntry.MaxInputSize
                        ' Add the text box to the panel
                        pnlEntries.Controls.Add(ctlTextBox)
                        udtLawSocietyFormEntryMulti.TextBoxExtra.Add(ctlTextBox)

                    Next iItemExtraNumCounter
                End If

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryDate Then
                udtLawSocietyFormEntryDate = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryDate)

                ' Create the label
                ctlLabel = New Label
                ctlLabel.Name = "lblLabel" & udtLawSocietyFormEntryDate.ID.ToString
                ' Add the label to the panel
                pnlEntries.Controls.Add(ctlLabel)
                udtLawSocietyFormEntryDate.Label = ctlLabel

                'Create the date control
                ctlDate = New datebox
                ctlDate.Name = "dteDateBox" & udtLawSocietyFormEntryDate.ID.ToString
                ' Add the date control to the panel
                pnlEntries.Controls.Add(ctlDate)
                udtLawSocietyFormEntryDate.DateBox = ctlDate

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryCheckBox Then

                udtLawSocietyFormEntryCheckBox = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryCheckBox)

                For Each udtLawSocietyFormEntryCheckBoxItem In udtLawSocietyFormEntryCheckBox.Items

                    ' Create the checkbox
                    ctlCheckBox = New CheckBox
                    ctlCheckBox.Name = "chkCheckBox" & udtLawSocietyFormEntryCheckBoxItem.ID.ToString
                    ctlCheckBox.Text = udtLawSocietyFormEntryCheckBoxItem.Description
                    ctlCheckBox.Checked = udtLawSocietyFormEntryCheckBoxItem.Checked
                    ' The Tag carries the item, so the shared handler can find it.
                    ctlCheckBox.Tag = udtLawSocietyFormEntryCheckBoxItem
                    ' Monitor checkbox changes so that when the user clicks on a new item the appropriate event is triggered and a button to input the form value is displayed (if necessary)
                    AddHandler ctlCheckBox.CheckedChanged, AddressOf CheckBox_CheckedChanged
                    ' Add the checkbox to the panel
                    pnlEntries.Controls.Add(ctlCheckBox)
                    udtLawSocietyFormEntryCheckBoxItem.CheckBox = ctlCheckBox

                    ' Create the button if the item is checked and a form value is required
                    If ctlCheckBox.Checked And udtLawSocietyFormEntryCheckBoxItem.FormRequired Then

                        'Create button to show the form
                        ctlBtn = New Button
                        ctlBtn.Name = "btnButtonChkBoxShowForm" & udtLawSocietyFormEntryCheckBoxItem.ID.ToString
                        ctlBtn.Text = udtLawSocietyFormEntryCheckBoxItem.FormTitle
                        ctlBtn.Tag = udtLawSocietyFormEntryCheckBoxItem
                        AddHandler ctlBtn.Click, AddressOf ButtonCheckBoxForm_Click
                        ' Add the button to the panel
                        pnlEntries.Controls.Add(ctlBtn)
                        udtLawSocietyFormEntryCheckBoxItem.ButtonShowForm = ctlBtn

                    End If

                Next udtLawSocietyFormEntryCheckBoxItem

            End If

        Next udtLawSocietyFormEntry

        PositionAllControls()

        ' Set only after every entry has its controls, since PositionAllControls uses each of
        ' them.
        bFormLoaded = True

    End Sub

    Private Sub frmLawSocietyForm_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Resize fires while the designer sets the form size, before Load has built the entries.
        ' The flag stops layout from running while udtLawSocietyForm and its controls do not exist
        ' yet.
        If bFormLoaded Then
            PositionAllControls()
        End If
    End Sub

    Private Sub PositionAllControls()
        Const ENTRY_SPACE As Integer = 10
        Dim ctlLabel As Label
        Dim ctlTextBox As TextBox
        Dim udtLawSocietyFormEntry As clsLawSocietyFormEntry
        Dim udtLawSocietyFormEntryLabel As clsLawSocietyFormEntryLabel
        Dim udtLawSocietyFormEntrySingle As clsLawSocietyFormEntrySingle
        Dim udtLawSocietyFormEntryMulti As clsLawSocietyFormEntryMulti
        Dim iItemNumCounter As Integer
        Dim ctlBtnExtraAdd As Button
        Dim iItemExtraNumCounter As Integer
        Dim ctlDate As datebox
        Dim udtLawSocietyFormEntryDate As clsLawSocietyFormEntryDate
        Dim ctlCheckBox As CheckBox
        Dim udtLawSocietyFormEntryCheckBox As clsLawSocietyFormEntryCheckBox
        Dim udtLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem
        Dim ctlBtn As Button
        Dim iPositionInRow As Integer
        Dim iStartRow As Integer
        Dim iSingleDateBackDateShift As Integer
        Dim iSingleDateTextBoxWidth As Integer
        Dim iSingleDateBackDateBackLabelLength As Integer

        ' Position the generate button at the base of the screen
        btnGenerate.Location = New Point(lblFromDateCaption.Location.X, Me.Height - btnGenerate.Height - 50)

        ' Position the panel
        pnlEntries.Location = New Point(lblFromDateCaption.Location.X, lblFromDateCaption.Location.Y + lblFromDateCaption.Height + ENTRY_SPACE * 2)

        ' The panel fills the form width less a 20 px right margin and ends 20 px above the
        ' generate button, which sits 50 px above the form's bottom edge.
        pnlEntries.Width = Me.Width - pnlEntries.Location.X - 20
        pnlEntries.Height = btnGenerate.Location.Y - pnlEntries.Location.Y - 20

        'Set the start point
        iPositionInRow = 0
        ' In an AutoScroll panel, control locations are relative to the visible area. The first
        ' row starts above it by the current scroll amount; without this, a relayout while
        ' scrolled would shift every control.
        iStartRow = 0 - pnlEntries.VerticalScroll.Value
        Const iSPACE_BETWEEN_COLUMNS As Integer = 10
        Const iRIGHT_SPACE As Integer = 20
        Const iROW_HEIGHT As Integer = 20
        Const iLABEL_LENGTH As Integer = 220
        Dim iLabelLeft As Integer = iPositionInRow
        Dim iTextBoxLeft As Integer = iLabelLeft + iLABEL_LENGTH + iSPACE_BETWEEN_COLUMNS
        Dim iTextBoxWidth As Integer = pnlEntries.Width - iTextBoxLeft - (iSPACE_BETWEEN_COLUMNS + iRIGHT_SPACE)
        Dim iTextBoxHeight As Integer = iROW_HEIGHT

        For Each udtLawSocietyFormEntry In udtLawSocietyForm.udtEntries
            If TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryLabel Then
                udtLawSocietyFormEntryLabel = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryLabel)

                'Position the label
                ctlLabel = udtLawSocietyFormEntryLabel.Label
                ' Height scales with LabelHeightFactor; a factor of 3 gives 60 px. The next entry
                ' starts 10 px below.
                ctlLabel.Size = New Size(pnlEntries.Width - iLabelLeft - (iSPACE_BETWEEN_COLUMNS + iRIGHT_SPACE), iTextBoxHeight * udtLawSocietyFormEntryLabel.LabelHeightFactor)
                ctlLabel.Location = New Point(iLabelLeft, iStartRow)
                iStartRow = iStartRow + ctlLabel.Height + iROW_HEIGHT * 0.5

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntrySingle Then
                udtLawSocietyFormEntrySingle = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntrySingle)

                'Set the position of the label
                ctlLabel = udtLawSocietyFormEntrySingle.Label
                ctlLabel.Size = New Size(iLABEL_LENGTH, iTextBoxHeight)
                ctlLabel.Location = New Point(iLabelLeft, iStartRow)
                ctlLabel.Text = udtLawSocietyFormEntrySingle.Description

                'Set the position of the text box
                ctlTextBox = udtLawSocietyFormEntrySingle.TextBox
                ctlTextBox.Location = New Point(iTextBoxLeft, iStartRow)
                'Should we be positioning the back date control ?
                If udtLawSocietyFormEntrySingle.ShowBackDateValue = False Then
                    ctlTextBox.Size = New Size(iTextBoxWidth, iTextBoxHeight)
                Else
                    'Set the width of the label and text box
                    iSingleDateBackDateBackLabelLength = 80
                    ' Example for a 1070 wide panel: text box left 230 and full width 1070 - 230 -
                    ' 30 = 810. The split width is (810 - 80 - 20) / 2 = 355, the back label
                    ' starts at 595, and the back box starts at 685 and ends at 1040, like a
                    ' full-width box.
                    iSingleDateTextBoxWidth = (iTextBoxWidth - iSingleDateBackDateBackLabelLength - 2 * iSPACE_BETWEEN_COLUMNS) / 2
                    iSingleDateBackDateShift = iTextBoxLeft + iSingleDateTextBoxWidth + iSPACE_BETWEEN_COLUMNS

                    ctlTextBox.Size = New Size(iSingleDateTextBoxWidth, iTextBoxHeight)

                    'Set the position of the label
                    ctlLabel = udtLawSocietyFormEntrySingle.Label_Back
                    ctlLabel.Text = "6 months back:"
                    ctlLabel.Size = New Size(iSingleDateBackDateBackLabelLength, iTextBoxHeight)
                    ctlLabel.Location = New Point(iSingleDateBackDateShift, iStartRow)

                    'Set the position of the text box
                    ctlTextBox = udtLawSocietyFormEntrySingle.TextBox_Back
                    ctlTextBox.Size = New Size(iSingleDateTextBoxWidth, iTextBoxHeight)
                    ctlTextBox.Location = New Point(iSingleDateBackDateShift + iSingleDateBackDateBackLabelLength + iSPACE_BETWEEN_COLUMNS, iStartRow)

                End If

                iStartRow = iStartRow + iTextBoxHeight * 1.5

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryMulti Then
                udtLawSocietyFormEntryMulti = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryMulti)

                Const iNumDescLbl_Width As Integer = 50
                'Position the label and the text boxes
                ctlLabel = udtLawSocietyFormEntryMulti.Label
                ' Height spans all numbered rows: 20 + 30 × (N - 1). Three values give 80, from
                ' the top of the first row to the bottom of the third.
                ctlLabel.Size = New Size(iLABEL_LENGTH - iNumDescLbl_Width, CInt(iTextBoxHeight + iTextBoxHeight * 1.5 * (udtLawSocietyFormEntryMulti.MultiValueNumber - 1)))
                ctlLabel.Location = New Point(iLabelLeft, iStartRow)

                For iItemNumCounter = 1 To udtLawSocietyFormEntryMulti.MultiValueNumber
                    ctlLabel = udtLawSocietyFormEntryMulti.Labels(iItemNumCounter - 1)
                    ctlLabel.Size = New Size(iNumDescLbl_Width, iTextBoxHeight)
                    ctlLabel.Location = New Point(iLabelLeft + (iLABEL_LENGTH - iNumDescLbl_Width), iStartRow)
                    ctlLabel.Text = iItemNumCounter.ToString & " of " & udtLawSocietyFormEntryMulti.MultiValueNumber.ToString
                    ctlLabel.TextAlign = ContentAlignment.MiddleRight

                    ctlTextBox = udtLawSocietyFormEntryMulti.TextBox(iItemNumCounter - 1)
                    ctlTextBox.Size = New Size(iTextBoxWidth, iTextBoxHeight)
                    ctlTextBox.Location = New Point(iTextBoxLeft, iStartRow)
                    iStartRow = iStartRow + iTextBoxHeight * 1.5
                Next iItemNumCounter

                'Position the extra add and remove buttons
                If udtLawSocietyFormEntryMulti.MultiValueExtraPage Then
                    ctlBtnExtraAdd = udtLawSocietyFormEntryMulti.ButtonExtraAdd
                    ctlBtnExtraAdd.Size = New Size(120, iTextBoxHeight)
                    ctlBtnExtraAdd.Location = New Point(iTextBoxLeft, iStartRow)
                    ctlBtnExtraAdd = udtLawSocietyFormEntryMulti.ButtonExtraRemove
                    ctlBtnExtraAdd.Size = New Size(120, iTextBoxHeight)
                    ctlBtnExtraAdd.Location = New Point(iTextBoxLeft + 120 + iSPACE_BETWEEN_COLUMNS, iStartRow)
                    ' Bump the row down
                    iStartRow = iStartRow + iTextBoxHeight * 1.5
                    'Loop through the extra rows to position them
                    For iItemExtraNumCounter = 1 To udtLawSocietyFormEntryMulti.MultiValueNumberExtra

                        'Position the label
                        ctlLabel = udtLawSocietyFormEntryMulti.LabelExtra(iItemExtraNumCounter - 1)
                        ctlLabel.Size = New Size(iLABEL_LENGTH, iTextBoxHeight)
                        ctlLabel.Location = New Point(iLabelLeft, iStartRow)
                        ' Extra labels get their text only here, so adding or removing a row
                        ' renumbers every "k of n Extra" label.
                        ctlLabel.Text = iItemExtraNumCounter.ToString & " of " & udtLawSocietyFormEntryMulti.MultiValueNumberExtra.ToString & " Extra"
                        ctlLabel.TextAlign = ContentAlignment.MiddleRight


                        ctlTextBox = udtLawSocietyFormEntryMulti.TextBoxExtra(iItemExtraNumCounter - 1)
                        ctlTextBox.Size = New Size(iTextBoxWidth, iTextBoxHeight)
                        ctlTextBox.Location = New Point(iTextBoxLeft, iStartRow)
                        iStartRow = iStartRow + iTextBoxHeight * 1.5
                    Next iItemExtraNumCounter
                End If

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryDate Then
                udtLawSocietyFormEntryDate = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryDate)

                Const iDATE_BOX_HEIGHT As Integer = 20
                Const iDATE_BOX_WIDTH As Integer = 130

                'Set the position of the label

                ctlLabel = udtLawSocietyFormEntryDate.Label
                ctlLabel.Size = New Size(iLABEL_LENGTH, iTextBoxHeight)
                ctlLabel.Location = New Point(iLabelLeft, iStartRow)
                ctlLabel.Text = udtLawSocietyFormEntryDate.Description

                'Set the position of the date control
                ctlDate = udtLawSocietyFormEntryDate.DateBox
                ctlDate.Size = New Size(iDATE_BOX_WIDTH, iDATE_BOX_HEIGHT)
                ctlDate.Location = New Point(iTextBoxLeft, iStartRow)
                iStartRow = iStartRow + iDATE_BOX_HEIGHT * 1.5

            ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryCheckBox Then

                udtLawSocietyFormEntryCheckBox = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryCheckBox)

                Const iCHECK_BOX_HEIGHT As Integer = 20
                Dim iCheckBoxWidth As Integer
                Dim iCheckBoxLeft As Integer

                iCheckBoxWidth = iTextBoxWidth
                iCheckBoxLeft = iTextBoxLeft

                For Each udtLawSocietyFormEntryCheckBoxItem In udtLawSocietyFormEntryCheckBox.Items
                    Dim iCheckBoxTop As Integer

                    iCheckBoxTop = iStartRow

                    ctlCheckBox = udtLawSocietyFormEntryCheckBoxItem.CheckBox
                    ' Height scales with CheckBoxHeightFactor in the same way as label entries.
                    ctlCheckBox.Size = New Size(iCheckBoxWidth, iCHECK_BOX_HEIGHT * udtLawSocietyFormEntryCheckBoxItem.CheckBoxHeightFactor)
                    ctlCheckBox.Location = New Point(iCheckBoxLeft, iCheckBoxTop)
                    iStartRow = iStartRow + ctlCheckBox.Height + iROW_HEIGHT * 0.5

                    ' Must match the condition under which ButtonShowForm exists, set in Load and
                    ' kept by CheckBox_CheckedChanged. Otherwise the button would be Nothing here.
                    If ctlCheckBox.Checked And udtLawSocietyFormEntryCheckBoxItem.FormRequired Then
                        Dim iLeft As Integer
                        Dim iTop As Integer
                        Dim iWidth As Integer
                        Dim iHeight As Integer

                        'Position the button
                        ctlBtn = udtLawSocietyFormEntryCheckBoxItem.ButtonShowForm
                        iLeft = iCheckBoxLeft
                        iTop = iStartRow
                        iWidth = 120
                        iHeight = iROW_HEIGHT
                        ctlBtn.Size = New Size(iWidth, iHeight)
                        ctlBtn.Location = New Point(iLeft, iTop)
                        iStartRow = iStartRow + iTextBoxHeight * 1.5
                    End If

                Next udtLawSocietyFormEntryCheckBoxItem

            End If

            ' The extra ENTRY_SPACE of 10 px applies to any entry type.
            If udtLawSocietyFormEntry.AddVerticalSpaceAfter Then
                iStartRow = iStartRow + ENTRY_SPACE
            End If

        Next udtLawSocietyFormEntry

    End Sub

    ' <summary>
    ' ButtonExtraAdd_Click add buttons and text boxes to the panel for the extra entries in a multivalue entry
    ' </summary>
    ' <param name="sender">The button</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Friend Sub ButtonExtraAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctlButton As Button
        Dim ctlLabel As Label
        Dim ctlTextBox As TextBox
        Dim iItemNumber As Integer
        Dim udtLawSocietyFormEntryExtra As clsLawSocietyFormEntryMulti

        ctlButton = CType(sender, Button)

        udtLawSocietyFormEntryExtra = CType(ctlButton.Tag, clsLawSocietyFormEntryMulti)

        ' The count is raised before the controls are added. PositionAllControls loops to this
        ' count and indexes LabelExtra and TextBoxExtra, so both lists must hold exactly that many
        ' controls when it runs.
        udtLawSocietyFormEntryExtra.MultiValueNumberExtra = udtLawSocietyFormEntryExtra.MultiValueNumberExtra + 1

        iItemNumber = CInt(udtLawSocietyFormEntryExtra.MultiValueNumberExtra)

        ' Create the label
        ctlLabel = New Label
        ctlLabel.Name = "lblLabelExtra" & udtLawSocietyFormEntryExtra.ID.ToString & "." & iItemNumber.ToString
        ' Add the label to the panel
        pnlEntries.Controls.Add(ctlLabel)
        udtLawSocietyFormEntryExtra.LabelExtra.Add(ctlLabel)

        'Create the text box
        ctlTextBox = New TextBox
        ctlTextBox.Name = "txtTextBoxExtra" & udtLawSocietyFormEntryExtra.ID.ToString & "." & iItemNumber.ToString
        ctlTextBox.MaxLength = udtLawSocietyFormEntryExtra.MaxInputSize
        ' Add the text box to the panel
        pnlEntries.Controls.Add(ctlTextBox)
        udtLawSocietyFormEntryExtra.TextBoxExtra.Add(ctlTextBox)

        PositionAllControls()

    End Sub

    ' <summary>
    ' ButtonExtraRemove_Click remove buttons and text boxes from the panel for the extra entries in a multivalue entry
    ' </summary>
    ' <param name="sender">The button</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Friend Sub ButtonExtraRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctlButton As Button
        Dim ctlLabel As Label
        Dim ctlTextBox As TextBox
        Dim iItemNumber As Integer
        Dim udtLawSocietyFormEntryExtra As clsLawSocietyFormEntryMulti

        ctlButton = CType(sender, Button)

        udtLawSocietyFormEntryExtra = CType(ctlButton.Tag, clsLawSocietyFormEntryMulti)

        'Make sure there is at least one item to remove
        If udtLawSocietyFormEntryExtra.MultiValueNumberExtra > 0 Then

            'Decrement the number of items
            udtLawSocietyFormEntryExtra.MultiValueNumberExtra = udtLawSocietyFormEntryExtra.MultiValueNumberExtra - 1

            'Calculate the index of the item to remove
            iItemNumber = CInt(udtLawSocietyFormEntryExtra.MultiValueNumberExtra)

            ' After the decrement the count equals the index of the last row, so the newest extra
            ' row is always the one removed.
            ctlLabel = udtLawSocietyFormEntryExtra.LabelExtra(iItemNumber)
            ctlTextBox = udtLawSocietyFormEntryExtra.TextBoxExtra(iItemNumber)

            ' Remove the label and textbox from the panel
            pnlEntries.Controls.Remove(ctlLabel)
            pnlEntries.Controls.Remove(ctlTextBox)

            ' Remove the label and textbox from the label and text box collections
            udtLawSocietyFormEntryExtra.LabelExtra.Remove(ctlLabel)
            udtLawSocietyFormEntryExtra.TextBoxExtra.Remove(ctlTextBox)
            ctlLabel.Dispose()
            ctlTextBox.Dispose()

            PositionAllControls()
        End If

    End Sub

    ' <summary>
    ' CheckBox_CheckedChanged handles the case where a check box item is checked / unchecked.
    ' When an item is checked and require a form, a button is added to the panel. When the item is unchecked, the button is removed from the panel
    ' </summary>
    ' <param name="sender">The button</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Friend Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctlChkBox As CheckBox
        Dim ctlBtn As Button
        Dim udtLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem

        ctlChkBox = CType(sender, CheckBox)

        udtLawSocietyFormEntryCheckBoxItem = CType(ctlChkBox.Tag, clsLawSocietyFormEntryCheckBoxItem)

        If udtLawSocietyFormEntryCheckBoxItem.FormRequired Then

            If ctlChkBox.Checked Then

                ' Create the button
                ctlBtn = New Button
                ctlBtn.Name = "btnButtonChkBoxShowForm" & udtLawSocietyFormEntryCheckBoxItem.ID.ToString
                ctlBtn.Text = udtLawSocietyFormEntryCheckBoxItem.FormTitle
                ctlBtn.Tag = udtLawSocietyFormEntryCheckBoxItem
                AddHandler ctlBtn.Click, AddressOf ButtonCheckBoxForm_Click
                ' Add the button to the panel
                pnlEntries.Controls.Add(ctlBtn)
                udtLawSocietyFormEntryCheckBoxItem.ButtonShowForm = ctlBtn

            Else

                ' Relies on the button created when the item was checked, at load or by the branch
                ' above. Such a button exists whenever a FormRequired item is checked.
                ctlBtn = udtLawSocietyFormEntryCheckBoxItem.ButtonShowForm

                ' Remove the button from the panel
                pnlEntries.Controls.Remove(ctlBtn)
                udtLawSocietyFormEntryCheckBoxItem.ButtonShowForm = Nothing
                ctlBtn.Dispose()

            End If

            ' Only FormRequired items change what is on the panel, so other items skip the
            ' relayout.
            PositionAllControls()

        End If
    End Sub

    ' <summary>
    ' ButtonCheckBoxForm_Click shows the form used to add the value required for checked check box items
    ' </summary>
    ' <param name="sender">The checked check box item</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Friend Sub ButtonCheckBoxForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctlBtn As Button
        Dim udtLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem
        Dim frmLawSocietyFormCheckBoxForm As frmLawSocietyFormCheckBoxForm

        ctlBtn = CType(sender, Button)

        ' Generation later writes this item's FormValue to its FormToken.
        udtLawSocietyFormEntryCheckBoxItem = CType(ctlBtn.Tag, clsLawSocietyFormEntryCheckBoxItem)
        ' Show the form used to add the form value
        frmLawSocietyFormCheckBoxForm = New frmLawSocietyFormCheckBoxForm(udtLawSocietyFormEntryCheckBoxItem)

    End Sub

    ' <summary>
    ' btnCalculate_Click runs the form's stored procedure for the date range and puts each value it
    ' returns in the entry whose ParameterName names the column (ParameterName & "_BACK" for the
    ' 6 months back value)
    ' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objDBConn As SqlClient.SqlConnection = DataAccess.OpenDBConn()
        Dim objCmd As New SqlClient.SqlCommand(udtLawSocietyForm.StoredProcedure, objDBConn)
        Dim objReader As SqlClient.SqlDataReader
        Dim udtLawSocietyFormEntrySingle As clsLawSocietyFormEntrySingle

        objCmd.CommandType = CommandType.StoredProcedure
        objCmd.Parameters.Add(New SqlClient.SqlParameter("@FromDate", SqlDbType.DateTime)).Value = dteNFromDate.DateValue.Date
        objCmd.Parameters.Add(New SqlClient.SqlParameter("@ToDate", SqlDbType.DateTime)).Value = dteNToDate.DateValue.Date
        Me.Cursor = Cursors.WaitCursor
        Try
            objReader = objCmd.ExecuteReader()
            If objReader.Read() Then
                For iColumn As Integer = 0 To objReader.FieldCount - 1
                    For Each udtLawSocietyFormEntry As clsLawSocietyFormEntry In udtLawSocietyForm.udtEntries
                        If TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntrySingle AndAlso udtLawSocietyFormEntry.ParameterName <> "" Then
                            udtLawSocietyFormEntrySingle = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntrySingle)
                            If String.Equals(objReader.GetName(iColumn), udtLawSocietyFormEntry.ParameterName, StringComparison.OrdinalIgnoreCase) Then
                                udtLawSocietyFormEntrySingle.TextBox.Text = objReader(iColumn).ToString
                            ElseIf udtLawSocietyFormEntrySingle.ShowBackDateValue AndAlso String.Equals(objReader.GetName(iColumn), udtLawSocietyFormEntry.ParameterName & TO_DATE_BACK_TOKEN_SUFFIX, StringComparison.OrdinalIgnoreCase) Then
                                udtLawSocietyFormEntrySingle.TextBox_Back.Text = objReader(iColumn).ToString
                            End If
                        End If
                    Next
                Next
            End If
            objReader.Close()
        Catch ex As Exception
            LogError(ex)
        Finally
            objDBConn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' <summary>
    ' btnGenerate_Click generates the Word document from the template and the values entered on the screen
    ' </summary>
    ' <param name="sender">The button</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click

        Dim diagForm As New SaveFileDialog
        diagForm.DefaultExt = "doc"
        diagForm.Filter = "Word Documents (*.doc)|*.doc"
        diagForm.FileName = udtLawSocietyForm.DefaultOutputFileName

        ' Cancelling leaves before Word is started.
        If (diagForm.ShowDialog() <> DialogResult.OK) Then
            Return
        End If

        Dim missing As Object = System.Reflection.Missing.Value
        Dim app As New Microsoft.Office.Interop.Word.Application()
        Dim doc As Object = Nothing

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Checked before the template is copied over the chosen file, so a file that is open
            ' elsewhere is left untouched. Exit Try still runs the Finally block, which quits the
            ' Word instance already started.
            If FileInUse(diagForm.FileName) Then
                ' The file is open by another application so return
                MsgBox("The file " & diagForm.FileName & " is open by another application, please close and try again!")
                Exit Try
            End If

            ' Overwrite is True because the save dialog has already asked the user about replacing
            ' an existing file.
            System.IO.File.Copy(udtLawSocietyForm.getTemplateFilePath, diagForm.FileName, True)

            ' The copy is opened, not the template, with confirm conversions, read-only and
            ' add-to-recent all False, so the template is never edited.
            doc = app.Documents.Open(diagForm.FileName, False, False, False, missing, missing, missing, missing)

            Dim strToken As String
            Dim strReplaceWith As String
            Dim udtLawSocietyFormEntry As clsLawSocietyFormEntry
            Dim udtLawSocietyFormEntrySingle As clsLawSocietyFormEntrySingle
            Dim udtLawSocietyFormEntryMulti As clsLawSocietyFormEntryMulti
            Dim strValue As String
            Dim ctlTextBox As TextBox
            Dim udtLawSocietyFormEntryDate As clsLawSocietyFormEntryDate
            Dim bIsFirst As Boolean
            Dim udtLawSocietyFormEntryCheckBox As clsLawSocietyFormEntryCheckBox
            Dim udtLawSocietyFormEntryCheckBoxItem As clsLawSocietyFormEntryCheckBoxItem

            strToken = ""
            strReplaceWith = ""

            ' CStr of a Date whose time is midnight gives only the date in the current culture's
            ' short format, so .Date keeps any time part out of the document.
            strReplaceWith = CStr(dteNFromDate.DateValue.Date)
            strToken = udtLawSocietyForm.FromDateToken
            ReplaceTextInWordDocument(doc, strReplaceWith, strToken)                      'Replace the tokens with the from date values

            ' The to date token is a prefix of the back token, so the back token must be replaced
            ' first. Otherwise the plain to date replacement would consume the start of every back
            ' token and leave "_BACK" in the document. The value is the to date less six months,
            ' matching the "6 months back:" caption.
            strReplaceWith = CStr(dteNToDate.DateValue.AddMonths(-6).Date)
            strToken = udtLawSocietyForm.ToDateToken & TO_DATE_BACK_TOKEN_SUFFIX
            ReplaceTextInWordDocument(doc, strReplaceWith, strToken)                      'Replace the tokens with the to date six months back values

            strReplaceWith = CStr(dteNToDate.DateValue.Date)
            strToken = udtLawSocietyForm.ToDateToken
            ReplaceTextInWordDocument(doc, strReplaceWith, strToken)                      'Replace the tokens with the to date values

            For Each udtLawSocietyFormEntry In udtLawSocietyForm.udtEntries

                strReplaceWith = ""
                strToken = ""

                If TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntrySingle Then
                    udtLawSocietyFormEntrySingle = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntrySingle)

                    ' Replace the back date token
                    If udtLawSocietyFormEntrySingle.ShowBackDateValue Then
                        ' The back token is replaced before the entry's own token for the same
                        ' reason as the to date: the plain token is a prefix of it.
                        If String.IsNullOrEmpty(udtLawSocietyFormEntrySingle.TextBox_Back.Text) Then
                            strReplaceWith = ""
                        Else
                            strReplaceWith = udtLawSocietyFormEntrySingle.TextBox_Back.Text
                        End If

                        'Replace the token with the text box value
                        strToken = udtLawSocietyFormEntry.Token & TO_DATE_BACK_TOKEN_SUFFIX
                        strReplaceWith = AddFiller(udtLawSocietyFormEntry, strReplaceWith)
                        ReplaceTextInWordDocument(doc, strReplaceWith, strToken)

                    End If

                    If String.IsNullOrEmpty(udtLawSocietyFormEntrySingle.TextBox.Text) Then
                        strReplaceWith = ""
                    Else
                        strReplaceWith = udtLawSocietyFormEntrySingle.TextBox.Text
                    End If

                    'Replace the token with the text box value
                    strToken = udtLawSocietyFormEntry.Token
                    strReplaceWith = AddFiller(udtLawSocietyFormEntry, strReplaceWith)
                    ReplaceTextInWordDocument(doc, strReplaceWith, strToken)

                ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryMulti Then
                    udtLawSocietyFormEntryMulti = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryMulti)

                    'Replace the token with all the text box non-extra values

                    For Each ctlTextBox In udtLawSocietyFormEntryMulti.TextBox

                        If String.IsNullOrEmpty(ctlTextBox.Text) Then
                            strValue = ""
                        Else
                            strValue = ctlTextBox.Text
                        End If

                        strValue = AddFiller(udtLawSocietyFormEntry, strValue)

                        ' Every value, including the last, is followed by a line break. The break
                        ' becomes a paragraph mark during replacement.
                        strReplaceWith = strReplaceWith & strValue & Chr(13) & Chr(10)

                    Next ctlTextBox

                    'Replace the token with the text box values

                    strToken = udtLawSocietyFormEntry.Token
                    ReplaceTextInWordDocument(doc, strReplaceWith, strToken)            'We add multi-line support to replace dates so we support \r\n in any token

                ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryDate Then
                    udtLawSocietyFormEntryDate = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryDate)

                    'Replace the token with the text box value
                    strReplaceWith = CStr(udtLawSocietyFormEntryDate.DateBox.DateValue.Date)
                    strToken = udtLawSocietyFormEntry.Token
                    ReplaceTextInWordDocument(doc, strReplaceWith, strToken)

                ElseIf TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryCheckBox Then

                    udtLawSocietyFormEntryCheckBox = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryCheckBox)
                    ' Reset for each checkbox entry, so the first checked item of every group gets
                    ' no leading break.
                    bIsFirst = True

                    For Each udtLawSocietyFormEntryCheckBoxItem In udtLawSocietyFormEntryCheckBox.Items

                        strReplaceWith = ""

                        ' Loop through all the checkbox and add all the descriptions of those that are checked into the string for replacing
                        ' (including line breaks)
                        If udtLawSocietyFormEntryCheckBoxItem.CheckBox.Checked Then

                            If bIsFirst Then
                                bIsFirst = False
                            Else
                                ' strReplaceWith was cleared for this item, so this only puts a
                                ' line break before the description of each checked item after the
                                ' first. Each item has its own token, and an unchecked item's
                                ' token is replaced with empty text.
                                strReplaceWith = vbCrLf & strReplaceWith
                            End If
                            strReplaceWith = strReplaceWith & udtLawSocietyFormEntryCheckBoxItem.Description

                        End If

                        strToken = udtLawSocietyFormEntryCheckBoxItem.Token
                        ReplaceTextInWordDocument(doc, strReplaceWith, strToken)

                        strReplaceWith = ""
                        If udtLawSocietyFormEntryCheckBoxItem.CheckBox.Checked And udtLawSocietyFormEntryCheckBoxItem.FormRequired Then
                            strReplaceWith = udtLawSocietyFormEntryCheckBoxItem.FormValue
                        End If
                        strToken = udtLawSocietyFormEntryCheckBoxItem.FormToken

                        ' FormToken is only replaced for items that require a form. For such an
                        ' item that is unchecked, it is replaced with empty text.
                        If udtLawSocietyFormEntryCheckBoxItem.FormRequired Then
                            ReplaceTextInWordDocument(doc, strReplaceWith, strToken)
                        End If

                    Next udtLawSocietyFormEntryCheckBoxItem

                End If

                If TypeOf udtLawSocietyFormEntry Is clsLawSocietyFormEntryMulti Then

                    udtLawSocietyFormEntryMulti = CType(udtLawSocietyFormEntry, clsLawSocietyFormEntryMulti)

                    'Process the multivalues
                    If udtLawSocietyFormEntryMulti.MultiValueNumberExtra > 0 Then

                        'Add a page
                        Const WdStory As Word.WdUnits = Word.WdUnits.wdStory
                        Const WdMove As Word.WdMovementType = Word.WdMovementType.wdMove
                        ' Moves the selection to the end of the document so the new section, which
                        ' Sections.Add starts on a new page by default, follows the existing
                        ' content. Each multi entry with extra values gets its own page, in entry
                        ' order.
                        app.Selection.EndOf(WdStory, WdMove)
                        doc.Sections.Add(app.Selection.Range)

                        ' The page header and then the extra page title are each added only when
                        ' not empty, and each is followed by a blank centered paragraph.
                        ' Paragraphs.Add appends at the end of the document.
                        If udtLawSocietyForm.PageHeader <> "" Then
                            ' Add paragraph with header
                            Dim para1 As Microsoft.Office.Interop.Word.Paragraph = doc.Paragraphs.Add()
                            para1.Range.Text = udtLawSocietyForm.PageHeader
                            para1.Range.Font.Bold = True
                            para1.Range.Font.Name = "Times New Roman"
                            para1.Range.Font.Size = 11
                            para1.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
                            para1.Range.InsertParagraphAfter()

                            'Add a blank line
                            Dim blankPara As Microsoft.Office.Interop.Word.Paragraph = doc.Paragraphs.Add()
                            blankPara.Range.Text = ""
                            blankPara.Range.Font.Bold = 0
                            blankPara.Range.Font.Name = "Times New Roman"
                            blankPara.Range.Font.Size = 11
                            blankPara.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
                            blankPara.Range.InsertParagraphAfter()
                        End If

                        If udtLawSocietyFormEntryMulti.MultiValueExtraPageTitle <> "" Then
                            ' Add paragraph with header
                            Dim para1 As Microsoft.Office.Interop.Word.Paragraph = doc.Paragraphs.Add()
                            para1.Range.Text = udtLawSocietyFormEntryMulti.MultiValueExtraPageTitle
                            para1.Range.Font.Bold = True
                            para1.Range.Font.Name = "Times New Roman"
                            para1.Range.Font.Size = 11
                            para1.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
                            para1.Range.InsertParagraphAfter()

                            'Add a blank line
                            Dim blankPara As Microsoft.Office.Interop.Word.Paragraph = doc.Paragraphs.Add()
                            blankPara.Range.Text = ""
                            blankPara.Range.Font.Bold = 0
                            blankPara.Range.Font.Name = "Times New Roman"
                            blankPara.Range.Font.Size = 11
                            blankPara.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
                            blankPara.Range.InsertParagraphAfter()
                        End If


                        'Add a table (2 columns by 1 row) and insert it
                        Dim tableRange As Microsoft.Office.Interop.Word.Range = doc.Bookmarks.Item("\EndOfDoc").Range
                        ' "\EndOfDoc" is a predefined Word bookmark at the end of the document, so
                        ' the table goes after the headers just added.
                        Dim oTable As Microsoft.Office.Interop.Word.Table = doc.Tables.Add(tableRange, 1, 2)
                        Dim cellRange As Microsoft.Office.Interop.Word.Range

                        'Add the description
                        cellRange = oTable.Cell(1, 1).Range
                        ' Width is in points; the second cell takes what remains.
                        oTable.Cell(1, 1).Width = 170
                        cellRange.Font.Bold = 0
                        cellRange.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphLeft
                        cellRange.InsertAfter(udtLawSocietyFormEntryMulti.Description)

                        'Add all the extra values
                        strValue = ""
                        strReplaceWith = ""
                        For Each ctlTextBox In udtLawSocietyFormEntryMulti.TextBoxExtra

                            ' Extra values are inserted straight into the cell rather than through
                            ' Find and Replace, so they are never split at 255 characters. Each
                            ' value gets the entry's filler and a line break.
                            If String.IsNullOrEmpty(ctlTextBox.Text) Then
                                strReplaceWith = ""
                            Else
                                strReplaceWith = ctlTextBox.Text
                            End If

                            strReplaceWith = AddFiller(udtLawSocietyFormEntry, strReplaceWith)
                            strValue = strValue & strReplaceWith & Chr(13) & Chr(10)

                        Next ctlTextBox

                        cellRange = oTable.Cell(1, 2).Range
                        cellRange.Font.Bold = 0
                        cellRange.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphLeft

                        cellRange.InsertAfter(strValue)

                    End If
                End If
            Next udtLawSocietyFormEntry

            'Save the changes
            doc.Save()

        Catch ex As Exception

            ' Any error, including one raised by Word, is shown in full, and the Finally block
            ' still closes the document and Word.
            MsgBox(ex.ToString)

        Finally

            ' Runs on success, on error and after the in-use exit. The document is closed after
            ' Save, or without saving if an error came first.
            If doc IsNot Nothing Then
                Try
                    ' Close the Word document; False (wdDoNotSaveChanges) keeps Word from asking
                    ' about changes an error left unsaved
                    doc.Close(False)
                Catch
                    ' Word is still quit below
                End Try
                doc = Nothing
            End If

            ' app is always set here because it is created before the Try. Quit ends the Word
            ' process started for this run.
            If app IsNot Nothing Then
                ' Close Word and release the ApplicationClass object pointer
                app.Quit()
                app = Nothing
            End If

            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ' <summary>
    ' ReplaceTextInWordDocument replaces the text provided in a word document and checks that the replacement text is not too long
    ' </summary>
    ' <param name="wordDoc">The word document to update</param>
    ' <param name="strReplaceWith">The text to replace the token with</param>
    ' <param name="strToken">The token being replaced</param>
    ' <remarks></remarks>
    Private Sub ReplaceTextInWordDocument(ByVal wordDoc As Object, ByVal strReplaceWith As String, ByVal strToken As String, Optional ByVal bStrikethrough As Boolean = False)

        Const MAX_DOC_STRING_LENGTH As Integer = 255

        If Not String.IsNullOrEmpty(strReplaceWith) Then

            ' Length is measured before vbCrLf becomes "^p" in the no-check routine. Both are two
            ' characters, so the count Word sees is the same.
            If strReplaceWith.Length > MAX_DOC_STRING_LENGTH Then
                ' Replace the existing token with a scaled down version of the replacement text
                Dim strReplaceWithFirstMax As String
                Dim strReplaceWithRemainder As String
                ' The token must be shorter than 255 characters or this length is not positive.
                Dim iMaxStringLength As Integer = MAX_DOC_STRING_LENGTH - strToken.Length

                ' Word's Find and Replace accepts at most 255 characters of replacement text. Each
                ' pass therefore writes the first 255 minus token length characters and then the
                ' token itself, which leaves the token in place for the next pass to continue
                ' from. For example, 600 characters with a 10 character token are written in
                ' passes of 245, 245 and 110 characters, and only the last pass removes the token.
                strReplaceWithFirstMax = strReplaceWith.Substring(0, iMaxStringLength) & strToken
                strReplaceWithRemainder = strReplaceWith.Substring(iMaxStringLength)

                'Replace the text and token with truncated text and token
                ReplaceTextInWordDocumentNoMaxCheck(wordDoc:=wordDoc, strReplaceWith:=strReplaceWithFirstMax, strToken:=strToken, bStrikethrough:=bStrikethrough)
                'Call this routine recursively to the remainder of the text in case it is greater than the max
                ReplaceTextInWordDocument(wordDoc:=wordDoc, strReplaceWith:=strReplaceWithRemainder, strToken:=strToken, bStrikethrough:=bStrikethrough)

            Else
                ' If the replacement text is within the max length then replace the text as normal
                ReplaceTextInWordDocumentNoMaxCheck(wordDoc:=wordDoc, strReplaceWith:=strReplaceWith, strToken:=strToken, bStrikethrough:=bStrikethrough)
            End If

        Else
            ' An empty value still goes through, so the token is removed from the document rather
            ' than left in it.
            ReplaceTextInWordDocumentNoMaxCheck(wordDoc:=wordDoc, strReplaceWith:=strReplaceWith, strToken:=strToken, bStrikethrough:=bStrikethrough)
        End If

    End Sub

    ' <summary>
    ' ReplaceTextInWordDocumentNoMaxCheck replaces the text provided in a word document
    ' </summary>
    ' <param name="wordDoc">The word document to update</param>
    ' <param name="strReplaceWith">The text to replace the token with</param>
    ' <param name="strToken">The token being replaced</param>
    ' <remarks></remarks>
    Private Sub ReplaceTextInWordDocumentNoMaxCheck(ByVal wordDoc As Object, ByVal strReplaceWith As String, ByVal strToken As String, Optional ByVal bStrikethrough As Boolean = False)
        Dim wshp As Object

        ' Find on the document Content does not reach text inside floating text boxes, so their
        ' text is replaced directly with a plain string Replace. Here the value still carries
        ' vbCrLf rather than "^p", and each 255 character pass is applied here too.
        For Each wshp In wordDoc.Shapes
            If wshp.Type = Microsoft.Office.Core.MsoShapeType.msoTextBox Then
                wshp.TextFrame.TextRange.Text = Replace(wshp.TextFrame.TextRange.Text, strToken, strReplaceWith)
            End If
        Next wshp

        If Not String.IsNullOrEmpty(strReplaceWith) Then
            ' "^p" is Word's code for a paragraph mark in replacement text, so each line of a
            ' multi-line value becomes its own paragraph.
            strReplaceWith = Replace(strReplaceWith, vbCrLf, "^p")          'Replace dates works with multi-line values
        End If

        If bStrikethrough Then

            ' Locate the token
            With wordDoc.Content.Find
                'Clear the replacement format and then set the replacement format to strikethrough
                .Replacement.ClearFormatting()
                .Replacement.Font.Strikethrough = True
                ' Format:=True is needed for the strikethrough replacement formatting to be
                ' applied. Clearing first stops any earlier replacement formatting from being
                ' carried into this replace.
                .Execute(FindText:=strToken, ReplaceWith:=strReplaceWith, Format:=True, Replace:=Word.WdReplace.wdReplaceAll)
            End With

        Else
            ' Locate the token
            With wordDoc.Content.Find
                ' wdReplaceAll replaces every occurrence in the main text, so a token used twice
                ' in the template gets the same value in both places.
                .Execute(FindText:=strToken, ReplaceWith:=strReplaceWith, Replace:=Word.WdReplace.wdReplaceAll)
            End With
        End If
    End Sub

    ' <summary>
    ' AddFiller adds the filler characters provided for the relevant entry to the string to be replaced before doing the replacement
    ' </summary>
    ' <param name="objLawSocietyFormEntry">The relevant entry from the form</param>
    ' <param name="strReplaceWith">The value to add the filler to</param>
    ' <returns>The updated string with the filler added</returns>
    ' <remarks></remarks>
    Private Function AddFiller(ByVal objLawSocietyFormEntry As clsLawSocietyFormEntry, ByVal strReplaceWith As String) As String

        If objLawSocietyFormEntry.AddFiller Then
            ' A value already at or above FillerTotalSize is returned unchanged and never cut.
            ' Example for left orientation with FillerTotalSize 10, FillerPrefixSize 2 and a 3
            ' character value: prefix min(2, 7) = 2 and trailing 10 - 2 - 3 = 5.
            If strReplaceWith.Length < objLawSocietyFormEntry.FillerTotalSize Then
                Dim iFillerPrefixSize As Integer
                Dim iFillerGraded As Integer
                Dim iLoop1 As Integer
                Dim iLoop2 As Integer

                ' Compared case-sensitively; any other orientation is treated as centered.
                If objLawSocietyFormEntry.FillerOrientation = "Left" Then
                    iFillerPrefixSize = Math.Min(objLawSocietyFormEntry.FillerPrefixSize, objLawSocietyFormEntry.FillerTotalSize - strReplaceWith.Length)
                Else  'Strings via text box are always left aligned so for now just assume it is centered if it is not left aligned
                    ' CInt rounds halves to even. A gap of 7 gives 4 before and 3 after; a gap of
                    ' 5 gives 2 before and 3 after.
                    iFillerPrefixSize = CInt((objLawSocietyFormEntry.FillerTotalSize - strReplaceWith.Length) / 2)
                End If

                iFillerGraded = Math.Max(0, objLawSocietyFormEntry.FillerTotalSize - iFillerPrefixSize - strReplaceWith.Length)

                ' The counts are repetitions of FillerString, so the padded length equals
                ' FillerTotalSize only when FillerString is one character.
                For iLoop1 = 1 To iFillerPrefixSize
                    strReplaceWith = objLawSocietyFormEntry.FillerString & strReplaceWith
                Next iLoop1
                For iLoop2 = 1 To iFillerGraded
                    strReplaceWith = strReplaceWith & objLawSocietyFormEntry.FillerString
                Next iLoop2
            End If
        End If

        Return strReplaceWith

    End Function

    ' <summary>
    ' FileInUse tests whether a file is in use
    ' </summary>
    ' <param name="sFile">The file to be tested</param>
    ' <returns>Boolean - true if the file is in use</returns>
    ' <remarks></remarks>
    Private Function FileInUse(ByVal sFile As String) As Boolean
        'The file may not exist
        If System.IO.File.Exists(sFile) Then
            Dim f As Short
            Try
                ' Opening with LockReadWrite succeeds only when no other process has the file
                ' open. Any failure, whatever its cause, is reported as in use. A missing file, or
                ' one that opens, leaves the result at its default of False.
                f = FreeFile()
                'Try to open the file and lock it
                FileOpen(f, sFile, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                'Close the file opened
                FileClose(f)
            Catch
                'Error generated which means that the file is locked by another process
                FileInUse = True
            End Try
        End If
    End Function

End Class
