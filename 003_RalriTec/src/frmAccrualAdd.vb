''' <summary>
''' Adds an accrual or a prepayment, or edits or views one. The constructors show the form.
''' </summary>
Public Class frmAccrualAdd

    ''' <summary>
    ''' Raised only after a successful save, so the list form can reload its grid.
    ''' </summary>
    Public Event UpdateGrid()

    Private objAccrual As clsAccrual
    ''' <summary>
    ''' btnOK_Click uses this to choose between SaveEdit and Save.
    ''' </summary>
    Private miFormMode As frmAccrual.enumFORMMODE

#Region "Constructors"
    ''' <summary>
    ''' The add constructor: the type picks the title and the kind of clsAccrual to create, and the
    ''' caller passes the mode.
    ''' </summary>
    Public Sub New(ByVal iType As frmAccrual.enumFORMTYPE, ByVal iMode As frmAccrual.enumFORMMODE)
        InitializeComponent()
        miFormMode = iMode
        objAccrual = New clsAccrual(iType)
        If iType = frmAccrual.enumFORMTYPE.enumFORMTYPE_PREPAYMENTS Then
            Me.Text = "Add Prepayment"
        Else
            Me.Text = "Add Accrual"
        End If
        ' The form is shown before the date is set, so the picker takes the default on a visible
        ' form.
        Me.Show()
        ' A Date compared with Nothing is compared with its default value, so an unset transaction
        ' date leaves the picker at its own starting value.
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
    End Sub

    ''' <summary>
    ''' The number comes as the Double that Val gives the list form; a Long parameter would leave
    ''' the call as ambiguous with the add constructor as an enum one.
    ''' </summary>
    Public Sub New(ByVal fTransNo As Double, ByVal bView As Boolean)
        InitializeComponent()
        ' CLng rounds a fractional number to the nearest whole one, e.g. 12.6 gives 13.
        Dim lTransNo As Long = CLng(fTransNo)
        If bView Then
            miFormMode = frmAccrual.enumFORMMODE.enumFORMMODE_VIEW
        Else
            miFormMode = frmAccrual.enumFORMMODE.enumFORMMODE_EDIT
        End If
        Me.Show()
        objAccrual = New clsAccrual(lTransNo)
        With objAccrual
            ' An accrual with no date leaves the picker where it started rather than at the
            ' default Date.
            If .dTransDate <> Nothing Then dteTrans.Value = .dTransDate
            txtRefNo.Text = .sRefNo
            lupNomCode.Value = .sNomCode
            txtDetail.Text = .sDetail
            curAmount.Value = .fAmount
        End With
        If bView Then
            Me.Text = "Transaction " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Transaction " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    ''' <summary>
    ''' Disables every control placed directly on the form except Cancel and hides OK, so a viewed
    ''' transaction cannot be saved.
    ''' </summary>
    Private Sub LockControls()
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The nominal code is checked before the amount, so a form missing both reports the
        ' nominal code first.
        If lupNomCode.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the nominal code")
            Exit Sub
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Exit Sub
        End If

        With objAccrual
            ' .Date drops the time part of the picker's value.
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .sNomCode = lupNomCode.Value
            .sDetail = txtDetail.Text
            .fAmount = curAmount.Value
        End With

        Dim bResult As Boolean
        ' Only edit mode calls SaveEdit; add mode saves a new record, and view mode never gets
        ' here because OK is hidden.
        If miFormMode = frmAccrual.enumFORMMODE.enumFORMMODE_EDIT Then
            bResult = objAccrual.SaveEdit()
        Else
            bResult = objAccrual.Save()
        End If

        If bResult Then
            ' The number shown is objAccrual.lTransNo as it stands after the save.
            clsMessage.ShowInfo("Action successful", "Transaction " & objAccrual.lTransNo & " was saved")
            ' UpdateGrid is raised before the form closes.
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The transaction was not saved successfully")
        End If
    End Sub
#End Region

End Class
