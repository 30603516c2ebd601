''' <summary>
''' Adds a nominal account, or edits or views one. The constructors show the form.
''' </summary>
Public Class frmNominalAdd

    Public Event UpdateGrid()

    ''' <summary>
    ''' The add constructor leaves bEdit and bView False. The other constructor sets exactly one of
    ''' them.
    ''' </summary>
    Private objNominal As clsNominal
    Private bEdit As Boolean
    Private bView As Boolean

#Region "Constructors"
    Public Sub New()
        InitializeComponent()
        objNominal = New clsNominal
        Me.Text = "Add Nominal Account"
        Me.Show()
    End Sub

    ''' <summary>
    ''' The form is shown before the account is loaded by its code. bEdit is the opposite of bView,
    ''' so this constructor always opens either an edit or a view.
    ''' </summary>
    Public Sub New(ByVal sCode As String, ByVal bView As Boolean)
        InitializeComponent()
        Me.bEdit = Not bView
        Me.bView = bView
        Me.Show()
        objNominal = New clsNominal(sCode)
        txtCode.Text = objNominal.sCode
        txtDescription.Text = objNominal.sDescription
        lupCategory.Value = objNominal.sCategory
        lupFeeEarner.Value = objNominal.sFeeEarner
        ' The code is the key, so it is never changed here.
        txtCode.Enabled = False
        If bView Then
            Me.Text = "Nominal Account " & sCode & " (View)"
            LockControls()
        Else
            Me.Text = "Nominal Account " & sCode & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    ''' <summary>
    ''' Only direct children of the form are disabled, apart from Cancel. OK is hidden, so a viewed
    ''' account has no path to a save.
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

        If txtCode.Text.Trim = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the nominal code")
            txtCode.Focus()
            Exit Sub
        End If
        If txtDescription.Text.Trim = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the description of the nominal code")
            txtDescription.Focus()
            Exit Sub
        End If
        ' Uniqueness is only checked when adding. An edit keeps its code because txtCode is
        ' disabled.
        If Not bEdit AndAlso Not DataAccess.dbCheckNominalCodeUnique(txtCode.Text.Trim) Then
            clsMessage.ShowWarning("Duplicate code", "The nominal code " & txtCode.Text.Trim & " already exists")
            txtCode.Focus()
            Exit Sub
        End If

        ' Code and description are trimmed before storing, so " 4000 " is saved as "4000", the
        ' same value the uniqueness check used.
        With objNominal
            .sCode = txtCode.Text.Trim
            .sDescription = txtDescription.Text.Trim
            .sCategory = lupCategory.Value
            .sFeeEarner = lupFeeEarner.Value
        End With

        Dim bResult As Boolean
        ' SaveEdit is used for an edit and Save for a new account. A False result keeps the form
        ' open for another try.
        If bEdit Then
            bResult = objNominal.SaveEdit()
        Else
            bResult = objNominal.Save()
        End If

        If bResult Then
            clsMessage.ShowInfo("Action successful", "The nominal code was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The nominal code was not saved successfully")
        End If
    End Sub
#End Region

End Class
