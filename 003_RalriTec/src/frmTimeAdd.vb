Imports RalriTec.Enums

''' <summary>
''' Records time for a staff member: one or more items, each against a client matter with a work
''' type, rate and units. The constructor shows the form.
''' </summary>
Public Class frmTimeAdd

    Public Event UpdateGrid()

    Private miFormMode As enumFORMMODE
    Private objTimeEntry As clsTimeEntry
    Private objStaff As clsStaff

    Public Sub New(ByVal iMode As enumFORMMODE)
        InitializeComponent()
        ' The form mode is stored here, and nothing else in this form reads it.
        miFormMode = iMode
        ' One entry object collects every item added through btnAddItem, and btnOK fills its
        ' header fields before saving it, so a failed save keeps all the items for another try.
        objTimeEntry = New clsTimeEntry
        cboRate.Items.AddRange(New Object() {"1", "2"})
        cboRate.DropDownStyle = ComboBoxStyle.DropDownList
        ' The constructor shows the form itself, so callers only construct it. Setting
        ' SelectedIndex afterwards raises SelectedIndexChanged, and ShowRate then exits because no
        ' staff member is loaded yet.
        Me.Show()
        cboRate.SelectedIndex = 0
        ' For a Date, `<> Nothing` compares with DateTime.MinValue, so the date picker keeps its
        ' own default unless the system settings hold a real transaction date.
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
    End Sub

#Region "Form"
    ''' <summary>
    ''' The rate amount follows the staff member's rate 1 or rate 2.
    ''' </summary>
    Private Sub ShowRate()
        If objStaff Is Nothing Then Exit Sub
        ' Rate code "2" picks Rate2; any other text, including "1", picks Rate1. IIf evaluates
        ' both branches, which is harmless here because objStaff is known to be set.
        curRateAmount.Value = IIf(cboRate.Text = "2", objStaff.Rate2, objStaff.Rate1)
    End Sub

    Private Sub lupStaff_BoxLostFocus() Handles lupStaff.BoxLostFocus
        If lupStaff.Value = "" Then Exit Sub
        objStaff = New clsStaff(lupStaff.Value)
        ' The staff member's default work code fills the work type only when it is empty, so a
        ' work type the user already picked is kept.
        If lupWorkType.Value = "" And objStaff.WorkCode <> "" Then lupWorkType.Value = objStaff.WorkCode
        ShowRate()
    End Sub

    Private Sub cboRate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRate.SelectedIndexChanged
        ShowRate()
    End Sub

    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        If Not ctlClientMatter.ValidateTextbox() OrElse ctlClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please enter the client and matter the time is for")
            Exit Sub
        End If
        If lupWorkType.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the work type")
            Exit Sub
        End If
        If curUnits.Value = 0 Then
            clsMessage.ShowWarning("Required field", "Please enter the time units")
            Exit Sub
        End If

        Dim objItem As New clsTimeItem
        With objItem
            .sClient = ctlClientMatter.Client
            .sMatter = ctlClientMatter.Matter
            .sWorkType = lupWorkType.Value
            .sRateCode = cboRate.Text
            .fRateAmount = curRateAmount.Value
            .fTimeUnits = curUnits.Value
            ' The item value is units times rate, rounded to 2 places. For example, 0.3 units at
            ' 12.345 gives 3.7035, which is stored as 3.70.
            .fValue = Math.Round(curUnits.Value * curRateAmount.Value, 2)
            .sDetail = txtDetail.Text
        End With
        objTimeEntry.colTimeItems.Add(objItem)
        grdItems.Rows.Add(objItem.sClient & "/" & objItem.sMatter, objItem.sWorkType, objItem.sRateCode, _
                          Format(objItem.fRateAmount, "0.00"), objItem.fTimeUnits, Format(objItem.fValue, "0.00"), objItem.sDetail)
        ' Only units and detail are cleared. Client/matter, work type and rate stay, so further
        ' items on the same matter need only new units.
        curUnits.Value = 0
        txtDetail.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The staff member is required only here, not when items are added. Items added before any
        ' staff was chosen keep whatever rate amount was showing.
        If lupStaff.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the staff member")
            Exit Sub
        End If
        If objTimeEntry.colTimeItems.Count = 0 Then
            clsMessage.ShowWarning("Required field", "Please add at least one time item")
            Exit Sub
        End If

        With objTimeEntry
            ' .Date drops the time part, so the entry is dated to the whole day.
            .dTrans = dteTrans.Value.Date
            .sRef = txtRefNo.Text
            .sStaff = lupStaff.Value
            .sPostedby = IIf(gobjUser Is Nothing, "", gobjUser.sUserID)
            .fControlTimeUnits = curControlUnits.Value
        End With

        Dim bResult As Boolean
        Try
            ' An exception from Save is logged and treated like a False result. The form then
            ' stays open with its items and shows the control-units warning.
            bResult = objTimeEntry.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "The time was recorded")
            ' UpdateGrid is raised before Close so that a listening form can refresh while this
            ' one still exists.
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The time was not recorded successfully. Check that the units add up to the control units.")
        End If
    End Sub
#End Region

End Class
