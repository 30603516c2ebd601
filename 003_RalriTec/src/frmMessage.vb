''' <summary>
''' Shows a modal message box whose icon and button panel depend on the message type. The
''' constructor builds the controls, applies the type through the MessageType setter, fills in the
''' title and text, and then calls ShowDialog itself, so constructing the form blocks until the user
''' presses a button. Each button handler sets DialogResult and hides the form. The caller reads the
''' returned instance's DialogResult: OK for btnOK or btnYes, Cancel for btnNo.
''' </summary>
Public Class frmMessage

    Enum enumMESSAGETYPE
        enumMESSAGETYPE_INFO = 1
        enumMESSAGETYPE_SYSTEMERROR = 2
        enumMESSAGETYPE_ERROR = 3
        enumMESSAGETYPE_FATALERROR = 4
        enumMESSAGETYPE_WARNING = 5

        enumMESSAGETYPE_QUESTION = 6
        enumMESSAGETYPE_DELETE = 7
    End Enum


    Private objfrmfade As frmfade

    Public Property MessageType() As enumMESSAGETYPE

        Get

        End Get

        Set(ByVal value As enumMESSAGETYPE)
            ' Each case only makes its icon and panel visible and never hides the others, so the
            ' chosen look depends on all of them starting hidden.
            Select Case value

                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_FATALERROR
                    picfatalerror.Visible = True
                    pnlOKbuttons.Visible = True

                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_ERROR
                    picError.Visible = True
                    pnlOKbuttons.Visible = True

                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_SYSTEMERROR
                    picError.Visible = True
                    pnlOKbuttons.Visible = True


                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_INFO
                    picinfo.Visible = True
                    pnlOKbuttons.Visible = True
                    ' Escape presses btnOK, so dismissing an info message with Escape still
                    ' returns OK.
                    Me.CancelButton = btnOK
                    btnOK.Focus()
                    btnNo.TabIndex = 0
                    btnOK.TabIndex = 1

                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_WARNING
                    picWarning.Visible = True
                    pnlOKbuttons.Visible = True

                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_QUESTION
                    picQuestion.Visible = True
                    pnlOKCancButtons.Visible = True

                ' Escape and the first tab stop go to btnNo, so dismissing a delete prompt with
                ' Escape returns Cancel instead of confirming.
                Case frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_DELETE
                    picQuestion.Visible = True
                    pnlOKCancButtons.Visible = True
                    btnNo.Focus()
                    Me.CancelButton = btnNo
                    btnNo.TabIndex = 0
                    btnOK.TabIndex = 1

            End Select

        End Set

    End Property


    Public Sub New(ByVal iMessageType As enumMESSAGETYPE, ByVal sTitle As String, ByVal sMsg As String)
        MyBase.New()


        InitializeComponent()
        ' The type is applied after InitializeComponent because the setter touches the
        ' designer-created controls.
        MessageType = iMessageType
        lblTitle.Text = sTitle
        lblMsg.Text = sMsg

        ' The constructor does not return until a button handler ends the modal loop.
        Me.ShowDialog()
    End Sub


    Private Sub frmMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Yes returns the same OK result as btnOK, so callers cannot tell the two apart.
    ''' </summary>
    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()

    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()

    End Sub
End Class
