''' <summary>
''' The practice's own name, address and VAT number, as shown and saved on the registration form.
''' </summary>
Public Class clsPracticeDetails

#Region "Variables"

    Public sName As String
    Public sAddress1 As String
    Public sAddress2 As String
    Public sAddress3 As String
    Public sAddress4 As String
    Public sVatNo As String
    Public sSuppPaid As String

#End Region

#Region "Methods"

    Public Sub New()

    End Sub

    Public Function Load() As Boolean
        Return dbPracticeDetailsLoad(Me)
    End Function

    Public Function Save() As Boolean
        Return dbPracticeDetailsSave(Me)
    End Function

#End Region

End Class
