' Filters the BindingSource behind a DataGridView as the user types. The combo lists the grid's
' column headers, limited to FindFields when that list is non-empty, and picking one sorts the
' grid by that column. Each keystroke restarts Timer1, and on its tick a filter expression is
' built from the chosen column and the typed text, optionally ANDed with an equality on
' ExtraFilterField taken from ExtraFilterTextBox. Grid must be set, and its DataSource must be a
' BindingSource. Button1 clears the text and can restore DefaultField.
Imports System.Text.RegularExpressions

Public Class ctlFind
    Public Event GridFind(ByRef sColumnName As String, ByRef sString As String)
    Public Event GridFindFieldChanged(ByRef sColumnName As String)

    ''' <summary>
    ''' Stays False until LoadFindFields runs with a grid, so selection changes before then skip
    ''' sorting and GridFindFieldChanged; after that it stays True.
    ''' </summary>
    Private bInitDone As Boolean

    Private objGrid As DataGridView
    Private psDefaultField As String
    Private pbResetToDefaultField As Boolean = True 'default to true
    Private psExtraFilterField As String
    Private psExtraFilterTextBox As TextBox = Nothing
    Private lstFindFields As New List(Of String)

    Public Property Grid() As DataGridView
        Get
            Return objGrid
        End Get
        Set(ByVal value As DataGridView)
            objGrid = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this or FindFields rebuilds the combo at once, so it stays empty until Load if Grid
    ''' is assigned later.
    ''' </summary>
    Public Property DefaultField() As String
        Get
            Return psDefaultField
        End Get
        Set(ByVal value As String)
            psDefaultField = value
            LoadFindFields()
        End Set
    End Property

    Public Property ResetToDefaultField() As Boolean
        Get
            Return pbResetToDefaultField
        End Get
        Set(ByVal value As Boolean)
            pbResetToDefaultField = value
        End Set
    End Property

    Public Property ExtraFilterField() As String
        Get
            Return psExtraFilterField
        End Get
        Set(ByVal value As String)
            psExtraFilterField = value
        End Set
    End Property

    Public Property ExtraFilterTextBox() As TextBox
        Get
            Return psExtraFilterTextBox
        End Get
        Set(ByVal value As TextBox)
            psExtraFilterTextBox = value
        End Set
    End Property

    Public Property FindFields() As List(Of String) 'pass a list of strings that matches the grids header column
        Get
            Return lstFindFields
        End Get
        Set(ByVal ls As List(Of String))
            lstFindFields = ls
            LoadFindFields()
        End Set
    End Property

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ctlFind_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadFindFields()
    End Sub

    Public Sub LoadFindFields()
        Dim lIndex As Long
        cboFindField.Items.Clear()
        If Not Grid Is Nothing Then
            For Each objDGVColumn As DataGridViewColumn In Grid.Columns
                ' An empty list admits every header. Otherwise headers must match exactly, and
                ' they are added in grid column order, not list order.
                If (lstFindFields.Count > 0 And lstFindFields.Contains(objDGVColumn.HeaderText)) Or lstFindFields.Count = 0 Then
                    cboFindField.Items.Add(objDGVColumn.HeaderText)
                End If
            Next
            ' In VB a string compared with Nothing equals "", so both a null and an empty default
            ' skip preselection.
            If Not psDefaultField = Nothing Then
                For lIndex = 0 To cboFindField.Items.Count - 1
                    If cboFindField.Items(lIndex).ToString = psDefaultField Then
                        cboFindField.SelectedIndex = lIndex
                        Exit For
                    End If
                Next
            End If

            bInitDone = True
        End If
    End Sub

    Private Sub cboFindField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFindField.SelectedIndexChanged
        If Not bInitDone Then Exit Sub

        If Not Grid Is Nothing Then 'sort grid by find field
            For Each objDGVColumn As DataGridViewColumn In Grid.Columns
                If objDGVColumn.HeaderText = cboFindField.Text Then
                    Try
                        ' Any exception from Sort is swallowed, so the field change still goes
                        ' through. The event below is raised even when no column header matched.
                        Grid.Sort(objDGVColumn, System.ComponentModel.ListSortDirection.Ascending)
                    Catch ex As Exception
                        'do nothing
                    End Try

                    Exit For
                End If
            Next
            RaiseEvent GridFindFieldChanged(cboFindField.Text)
        End If
    End Sub
    Private Sub txtFindValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFindValue.TextChanged
        ' Turning the timer off and on restarts its interval, so the filter runs only after typing
        ' pauses.
        Timer1.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'code to allow time to clear text changed entry

        Dim bindSource As BindingSource
        Dim sFilter As String = ""

        Timer1.Enabled = False

        If Not Grid Is Nothing And (cboFindField.Text <> "") Then
            Me.Cursor = Cursors.WaitCursor

            ' The filter is cleared only when the text is empty and no extra filter is configured.
            ' With an extra filter and empty text, the filter becomes that equality alone.
            If txtFindValue.Text = "" And (psExtraFilterField = "" Or psExtraFilterTextBox Is Nothing) Then
                'reset
                bindSource = Grid.DataSource
                bindSource.Filter = ""
            Else
                If Not psExtraFilterField = "" And Not psExtraFilterTextBox Is Nothing Then
                    ' Single quotes are doubled; for example, field Branch with text O'Neil gives
                    ' Branch='O''Neil'.
                    sFilter = psExtraFilterField + "='" + psExtraFilterTextBox.Text.Replace("'", "''") + "'"
                End If
                'get key filter field thats in the grid
                If Not txtFindValue.Text = "" Then
                    If Not sFilter = "" Then sFilter = sFilter + " AND "
                    ' Upper-cased names are checked for AMOUNT, NUMBER, DEBIT, CREDIT and TRANSID;
                    ' AMT is checked in its original case. Val reads the leading number, so
                    ' "12.5x" gives 12.5 and non-numeric text gives 0.
                    If cboFindField.Text.ToUpper.Contains("AMOUNT") Or cboFindField.Text.Contains("AMT") Or cboFindField.Text.ToUpper.Contains("NUMBER") Or cboFindField.Text.ToUpper.Contains("DEBIT") Or cboFindField.Text.ToUpper.Contains("CREDIT") Or cboFindField.Text.ToUpper.Contains("TRANSID") Then
                        'numeric filter, also handle debit and credit
                        sFilter = sFilter & cboFindField.Text & " = " & Val(txtFindValue.Text.ToString.Replace("*", "[*]"))
                    ElseIf cboFindField.Text.ToUpper.Contains("DATE") Then
                        'date filter
                        Dim dteValue As DateTime
                        If Date.TryParse(txtFindValue.Text, dteValue) Then
                            ' The parsed date is compared as its culture-formatted string.
                            ' Unparseable text exits and leaves the current filter in place.
                            sFilter += cboFindField.Text.ToString & " =  '" & dteValue.ToString & "'"
                        Else
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If


                    Else
                        ' This is a prefix match. "*", "%", "[" and "]" are bracketed so they are matched
                        ' literally, so "A*B" gives LIKE 'A[*]B%'.
                        sFilter += cboFindField.Text & " LIKE  '" & Regex.Replace(txtFindValue.Text.ToString, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
                    End If
                End If
                ' The DataSource is converted to a BindingSource here, which fails if it is
                ' anything else.
                bindSource = Grid.DataSource

                bindSource.Filter = sFilter

                ' Raised only when a filter is applied, not on reset.
                RaiseEvent GridFind(cboFindField.Text, txtFindValue.Text)
            End If
            Grid.Refresh()
        End If

        Me.Cursor = Cursors.Default


    End Sub


    ''' <summary>
    ''' Clearing the text fires TextChanged and so re-runs the filter through the timer, but only if
    ''' the box held text. The default field is restored only when ResetToDefaultField is True.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not Grid Is Nothing Then
            If Not psDefaultField = Nothing And (pbResetToDefaultField = True) Then
                Dim lIndex As Long
                For lIndex = 0 To cboFindField.Items.Count - 1
                    If cboFindField.Items(lIndex).ToString = psDefaultField Then
                        cboFindField.SelectedIndex = lIndex
                        Exit For
                    End If
                Next

            End If
            txtFindValue.Text = ""
        End If
    End Sub

End Class
