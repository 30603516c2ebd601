''' <summary>
''' Loads a client matter's allocation items from DataAccess into a grid and keeps running debit and
''' credit totals. Double-clicking a row opens a frmAllocateItem for that item, and its UpdateGrid
''' event makes this form rebind the grid and recompute the totals. Saving requires the rounded
''' totals to match, then sends item IDs and amounts as two parallel semicolon-separated strings.
''' colAllocationItems is set only in Load and is read by every rebind, total and save.
''' </summary>
Public Class frmMatterAllocations
    Private colAllocationItems As List(Of clsAllocationItem)
    ''' <summary>
    ''' Declared WithEvents so UpdateGrid can be handled; reassigning it on each double-click means
    ''' only the latest child form's events reach this form.
    ''' </summary>
    Private WithEvents objfrmAllocateItem As frmAllocateItem
    ''' <summary>
    ''' Holds the sum of per-item amounts, each rounded to two places; RefreshTots sets it and the
    ''' save check compares it.
    ''' </summary>
    Private fDrTotAlloc As Double
    Private fCrTotAlloc As Double
    Public bs As BindingSource

    Public Sub New(ByVal sClient As String, ByVal sMatter As String)
        InitializeComponent()
        txtClient.Text = sClient
        txtMatter.Text = sMatter
        ' Showing from the constructor raises Load, which reads these two text boxes, so they must
        ' be filled before Show.
        Me.Show()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to cancel this allocation ?") Then
            ' The form is hidden, not closed, and nothing is reverted in the loaded items.
            Me.Hide()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub frmSalesAllocate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grdAllocations.AutoGenerateColumns = False
        colAllocationItems = DataAccess.dbLoadMatterAllocations(txtClient.Text, txtMatter.Text)
        ' If the loader returns Nothing, the grid stays unbound and no totals are shown.
        If colAllocationItems IsNot Nothing Then
            bs = New BindingSource
            bs.DataSource = colAllocationItems
            bs.ResetBindings(False)
            ' Clearing DataSource before assigning the new BindingSource makes the grid drop its
            ' old rows and bind afresh.
            grdAllocations.DataSource = Nothing
            grdAllocations.DataSource = bs
            RefreshTots()
        End If

    End Sub

    Private Sub grdAllocations_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAllocations.CellContentClick

    End Sub

    Private Sub grdAllocations_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdAllocations.DoubleClick
        Dim lID As Long

        If grdAllocations.SelectedRows Is Nothing Then Exit Sub
        If grdAllocations.SelectedRows.Count <= 0 Then Exit Sub
        If grdAllocations.SelectedRows(0) Is Nothing Then Exit Sub

        ' The first cell is read as the item ID; Val turns a blank or non-numeric value into 0,
        ' which the next line rejects.
        lID = Val(grdAllocations.SelectedRows(0).Cells(0).Value)
        If lID <= 0 Then Exit Sub

        ' The first item whose plID matches is handed to a new frmAllocateItem, and the search
        ' stops there.
        For Each objAllocationItem As clsAllocationItem In colAllocationItems
            If objAllocationItem.plID = lID Then
                objfrmAllocateItem = New frmAllocateItem(objAllocationItem)
                Exit Sub
            End If
        Next

    End Sub

    Private Sub objfrmAllocateItem_UpdateGrid() Handles objfrmAllocateItem.UpdateGrid
        ' Captured before rebinding, because rebinding resets the scroll position and selection.
        Dim lFirstScrollRow As Integer = grdAllocations.FirstDisplayedScrollingRowIndex
        Dim lSelRowNo As Long

        If grdAllocations.SelectedRows IsNot Nothing AndAlso grdAllocations.SelectedRows.Count > 0 AndAlso grdAllocations.SelectedRows(0) IsNot Nothing Then
            lSelRowNo = grdAllocations.SelectedRows(0).Index
        Else
            lSelRowNo = 0
        End If

        bs = New BindingSource
        bs.DataSource = colAllocationItems
        bs.ResetBindings(False)
        grdAllocations.DataSource = Nothing
        grdAllocations.DataSource = bs

        RefreshTots()

        ' Selection at row 0 is treated like no selection and is not restored; with row 5
        ' selected, both the scroll position and row 5 are restored.
        If lSelRowNo > 0 Then
            grdAllocations.FirstDisplayedScrollingRowIndex = lFirstScrollRow
            grdAllocations.Rows(lSelRowNo).Selected = True
        End If

    End Sub

    Public Sub RefreshTots()
        bs = New BindingSource
        bs.DataSource = colAllocationItems
        bs.ResetBindings(False)
        grdAllocations.DataSource = Nothing
        grdAllocations.DataSource = bs

        fDrTotAlloc = 0
        fCrTotAlloc = 0

        For Each objAllocItem As clsAllocationItem In colAllocationItems
            ' Rounding each amount before adding means 1.234 and 2.001 add as 1.23 + 2.00 = 3.23.
            fDrTotAlloc += Math.Round(objAllocItem.pfDrAmountToAlloc, 2)
            fCrTotAlloc += Math.Round(objAllocItem.pfCrAmountToAlloc, 2)
        Next

        txtDrTotAlloc.Text = Format(fDrTotAlloc, "C2")
        txtCrTotAlloc.Text = Format(fCrTotAlloc, "C2")

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim sIDs As String = Nothing
        Dim sAmts As String = Nothing
        Dim bRes As Boolean
        Dim sMsg As String

        If colAllocationItems Is Nothing Then Exit Sub

        RefreshTots()

        ' Sums of doubles can drift by tiny fractions, so both totals are rounded again before
        ' comparing.
        If Math.Round(fDrTotAlloc, 2) <> Math.Round(fCrTotAlloc, 2) Then
            clsMessage.ShowWarning("Invalid allocation", "Dr and Cr allocations must be equal to perform the allocation")
            Exit Sub
        End If

        For Each objItem As clsAllocationItem In colAllocationItems
            sIDs &= objItem.plID & ";"
            ' Type "I" items send their debit amount and all others send their credit amount, so
            ' items 7 (I, Dr 100) and 9 (Cr 100) give "7;9;" and "100;100;".
            If objItem.psType = "I" Then
                sAmts &= objItem.pfDrAmountToAlloc & ";"
            Else
                sAmts &= objItem.pfCrAmountToAlloc & ";"
            End If
        Next

        ' Both strings start as Nothing, so an empty list skips trimming; otherwise the trailing
        ' ";" is removed, turning "7;9;" into "7;9".
        If sIDs <> Nothing And sAmts <> Nothing Then
            sIDs = sIDs.Remove(sIDs.Length - 1)
            sAmts = sAmts.Remove(sAmts.Length - 1)
        End If

        If clsMessage.ShowQuestion("Confirm action", "Do you wish to save this allocation ?") Then
            Me.Cursor = Cursors.WaitCursor
            bRes = DataAccess.dbUpdateMatterAllocations(sIDs, sAmts)
            Me.Cursor = Cursors.Default
            If bRes = True Then
                clsMessage.ShowInfo("Action successful", "The sales allocation was saved")
                Me.Hide()
            Else
                sMsg = "Allocations were not updated successfully"
                clsMessage.ShowWarning("Action failed", sMsg)
            End If
        End If

    End Sub

    Private Sub btnResetAllocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetAllocations.Click
        Dim bRes As Boolean
        Dim sMsg As String

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to reset all allocations on this matter ?") Then
            Me.Cursor = Cursors.WaitCursor

            ' The reset is keyed on the matter text alone, and the form is hidden whether or not
            ' it succeeds.
            bRes = DataAccess.dbResetMatterAllocations(txtMatter.Text)

            Me.Cursor = Cursors.Default
            If bRes = False Then
                sMsg = "Allocations were not reset successfully"
                clsMessage.ShowWarning("Action failed", sMsg)
            End If
            Me.Hide()
        End If

    End Sub
End Class
