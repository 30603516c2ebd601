''' <summary>
''' Adds a client or matter extra detail field (its caption and type) from the settings screen.
''' The constructor shows the form; UpdateGrid tells the caller a field was added.
''' </summary>
Public Class frmExtraDetailAdd

    ''' <summary>
    ''' Which extra details a field belongs to: clients or matters.
    ''' </summary>
    Public Enum enumFORMTYPE
        enumFORMTYPE_CLIENT = 1
        enumFORMTYPE_MATTER = 2
    End Enum

    Public Event UpdateGrid()

    Private miFormType As enumFORMTYPE

    Public Sub New(ByVal iType As enumFORMTYPE)
        ' This call is required by the designer.
        InitializeComponent()

        miFormType = iType
        Me.Text = IIf(iType = enumFORMTYPE.enumFORMTYPE_CLIENT, "Add Client Extra Detail", "Add Matter Extra Detail")

        ' The field types the extra detail reports filter on: C text, D date, N number.
        Dim dtFieldType As New DataTable
        dtFieldType.Columns.Add(New DataColumn("Type"))
        dtFieldType.Columns.Add(New DataColumn("Description"))
        dtFieldType.Rows.Add("C", "Text")
        dtFieldType.Rows.Add("D", "Date")
        dtFieldType.Rows.Add("N", "Number")
        cboFieldType.DropDownStyle = ComboBoxStyle.DropDownList
        cboFieldType.DataSource = dtFieldType
        cboFieldType.DisplayMember = "Description"
        cboFieldType.ValueMember = "Type"

        Me.Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtCaption.Text.Trim = vbNullString Then
            clsMessage.ShowWarning("Invalid caption", "Caption must be specified")
            txtCaption.Focus()
            Exit Sub
        End If

        If DataAccess.dbExtraDetailFieldAdd(miFormType, cboFieldType.SelectedValue.ToString, txtCaption.Text.Trim) Then
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not completed successfully")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
