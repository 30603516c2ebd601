''' <summary>
''' Lists accrual or prepayment transactions in a grid and opens frmAccrualAdd to add, edit or view
''' one. The constructor fixes the form type, which chooses the caption, the help page, the filter
''' used to fill the grid and the report used for printing, and then shows the form. Load and the
''' child form's UpdateGrid event share one handler that refills the TRANS table, so the list
''' refreshes whenever the child raises that event. Clicks, refreshes and the edit path copy the
''' selected row's TransNo into txtSelectedTransNo, and the edit and view paths open the child form
''' with that number.
''' </summary>
Public Class frmAccrual
    ''' <summary>
    ''' Declared WithEvents so the child's UpdateGrid event reaches the refresh handler; each Add,
    ''' Edit or View assigns a new instance, so only the most recently opened child form's events
    ''' are handled.
    ''' </summary>
    Private WithEvents objfrmAccrualAdd As frmAccrualAdd

    Enum enumFORMTYPE
        enumFORMTYPE_ACCRUALS = 1
        enumFORMTYPE_PREPAYMENTS = 2
    End Enum

    Enum enumFORMMODE
        enumFORMMODE_ADD = 1
        enumFORMMODE_EDIT = 2
        enumFORMMODE_VIEW = 3
    End Enum

    Private miFormType As enumFORMTYPE
    Private miFormMode As enumFORMMODE

    Public Sub New(ByVal iFormType As enumFORMTYPE)
        Call MyBase.New()

        InitializeComponent()

        ' Show at the end raises Load, which fills the grid by FormType, so the type must be
        ' assigned before Show is called.
        FormType = iFormType
        Select Case FormType
            Case enumFORMTYPE.enumFORMTYPE_ACCRUALS
                Me.Text = "Accruals List"
                CtlHelpButton1.HelpDocument = "accruallist.htm"
            Case enumFORMTYPE.enumFORMTYPE_PREPAYMENTS
                Me.Text = "Prepayments List"
                CtlHelpButton1.HelpDocument = "prepaymentlist.htm"
        End Select

        Me.Show()
    End Sub

    Public Property FormType() As enumFORMTYPE
        Get
            Return miFormType
        End Get
        Set(ByVal Value As enumFORMTYPE)
            miFormType = Value
        End Set
    End Property

    Public Property FormMode() As enumFORMMODE
        Get
            Return miFormMode
        End Get
        Set(ByVal Value As enumFORMMODE)
            miFormMode = Value
        End Set
    End Property


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Add mode passes the form type and mode, while edit and view pass a transaction number
        ' and a Boolean instead.
        objfrmAccrualAdd = New frmAccrualAdd(FormType, frmAccrual.enumFORMMODE.enumFORMMODE_ADD)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If Me.grdAccrual.SelectedRows IsNot Nothing AndAlso Me.grdAccrual.SelectedRows.Count > 0 AndAlso Me.grdAccrual.SelectedRows.Item(0) IsNot Nothing Then
            ' Val then CLng turns the cell value into a whole number; text such as "12abc" becomes
            ' 12.
            txtSelectedTransNo.Text = CLng(Val(Me.grdAccrual.SelectedRows.Item(0).Cells("TransNo").Value))
        Else
            Exit Sub
        End If
        ' The number is read back from the text box, the same source doView uses; passing False
        ' here and True in doView is the only difference between the two calls.
        objfrmAccrualAdd = New frmAccrualAdd(Val(txtSelectedTransNo.Text), False)
    End Sub

    Private Sub grdAccrual_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAccrual.CellClick
        'Get the Selected Row
        If Me.grdAccrual.SelectedRows IsNot Nothing AndAlso Me.grdAccrual.SelectedRows.Count > 0 AndAlso Me.grdAccrual.SelectedRows.Item(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdAccrual.SelectedRows.Item(0).Cells("TransNo").Value))
        End If
    End Sub
    Public Function doView() As Boolean
        'Get the Selected Row
        If Me.grdAccrual.SelectedRows IsNot Nothing AndAlso Me.grdAccrual.SelectedRows.Count > 0 AndAlso Me.grdAccrual.SelectedRows.Item(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdAccrual.SelectedRows.Item(0).Cells("TransNo").Value))
        End If

        ' There is no selection guard here, so with no row selected, whatever number the text box
        ' already holds is opened.
        objfrmAccrualAdd = New frmAccrualAdd(Val(txtSelectedTransNo.Text), True)
    End Function

    Private Sub grdAccrual_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAccrual.CellContentClick

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    ''' <summary>
    ''' Because this handles both Load and UpdateGrid, the first fill and later refreshes follow one
    ''' path; the selection is re-read after Fill because refilling can change which row is
    ''' selected.
    ''' </summary>
    Private Sub objfrmAccrualAdd_UpdateGrid() Handles objfrmAccrualAdd.UpdateGrid, Me.Load
        Select Case FormType
            Case enumFORMTYPE.enumFORMTYPE_ACCRUALS
                ' The second Fill argument selects the rows: "A" for accruals and "P" for
                ' prepayments.
                TRANSTableAdapter.Fill(DsAccruals.TRANS, "A")
            Case enumFORMTYPE.enumFORMTYPE_PREPAYMENTS
                TRANSTableAdapter.Fill(DsAccruals.TRANS, "P")
        End Select

        If Me.grdAccrual.SelectedRows IsNot Nothing AndAlso Me.grdAccrual.SelectedRows.Count > 0 AndAlso Me.grdAccrual.SelectedRows.Item(0) IsNot Nothing Then
            txtSelectedTransNo.Text = CLng(Val(Me.grdAccrual.SelectedRows.Item(0).Cells("TransNo").Value))
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If FormType = enumFORMTYPE.enumFORMTYPE_ACCRUALS Then
            ' 131 is passed to frmReports for accruals and 132 for prepayments; for any other form
            ' type, no report form is created.
            Dim f As frmReports = New frmReports(131)
        ElseIf FormType = enumFORMTYPE.enumFORMTYPE_PREPAYMENTS Then
            Dim f As frmReports = New frmReports(132)
        End If
    End Sub

    Private Sub grdAccrual_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAccrual.CellDoubleClick
        ' Double-clicking a cell takes the same path as the View button.
        doView()
    End Sub
End Class
