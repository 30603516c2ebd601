''' <summary>
''' Holds one currency's code, name, foreign and local values, three flags and symbol, and moves it
''' to and from storage through DataAccess. Each property only reads and writes a public p-prefixed
''' field, so assigning either the property or the field changes the same value. The one-argument
''' constructor sets Code and then fills the rest through Load, while the eight-argument constructor
''' only copies its arguments and touches no storage. Save and SaveEdit pass the whole object to the
''' add and edit routines and return their Boolean results.
''' </summary>
Public Class clsCurrency
    Public pCode As String
    Public pName As String
    Public pForeignValue As Double
    Public pLocalValue As Double
    Public pFixed As Boolean
    Public pBase As Boolean
    Public pEuro As Boolean
    Public pSymbol As String

    Public Property Code() As String
        Get
            Code = pCode
        End Get
        Set(ByVal value As String)
            pCode = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Name = pName
        End Get
        Set(ByVal value As String)
            pName = value
        End Set
    End Property

    Public Property ForeignValue() As Double
        Get
            ForeignValue = pForeignValue
        End Get
        Set(ByVal Value As Double)
            pForeignValue = Value
        End Set
    End Property

    Public Property LocalValue() As Double
        Get
            LocalValue = pLocalValue
        End Get
        Set(ByVal value As Double)
            pLocalValue = value
        End Set
    End Property

    Public Property Fixed() As Boolean
        Get
            Fixed = pFixed
        End Get
        Set(ByVal Value As Boolean)
            pFixed = Value
        End Set
    End Property

    Public Property Base() As Boolean
        Get
            Base = pBase
        End Get
        Set(ByVal value As Boolean)
            pBase = value
        End Set
    End Property

    Public Property Euro() As Boolean
        Get
            Euro = pEuro
        End Get
        Set(ByVal value As Boolean)
            pEuro = value
        End Set
    End Property

    Public Property Symbol() As String
        Get
            Symbol = pSymbol
        End Get
        Set(ByVal value As String)
            pSymbol = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves every field at its default (Nothing, 0 or False), for callers that set properties
    ''' before calling Save.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Code must be set before Load runs, because DataAccess.dbCurrencyLoad receives this object.
    ''' Load's result stays in a local variable, so a caller that needs that result must call Load
    ''' itself.
    ''' </summary>
    Public Sub New(ByVal sCode As String)
        Code = sCode

        Dim bResult As Boolean = Load()
    End Sub

    Public Sub New(ByVal sCode As String, ByVal sName As String, ByVal fForeignValue As Double, ByVal fLocalValue As Double, ByVal bFixed As Boolean, ByVal bBase As Boolean, ByVal bEuro As Boolean, ByVal sSymbol As String)
        Code = sCode
        Name = sName
        ForeignValue = fForeignValue
        LocalValue = fLocalValue
        Fixed = bFixed
        Base = bBase
        Euro = bEuro
        Symbol = sSymbol
    End Sub

    Function Save() As Boolean
        Return (DataAccess.dbCurrencyAdd(Me))
    End Function

    Function SaveEdit() As Boolean
        Return (DataAccess.dbCurrencyEdit(Me))
    End Function

    Function Load() As Boolean
        Return (DataAccess.dbCurrencyLoad(Me))
    End Function

End Class
