Imports RalriTec.Enums

''' <summary>
''' Adds a supplier or non creditor, or edits or views one. The constructors show the form.
''' </summary>
Public Class frmSupplierAdd

    ''' <summary>
    ''' Raised only after a successful save, just before the form closes, so listeners can refresh
    ''' their lists.
    ''' </summary>
    Public Event UpdateGrid()

    ''' <summary>
    ''' Built by whichever constructor ran; btnOK copies the control values into it and saves it.
    ''' </summary>
    Private objSupplier As clsSupplier
    ''' <summary>
    ''' True only when the code constructor is called with bView False; it selects SaveEdit over
    ''' Save and skips the duplicate check. In add mode it stays False by default.
    ''' </summary>
    Private bEdit As Boolean
    Private bView As Boolean

#Region "Constructors"
    ''' <summary>
    ''' Add mode. Starts a blank supplier and sets CorN to "N" for the non creditor type and to "C"
    ''' for any other type.
    ''' </summary>
    Public Sub New(ByVal iType As enumSUPPLIERTYPE)
        InitializeComponent()
        objSupplier = New clsSupplier
        If iType = enumSUPPLIERTYPE.enumSUPPLIERTYPE_NONCREDITOR Then
            objSupplier.CorN = "N"
            Me.Text = "Add Non Creditor"
        Else
            objSupplier.CorN = "C"
            Me.Text = "Add Supplier"
        End If
        Me.Show()
    End Sub

    ''' <summary>
    ''' Edit or view mode. The form is shown before the supplier is loaded by its code and the
    ''' controls are filled.
    ''' </summary>
    Public Sub New(ByVal sCode As String, ByVal bView As Boolean)
        InitializeComponent()
        ' bEdit and bView are always opposites here, so this constructor never leaves the form in
        ' add mode.
        Me.bEdit = Not bView
        Me.bView = bView
        Me.Show()
        objSupplier = New clsSupplier(sCode)
        With objSupplier
            txtCode.Text = .Code
            txtName.Text = .Name
            txtAddress1.Text = .Address1
            txtAddress2.Text = .Address2
            txtAddress3.Text = .Address3
            txtAddress4.Text = .Address4
            txtPhone.Text = .Phone
            txtFax.Text = .Fax
            txtContact.Text = .Contact
            txtTaxRef.Text = .TaxRef
            lupService.Value = .ServiceCode
            lupVatCode.Value = .sVatCode
            lupAnalysis.Value = .sAnalysisCode
        End With
        ' The code is the key, so it is never changed here.
        txtCode.Enabled = False
        If bView Then
            Me.Text = "Supplier " & sCode & " (View)"
            LockControls()
        Else
            Me.Text = "Supplier " & sCode & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    ''' <summary>
    ''' Disables each top-level control except Cancel; controls inside a disabled container are
    ''' disabled with it. OK is hidden, so nothing can be saved in view mode.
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

        ' Checks run in order: code, name, then uniqueness. Each failure focuses the field and
        ' leaves the form open.
        If txtCode.Text.Trim = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the supplier code")
            txtCode.Focus()
            Exit Sub
        End If
        If txtName.Text.Trim = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the supplier name")
            txtName.Focus()
            Exit Sub
        End If
        ' Uniqueness is checked only when adding, because in edit mode the code box is disabled
        ' and keeps the stored code.
        If Not bEdit AndAlso Not DataAccess.dbCheckSupplierCodeUnique(txtCode.Text.Trim) Then
            clsMessage.ShowWarning("Duplicate code", "The supplier code " & txtCode.Text.Trim & " already exists")
            txtCode.Focus()
            Exit Sub
        End If

        With objSupplier
            .Code = txtCode.Text.Trim
            .Name = txtName.Text.Trim
            ' Only the code and name are trimmed; the other text fields are stored exactly as
            ' typed.
            .Address1 = txtAddress1.Text
            .Address2 = txtAddress2.Text
            .Address3 = txtAddress3.Text
            .Address4 = txtAddress4.Text
            .Phone = txtPhone.Text
            .Fax = txtFax.Text
            .Contact = txtContact.Text
            .TaxRef = txtTaxRef.Text
            .ServiceCode = lupService.Value
            .sVatCode = lupVatCode.Value
            .sAnalysisCode = lupAnalysis.Value
        End With

        Dim bResult As Boolean
        If bEdit Then
            bResult = objSupplier.SaveEdit()
        Else
            bResult = objSupplier.Save()
        End If

        ' On failure the form stays open with the entered values, so the user can try again.
        If bResult Then
            clsMessage.ShowInfo("Action successful", "The supplier was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The supplier was not saved successfully")
        End If
    End Sub
#End Region

End Class
