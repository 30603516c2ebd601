''' <summary>
''' Holds one extra field for a client and matter: a caption and its text value. Each property reads
''' and writes its private field directly, with no checks or conversion, so empty or Nothing values
''' pass through unchanged.
''' </summary>
Public Class clsExtraField

#Region "Properties"
    Private psClient As String
    Private psMatter As String
    Private psCaption As String
    Private psValue As String
#End Region

#Region "Methods"

#Region "Properties"
    Public Property sClient() As String
        Get
            Return psClient
        End Get
        Set(ByVal value As String)
            psClient = value
        End Set
    End Property

    Public Property sMatter() As String
        Get
            Return psMatter
        End Get
        Set(ByVal value As String)
            psMatter = value
        End Set
    End Property


    Public Property sCaption() As String
        Get
            Return psCaption
        End Get
        Set(ByVal value As String)
            psCaption = value
        End Set
    End Property


    Public Property sValue() As String
        Get
            Return psValue
        End Get
        Set(ByVal value As String)
            psValue = value
        End Set
    End Property
#End Region

#End Region
End Class
