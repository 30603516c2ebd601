''' <summary>
''' Shows and saves the extra-detail rows for one client or matter code in a grid, and the mode
''' passed to the constructor steers every step. The constructor stores the mode and shows the form.
''' It passes the code to a DataAccess record-add call, fills the matching typed dataset through its
''' table adapter and unhides each "Field" column listed by DataAccess. Load then titles the form by
''' mode, and the close button writes edits back through the same adapter.
''' </summary>
Public Class frmExtraDetailAddEdit
    Dim colExtraFields As List(Of clsExtraField)
    ''' <summary>
    ''' Chooses between the client and matter dataset, adapter and binding source in the
    ''' constructor, Load and btnClose_Click.
    ''' </summary>
    Dim mFormmode As frmExtraDetailAdd.enumFORMTYPE
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal FormMode As frmExtraDetailAdd.enumFORMTYPE, ByVal sCode As String)
        InitializeComponent()
        mFormmode = FormMode
        ' Show raises Load, which reads mFormmode for the title, so the mode has to be assigned
        ' before this call.
        Me.Show()
        txtClient.Text = sCode
        grdExtraDetails.AutoGenerateColumns = False
        Dim bAdded As Boolean
        Select Case mFormmode
            Case frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT
                txtClient.Text = sCode
                bAdded = DataAccess.dbClientExtraDetailsRecAdd(txtClient.Text)
                Dim colFields As List(Of clsExtraDetailField) = DataAccess.dbGetExtraDetailFields(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT)
                grdExtraDetails.DataSource = CLIENTEXTRADETAILSBindingSource
                ' Fills only the rows whose key matches the code in txtClient, into the table the
                ' grid is already bound to.
                Me.CLIENTEXTRADETAILSTableAdapter.Fill(Me.DsClientExtraFields.CLIENTEXTRADETAILS, Me.txtClient.Text)
                grdExtraDetails.Columns("AccountNo").Visible = True
                ' Each field maps to a column named "Field" plus its lID, so lID 3 targets
                ' "Field3". Any exception, such as one from a missing column, is swallowed so
                ' later fields are still captioned and shown.
                For Each objField As clsExtraDetailField In colFields
                    Try
                        grdExtraDetails.Columns("Field" & objField.lID).HeaderText = objField.sCaption
                        grdExtraDetails.Columns("Field" & objField.lID).Visible = True
                    Catch ex As Exception

                    End Try

                Next
            ' Mirrors the client branch but uses the matter dataset, adapter and binding source,
            ' and shows MatterNo instead of AccountNo.
            Case frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER
                txtMatter.Text = sCode
                bAdded = DataAccess.dbMatterExtraDetailsRecAdd(txtMatter.Text)
                Dim colFields As List(Of clsExtraDetailField) = DataAccess.dbGetExtraDetailFields(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER)
                grdExtraDetails.DataSource = MATTEREXTRADETAILSBindingSource
                Me.MATTEREXTRADETAILSTableAdapter.Fill(Me.DsMatterExtraFields3.MATTEREXTRADETAILS, Me.txtMatter.Text)
                grdExtraDetails.Columns("MatterNo").Visible = True
                For Each objField As clsExtraDetailField In colFields
                    Try
                        grdExtraDetails.Columns("Field" & objField.lID).HeaderText = objField.sCaption
                        grdExtraDetails.Columns("Field" & objField.lID).Visible = True
                    Catch ex As Exception

                    End Try

                Next
        End Select

    End Sub

    Private Sub frmExtraDetailAddEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grdExtraDetails.AutoGenerateColumns = False
        Select Case mFormmode
            Case frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT
                Me.Text = "Client Extra Details"
            Case frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER
                Me.Text = "Matter Extra Details"
        End Select

    End Sub

    ''' <summary>
    ''' Update writes the edited row for the current mode only (its pending edit ended first); Hide
    ''' keeps this form instance alive.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Select Case mFormmode
            Case frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT
                CLIENTEXTRADETAILSBindingSource.EndEdit()
                CLIENTEXTRADETAILSTableAdapter.Update(DsClientExtraFields.CLIENTEXTRADETAILS)
            Case frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER
                MATTEREXTRADETAILSBindingSource.EndEdit()
                MATTEREXTRADETAILSTableAdapter.Update(DsMatterExtraFields3.MATTEREXTRADETAILS)
        End Select

        Me.Hide()
    End Sub

    Private Sub grdExtraDetails_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdExtraDetails.CellContentClick

    End Sub
End Class
