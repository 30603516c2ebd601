''' <summary>
''' Adds or edits one alternative address of a client (clsClientAddress). The constructor shows the
''' form; UpdateGrid tells frmClientAddress to refresh its list after a save.
''' </summary>
Public Class frmClientAddressAdd

    ''' <summary>
    ''' Raised only after a successful save.
    ''' </summary>
    Public Event UpdateGrid()

    ''' <summary>
    ''' Chooses between Add and Edit in btnOK_Click.
    ''' </summary>
    Private miFormMode As Enums.enumFORMMODE
    ''' <summary>
    ''' Stays 0 when adding; in edit mode it holds the ID of the address that was loaded.
    ''' </summary>
    Private mlID As Long

    Public Sub New(ByVal iFormMode As Enums.enumFORMMODE)
        ' Used for adding, where no ID is needed.
        Me.New(iFormMode, 0)
    End Sub

    ''' <summary>
    ''' lID is the address to edit (CLIENTADDRESS.ID); it is ignored when adding.
    ''' </summary>
    Public Sub New(ByVal iFormMode As Enums.enumFORMMODE, ByVal lID As Long)
        ' This call is required by the designer.
        InitializeComponent()

        miFormMode = iFormMode
        ' Only an edit loads anything; an add starts with empty fields.
        If miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD Then
            Me.Text = "Add Client Address"
        Else
            Dim objClientAddress As New clsClientAddress(lID)
            ' An empty account number after loading by lID is taken to mean there is no such
            ' address.
            If objClientAddress.sAccountNo = vbNullString Then
                clsMessage.ShowWarning("Invalid address", "Please select the address to edit")
                ' Leaving here skips Me.Show, so the form stays hidden and mlID keeps 0.
                Exit Sub
            End If
            Me.Text = "Edit Client Address"
            mlID = lID
            txtAccountNo.Text = objClientAddress.sAccountNo
            ' On an edit the address stays with its client.
            txtAccountNo.ReadOnly = True
            txtSurname.Text = objClientAddress.sSurname
            txtForename.Text = objClientAddress.sForename
            txtContact.Text = objClientAddress.sContact
            txtAddress1.Text = objClientAddress.sAddress1
            txtAddress2.Text = objClientAddress.sAddress2
            txtAddress3.Text = objClientAddress.sAddress3
            txtAddress4.Text = objClientAddress.sAddress4
            txtPhoneH.Text = objClientAddress.sPhoneH
            txtPhoneW.Text = objClientAddress.sPhoneW
            txtPhoneM.Text = objClientAddress.sPhoneM
            txtFax.Text = objClientAddress.sFax
            txtEmail.Text = objClientAddress.sEmail
        End If
        Me.Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim objClientAddress As New clsClientAddress
        ' Filled by dbValidateClient through its ByRef argument.
        Dim sClientName As String = Nothing
        Dim bOK As Boolean

        ' The Trim/empty test runs first, so a blank code never reaches the lookup; any code that
        ' is not a client stops the save.
        If txtAccountNo.Text.Trim = vbNullString OrElse Not DataAccess.dbValidateClient(txtAccountNo.Text.Trim, sClientName) Then
            clsMessage.ShowWarning("Invalid Client", "The client code entered is not valid")
            txtAccountNo.Focus()
            Exit Sub
        End If

        ' mlID is copied onto the new object, so Edit works on the loaded address's ID; when
        ' adding it is 0.
        objClientAddress.lID = mlID
        objClientAddress.sAccountNo = txtAccountNo.Text.Trim
        objClientAddress.sSurname = txtSurname.Text
        objClientAddress.sForename = txtForename.Text
        objClientAddress.sContact = txtContact.Text
        objClientAddress.sAddress1 = txtAddress1.Text
        objClientAddress.sAddress2 = txtAddress2.Text
        objClientAddress.sAddress3 = txtAddress3.Text
        objClientAddress.sAddress4 = txtAddress4.Text
        objClientAddress.sPhoneH = txtPhoneH.Text
        objClientAddress.sPhoneW = txtPhoneW.Text
        objClientAddress.sPhoneM = txtPhoneM.Text
        objClientAddress.sFax = txtFax.Text
        objClientAddress.sEmail = txtEmail.Text

        ' bOK starts as False, so an exception from Add or Edit is logged and then reported as a
        ' failed save.
        Try
            If miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD Then
                bOK = objClientAddress.Add()
            Else
                bOK = objClientAddress.Edit()
            End If
        Catch ex As Exception
            LogError(ex)
        End Try

        If bOK Then
            clsMessage.ShowInfo("Action successful", "Client address saved successfully")
            ' frmClientAddress refreshes its list through this event before the form closes.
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
