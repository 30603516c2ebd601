''' <summary>
''' Pairs a code with a description, both set by the constructor and exposed as read-write
''' properties over private fields. Because they are properties rather than fields, they can be
''' named as value and display members for property-based list binding.
''' </summary>
Public Class clsComboListItem
    Private psCode As String
    Private psDescription As String

    Public Sub New(ByVal sCode As String, ByVal sDescription As String)
        Code = sCode
        Description = sDescription
    End Sub

    Public Property Code() As String
        Get
            Return Me.psCode
        End Get
        Set(ByVal value As String)
            Me.psCode = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.psDescription
        End Get
        Set(ByVal value As String)
            Me.psDescription = value
        End Set
    End Property

End Class
