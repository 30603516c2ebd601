''' <summary>
''' Adds, edits or shows one client. The caller creates the form and then calls LoadForm (add),
''' LoadForm(sAccountNo) (edit) or LoadFormForView(sAccountNo) (view), which show it. A saved client
''' is passed back through UpdateGrid.
''' </summary>
Public Class frmClientAdd

    Public Event UpdateGrid(ByVal sAccountNo As String)

    Private miFormMode As Enums.enumFORMMODE
    Private mobjfrmClientAddress As frmClientAddress
    Private mobjfrmExtraDetailAddEdit As frmExtraDetailAddEdit

#Region "Load"

    ''' <summary>
    ''' Opens an empty form for a new client.
    ''' </summary>
    Public Function LoadForm() As Boolean
        miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD
        Me.Text = "Add Client"
        dteTakeOn.Value = Date.Today
        btnAddresses.Enabled = False
        btnExtraDetails.Enabled = False
        Me.Show()
        txtAccountNo.Select()
        Return True
    End Function

    ''' <summary>
    ''' Opens client sAccountNo for editing; the code itself cannot be changed.
    ''' </summary>
    Public Function LoadForm(ByVal sAccountNo As String) As Boolean
        miFormMode = Enums.enumFORMMODE.enumFORMMODE_EDIT
        Me.Text = "Edit Client"
        Dim objClient As clsClient = LoadClient(sAccountNo)
        If objClient Is Nothing Then Return False
        Me.Show()
        ShowClient(objClient)
        txtAccountNo.ReadOnly = True
        txtSurname.Select()
        Return True
    End Function

    ''' <summary>
    ''' Shows client sAccountNo without letting it be changed.
    ''' </summary>
    Public Function LoadFormForView(ByVal sAccountNo As String) As Boolean
        miFormMode = Enums.enumFORMMODE.enumFORMMODE_VIEW
        Me.Text = "View Client"
        Dim objClient As clsClient = LoadClient(sAccountNo)
        If objClient Is Nothing Then Return False
        Me.Show()
        ShowClient(objClient)
        ' Locks the controls beside txtAccountNo, i.e. every entry control of the form.
        DisableForView(txtAccountNo)
        btnOK.Visible = False
        btnCancel.Text = "Close"
        Return True
    End Function

    ''' <summary>
    ''' The client sAccountNo, or Nothing (with a warning) when there is no such client.
    ''' </summary>
    Private Function LoadClient(ByVal sAccountNo As String) As clsClient
        Dim objClient As New clsClient

        If sAccountNo = vbNullString OrElse Not objClient.Load(sAccountNo) Then
            clsMessage.ShowWarning("Invalid Client", "The client code entered is not valid")
            Return Nothing
        End If
        Return objClient
    End Function

    ''' <summary>
    ''' Fills the form from objClient; the form must be shown, as the lookups fill their lists when
    ''' they load.
    ''' </summary>
    Private Sub ShowClient(ByVal objClient As clsClient)
        txtAccountNo.Text = objClient.sAccountNo
        txtSurname.Text = objClient.sSurname
        txtForename.Text = objClient.sForename
        txtContact.Text = objClient.sContact
        txtAddress1.Text = objClient.sAddress1
        txtAddress2.Text = objClient.sAddress2
        txtAddress3.Text = objClient.sAddress3
        txtAddress4.Text = objClient.sAddress4
        txtPhoneH.Text = objClient.sPhoneH
        txtPhoneW.Text = objClient.sPhoneW
        txtPhoneM.Text = objClient.sPhoneM
        txtFax.Text = objClient.sFax
        txtEmail.Text = objClient.sEmail
        lupFeeEarner.Value = objClient.sFeeEarner
        lupClientType.Value = objClient.sClientType
        If objClient.dTakeOn > dteTakeOn.MinDate Then dteTakeOn.Value = objClient.dTakeOn
        txtComments.Text = objClient.sComments
        btnExtraDetails.Enabled = DataAccess.dbGetSettingBoolean("EXTRADETAILS")
    End Sub

#End Region

#Region "Buttons"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim objClient As New clsClient
        Dim bOK As Boolean

        If txtAccountNo.Text.Trim = vbNullString Then
            clsMessage.ShowWarning("Invalid client code", "Client code must be specified")
            txtAccountNo.Focus()
            Exit Sub
        End If
        If txtSurname.Text.Trim = vbNullString Then
            clsMessage.ShowWarning("Invalid surname", "Surname must be specified")
            txtSurname.Focus()
            Exit Sub
        End If
        If miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD AndAlso Not DataAccess.dbCheckClientCodeUnique(txtAccountNo.Text.Trim) Then
            clsMessage.ShowWarning("Invalid client code", "The client code " & txtAccountNo.Text.Trim & " is already in use")
            txtAccountNo.Focus()
            Exit Sub
        End If

        objClient.sAccountNo = txtAccountNo.Text.Trim
        objClient.sSurname = txtSurname.Text
        objClient.sForename = txtForename.Text
        objClient.sContact = txtContact.Text
        objClient.sAddress1 = txtAddress1.Text
        objClient.sAddress2 = txtAddress2.Text
        objClient.sAddress3 = txtAddress3.Text
        objClient.sAddress4 = txtAddress4.Text
        objClient.sPhoneH = txtPhoneH.Text
        objClient.sPhoneW = txtPhoneW.Text
        objClient.sPhoneM = txtPhoneM.Text
        objClient.sFax = txtFax.Text
        objClient.sEmail = txtEmail.Text
        objClient.sFeeEarner = lupFeeEarner.Value
        objClient.sClientType = lupClientType.Value
        objClient.dTakeOn = dteTakeOn.Value.Date
        objClient.sComments = txtComments.Text

        Try
            If miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD Then
                bOK = objClient.Add()
            Else
                bOK = objClient.Edit()
            End If
        Catch ex As Exception
            LogError(ex)
        End Try

        If bOK Then
            clsMessage.ShowInfo("Action successful", "Client was saved successfully")
            RaiseEvent UpdateGrid(objClient.sAccountNo)
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not completed successfully")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The alternative addresses held for clients (frmClientAddress).
    ''' </summary>
    Private Sub btnAddresses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddresses.Click
        mobjfrmClientAddress = New frmClientAddress
    End Sub

    Private Sub btnExtraDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtraDetails.Click
        mobjfrmExtraDetailAddEdit = New frmExtraDetailAddEdit(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT, txtAccountNo.Text)
    End Sub

#End Region

End Class
