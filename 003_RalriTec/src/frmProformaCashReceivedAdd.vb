''' <summary>
''' Posts one proforma cash receipt: the cash received form in proforma mode, with the fees, VAT
''' and outlays the receipt pays. The constructor shows the form.
''' </summary>
Public Class frmProformaCashReceivedAdd
    Inherits frmCashReceivedAdd

    Public Sub New()
        MyBase.New(True)
    End Sub

End Class
