''' <summary>
''' A supplier (creditor, CorN "C") or a non creditor (CorN "N"). New(sCode) loads it.
''' </summary>
Public Class clsSupplier

#Region "Variables"
    ''' <summary>
    ''' Code is the key that Load, SaveEdit and Delete pass to DataAccess, so New(sCode) sets it
    ''' before calling Load.
    ''' </summary>
    Public Code As String
    Public Name As String
    Public Address1 As String
    Public Address2 As String
    Public Address3 As String
    Public Address4 As String
    Public Phone As String
    Public Fax As String
    Public Contact As String
    Public TaxRef As String
    Public ServiceCode As String
    Public CorN As String
    Public sVatCode As String
    Public sAnalysisCode As String
#End Region

#Region "Constructors"
    Sub New()

    End Sub

    ''' <summary>
    ''' Loads at once, with no way to see whether a supplier with this code was found.
    ''' </summary>
    Sub New(ByVal sCode As String)
        Me.Code = sCode
        Dim bLoad As Boolean = Me.Load
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Save adds a new supplier and SaveEdit updates an existing one; each passes the whole object
    ''' to DataAccess and returns its result.
    ''' </summary>
    Function Save() As Boolean
        Return DataAccess.dbSupplierAdd(Me)
    End Function

    Function SaveEdit() As Boolean
        Return DataAccess.dbSupplierEdit(Me)
    End Function

    Function Load() As Boolean
        Return DataAccess.dbSupplierLoad(Me)
    End Function

    Function Delete() As Boolean
        Return DataAccess.dbSupplierDelete(Me)
    End Function

    ''' <summary>
    ''' The address lines that are filled, joined on one line with ", ".
    ''' </summary>
    Function LongAddress() As String
        Dim sAddress As String = ""
        ' Address lines that are empty or Nothing are skipped, because VB's = treats Nothing as
        ' "".
        For Each sLine As String In New String() {Address1, Address2, Address3, Address4}
            If sLine <> "" Then
                ' The separator is added only once something is already in sAddress, so there is
                ' no leading comma: "1 High St", "", "Town", "" gives "1 High St, Town".
                sAddress += IIf(sAddress <> "", ", ", "") & sLine
            End If
        Next
        Return sAddress
    End Function
#End Region

End Class
