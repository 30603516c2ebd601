''' <summary>
''' Adds one proforma bill: the direct billing form in proforma mode. The constructor shows the
''' form.
''' </summary>
Public Class frmProformaBillingAdd
    Inherits frmDirectBillngAdd

    Public Sub New()
        MyBase.New(True)
    End Sub

End Class
