''' <summary>
''' Sets the amount of one matter transaction to allocate (frmMatterAllocations). Invoices (type
''' "I") carry the debit amounts, everything else the credit amounts. The constructor shows the
''' form; UpdateGrid tells the caller the amount changed.
''' </summary>
Public Class frmAllocateItem

    ''' <summary>
    ''' Raised after a valid amount has been written into the item, so the caller can refresh its
    ''' grid and totals.
    ''' </summary>
    Public Event UpdateGrid()

    Private mobjAllocationItem As clsAllocationItem

    Public Sub New(ByVal objAllocationItem As clsAllocationItem)
        ' This call is required by the designer.
        InitializeComponent()

        ' Held so that btnOK_Click can write the new amount into this same item.
        mobjAllocationItem = objAllocationItem
        txtNumber.Text = objAllocationItem.plID
        txtType.Text = objAllocationItem.psType
        txtName.Text = objAllocationItem.psName
        ' The debit figures are shown for invoices and the credit figures for every other type,
        ' and btnOK_Click later writes to the same side.
        If IsDebit() Then
            txtTotalAmount.Text = Format(objAllocationItem.pfDrTotal, "0.00")
            txtAllocated.Text = Format(objAllocationItem.pfDrAllocated, "0.00")
            txtAmountToAlloc.Text = Format(objAllocationItem.pfDrAmountToAlloc, "0.00")
        Else
            txtTotalAmount.Text = Format(objAllocationItem.pfCrTotal, "0.00")
            txtAllocated.Text = Format(objAllocationItem.pfCrAllocated, "0.00")
            txtAmountToAlloc.Text = Format(objAllocationItem.pfCrAmountToAlloc, "0.00")
        End If
        Me.Show()
        ' Selecting the text and then focusing it lets typing replace the whole current amount.
        txtAmountToAlloc.SelectAll()
        txtAmountToAlloc.Focus()
    End Sub

    Private Function IsDebit() As Boolean
        Return mobjAllocationItem.psType = "I"
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim fAmount As Double
        Dim fOutstanding As Double

        If Not IsNumeric(txtAmountToAlloc.Text) Then
            clsMessage.ShowWarning("Invalid amount", "The amount to allocate must be a number")
            txtAmountToAlloc.Focus()
            Exit Sub
        End If
        ' The entry is rounded to two places before it is compared, so 70.004 counts as 70.00.
        fAmount = Math.Round(CDbl(txtAmountToAlloc.Text), 2)
        If IsDebit() Then
            ' Outstanding is total less already allocated: total 100.00 and allocated 30.00 give
            ' 70.00, so 70.00 is accepted and 70.01 refused.
            fOutstanding = Math.Round(mobjAllocationItem.pfDrTotal - mobjAllocationItem.pfDrAllocated, 2)
        Else
            fOutstanding = Math.Round(mobjAllocationItem.pfCrTotal - mobjAllocationItem.pfCrAllocated, 2)
        End If
        ' The range is inclusive, so 0 is accepted and clears the amount to allocate.
        If fAmount < 0 Or fAmount > fOutstanding Then
            clsMessage.ShowWarning("Invalid amount", "The amount to allocate must be between 0 and the amount outstanding, " & Format(fOutstanding, "0.00"))
            txtAmountToAlloc.Focus()
            Exit Sub
        End If

        ' Only the side matching the item's type is changed; the other amount is left as it was.
        If IsDebit() Then
            mobjAllocationItem.pfDrAmountToAlloc = fAmount
        Else
            mobjAllocationItem.pfCrAmountToAlloc = fAmount
        End If
        RaiseEvent UpdateGrid()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
