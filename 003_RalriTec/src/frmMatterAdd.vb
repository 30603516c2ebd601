''' <summary>
''' Adds, edits or shows one matter. The caller creates the form and then calls LoadForAdd(sClient),
''' LoadForEdit(sMatterNo) or LoadForView(sMatterNo), which show it. A saved matter is passed back
''' through UpdateGrid. A new matter left without a number gets the next one from spMatterAdd.
''' </summary>
Public Class frmMatterAdd

    Public Event UpdateGrid(ByVal sMatterNo As String)

    Private miFormMode As Enums.enumFORMMODE
    Private mobjfrmExtraDetailAddEdit As frmExtraDetailAddEdit

#Region "Load"

    ''' <summary>
    ''' Opens an empty matter for client sClient.
    ''' </summary>
    Public Function LoadForAdd(ByVal sClient As String) As Boolean
        Dim sClientName As String = Nothing

        If sClient = vbNullString OrElse Not DataAccess.dbValidateClient(sClient, sClientName) Then
            clsMessage.ShowWarning("Invalid Client", "A client must be selected before a matter is added")
            Return False
        End If

        miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD
        Me.Text = "Add Matter"
        txtClient.Text = sClient
        lblClientName.Text = sClientName
        dteCreate.Value = Date.Today
        btnExtraDetails.Enabled = False
        Me.Show()
        txtMatterNo.Select()
        Return True
    End Function

    ''' <summary>
    ''' Opens matter sMatterNo for editing; its number and client cannot be changed here.
    ''' </summary>
    Public Function LoadForEdit(ByVal sMatterNo As String) As Boolean
        miFormMode = Enums.enumFORMMODE.enumFORMMODE_EDIT
        Me.Text = "Edit Matter"
        Dim objMatter As clsMatter = LoadMatter(sMatterNo)
        If objMatter Is Nothing Then Return False
        Me.Show()
        ShowMatter(objMatter)
        txtDescription.Select()
        Return True
    End Function

    ''' <summary>
    ''' Shows matter sMatterNo without letting it be changed.
    ''' </summary>
    Public Function LoadForView(ByVal sMatterNo As String) As Boolean
        miFormMode = Enums.enumFORMMODE.enumFORMMODE_VIEW
        Me.Text = "View Matter"
        Dim objMatter As clsMatter = LoadMatter(sMatterNo)
        If objMatter Is Nothing Then Return False
        Me.Show()
        ShowMatter(objMatter)
        ' Locks the controls beside txtMatterNo, i.e. every entry control of the form.
        DisableForView(txtMatterNo)
        btnOK.Visible = False
        btnCancel.Text = "Close"
        Return True
    End Function

    ''' <summary>
    ''' The matter sMatterNo, or Nothing (with a warning) when there is no such matter.
    ''' </summary>
    Private Function LoadMatter(ByVal sMatterNo As String) As clsMatter
        Dim objMatter As New clsMatter
        Dim sClient As String = Nothing

        ' spMatterLoad succeeds even for an unknown number, so the number is checked first.
        If sMatterNo = vbNullString OrElse Not DataAccess.dbValidateMatter(sMatterNo, sClient) Then
            clsMessage.ShowWarning("Invalid Matter", "The matter code entered is not valid")
            Return Nothing
        End If
        objMatter.Load(sMatterNo)
        Return objMatter
    End Function

    ''' <summary>
    ''' Fills the form from objMatter; the form must be shown, as the lookups fill their lists when
    ''' they load.
    ''' </summary>
    Private Sub ShowMatter(ByVal objMatter As clsMatter)
        Dim sClientName As String = Nothing

        txtClient.Text = objMatter.sAccountNo
        If DataAccess.dbValidateClient(objMatter.sAccountNo, sClientName) Then lblClientName.Text = sClientName
        txtMatterNo.Text = objMatter.sMatterNo
        txtMatterNo.ReadOnly = True
        txtDescription.Text = objMatter.sDescription
        txtOurRef.Text = objMatter.sOurRef
        txtYourRef.Text = objMatter.sYourref
        lupMatterType.Value = objMatter.sType
        lupMatterSubType.Value = objMatter.sSubType
        lupStaff.Value = objMatter.sStaff
        lupCurrent1.Value = objMatter.sCurrent1
        lupCurrent2.Value = objMatter.sCurrent2
        lupDeposit1.Value = objMatter.sDeposit1
        lupDeposit2.Value = objMatter.sDeposit2
        If objMatter.dCreate > dteCreate.MinDate Then dteCreate.Value = objMatter.dCreate
        txtComments.Text = objMatter.sComments
        btnExtraDetails.Enabled = DataAccess.dbGetSettingBoolean("EXTRADETAILS")
    End Sub

#End Region

#Region "Buttons"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim objMatter As New clsMatter
        Dim bOK As Boolean
        Dim sClient As String = Nothing

        If txtDescription.Text.Trim = vbNullString Then
            clsMessage.ShowWarning("Invalid description", "Description must be specified")
            txtDescription.Focus()
            Exit Sub
        End If
        If miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD AndAlso txtMatterNo.Text.Trim <> vbNullString _
            AndAlso DataAccess.dbValidateMatter(txtMatterNo.Text.Trim, sClient) Then
            clsMessage.ShowWarning("Invalid matter code", "The matter code " & txtMatterNo.Text.Trim & " is already in use")
            txtMatterNo.Focus()
            Exit Sub
        End If

        objMatter.sAccountNo = txtClient.Text
        ' An empty number is sent as Nothing, so spMatterAdd gives the matter the next number.
        objMatter.sMatterNo = IIf(txtMatterNo.Text.Trim = vbNullString, Nothing, txtMatterNo.Text.Trim)
        objMatter.sDescription = txtDescription.Text
        objMatter.sOurRef = txtOurRef.Text
        objMatter.sYourref = txtYourRef.Text
        objMatter.sType = lupMatterType.Value
        objMatter.sSubType = lupMatterSubType.Value
        objMatter.sStaff = lupStaff.Value
        objMatter.sCurrent1 = lupCurrent1.Value
        objMatter.sCurrent2 = lupCurrent2.Value
        objMatter.sDeposit1 = lupDeposit1.Value
        objMatter.sDeposit2 = lupDeposit2.Value
        objMatter.dCreate = dteCreate.Value.Date
        objMatter.sComments = txtComments.Text

        Try
            If miFormMode = Enums.enumFORMMODE.enumFORMMODE_ADD Then
                bOK = objMatter.Add()
            Else
                bOK = objMatter.Edit()
            End If
        Catch ex As Exception
            LogError(ex)
        End Try

        If bOK Then
            clsMessage.ShowInfo("Action successful", "Matter " & objMatter.sMatterNo & " was saved successfully")
            RaiseEvent UpdateGrid(objMatter.sMatterNo)
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not completed successfully")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnExtraDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtraDetails.Click
        mobjfrmExtraDetailAddEdit = New frmExtraDetailAddEdit(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_MATTER, txtMatterNo.Text)
    End Sub

#End Region

End Class
