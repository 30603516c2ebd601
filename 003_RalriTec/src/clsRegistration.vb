Imports System.Text
Imports System.Xml

Public Class clsRegistration

    ''' <summary>
    ''' Fixed text mixed into the second hash pass of HashCalc; changing it makes every saved sHash
    ''' fail IsHashValid.
    ''' </summary>
    Const constKEY As String = "YOUR_REGISTRATION_KEY"

#Region "Variables"
    Private bLoaded As Boolean
    Public lID As Long
    Public sPracticeName As String
    Public sAddress1 As String
    Public sAddress2 As String
    Public sAddress3 As String
    Public sAddress4 As String
    Public sVatNo As String
    Public sPhone As String
    Public sFax As String
    Public sEmail As String
    Private piStatus As Integer
    Public sPrincipleUser As String
    Public iNumPCs As Integer
    Public sUserSetup As String
    Public sClientOS As String
    Public sServerOS As String
    ''' <summary>
    ''' Set by Save and checked by IsHashValid; it covers only lID, sPracticeName and iStatus, so
    ''' address, contact and PC-count fields can change without affecting validity.
    ''' </summary>
    Public sHash As String
#End Region 'Variables

#Region "Public Enumerations"
    ''' <summary>
    ''' Declaration order gives NORMAL the value 0 and DISABLED the value 1; that number enters
    ''' HashCalc, so reordering the members breaks every saved hash.
    ''' </summary>
    Public Enum enumREGISTRATIONSTATUS
        enumREGISTRATIONSTATUS_NORMAL
        enumREGISTRATIONSTATUS_DISABLED
    End Enum
#End Region 'Public Enumerations

#Region "Constructors"
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Errors from reading the file propagate out of the constructor, while a False result from
    ''' DeSerialize is ignored.
    ''' </summary>
    Public Sub New(ByVal sFilePath)
        LoadFromFile(sFilePath)
    End Sub
#End Region 'Constructors

#Region "Load Functions"
    ''' <summary>
    ''' The data layer's result goes into bLoaded; the function itself returns True in every case.
    ''' </summary>
    Public Function Load() As Boolean
        bLoaded = DataAccess.dbRegistrationLoad(Me)
        Return True
    End Function

    ''' <summary>
    ''' A missing file or malformed XML throws here rather than returning False; only a well-formed
    ''' document reaches DeSerialize.
    ''' </summary>
    Public Function LoadFromFile(ByVal sFilePath As String) As Boolean
        Dim xmlDOC As New XmlDocument
        Call xmlDOC.Load(sFilePath)
        Return DeSerialize(xmlDOC)
    End Function
#End Region 'Load Functions

#Region "Save Functions"
    Public Function Save() As Boolean
        ' The hash is recomputed just before persisting so the stored record passes IsHashValid
        ' when it is read back.
        sHash = HashCalc
        Return DataAccess.dbRegistrationSave(Me)
    End Function
#End Region 'Save Functions

#Region "Properties"
    ''' <summary>
    ''' The hash is checked first, so a record whose signature does not match is invalid whatever
    ''' its status.
    ''' </summary>
    Public ReadOnly Property IsValid() As Boolean
        Get
            If Not IsHashValid() Then Return False
            If iStatus = enumREGISTRATIONSTATUS.enumREGISTRATIONSTATUS_DISABLED Then Return False
            Return True
        End Get
    End Property

    Public ReadOnly Property IsHashValid() As Boolean
        Get
            ' An empty or Nothing sHash never equals the 40-character computed value.
            If sHash = HashCalc() Then Return True
            Return False
        End Get
    End Property

    Public ReadOnly Property HashCalc() As String
        Get
            Dim cryp As New System.Security.Cryptography.SHA1CryptoServiceProvider
            Dim asen As New System.Text.ASCIIEncoding
            Dim byteSource As Byte()
            Dim byteHash As Byte()
            Dim hash As String
            ' The enum joins as its number, so ID 42, name Smith and NORMAL give "42.Smith.0.";
            ' ASCII encoding turns non-ASCII characters into '?', so names that differ only in
            ' such characters hash alike.
            Dim resultSource As String = lID & "." & sPracticeName & "." & iStatus & "."

            byteSource = asen.GetBytes(resultSource) 'make byte string from source string to calculate hash
            byteHash = cryp.ComputeHash(byteSource) 'calculate hash over byte source resultSource

            hash = ""
            For Each b As Byte In byteHash
                ' Padding turns a byte of 10 into "0a" rather than "a", so the 20 SHA-1 bytes
                ' always make 40 lower-case characters.
                hash += Convert.ToString(b, 16).PadLeft(2, "0"c)
            Next

            ' Hashing the first hex digest plus constKEY makes the result depend on the key as
            ' well as on the three fields.
            byteSource = asen.GetBytes(hash & "." & constKEY) 'make byte string from source string to calculate hash
            byteHash = cryp.ComputeHash(byteSource) 'calculate hash over byte source resultSource

            Dim resultHash As String = ""
            For Each b As Byte In byteHash
                resultHash += Convert.ToString(b, 16).PadLeft(2, "0"c)
            Next

            Return resultHash
        End Get
    End Property
#End Region 'Properties

#Region "XML Functions"
    ''' <summary>
    ''' XmlSerializer writes the public fields and the read/write iStatus under a root element named
    ''' clsRegistration, which is the shape DeSerialize reads back.
    ''' </summary>
    Public Function Serialize() As String
        Dim doc As XmlDocument
        Dim x As System.Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(Me.GetType)
        Dim textWriter As New System.IO.StringWriter
        doc = New XmlDocument
        x.Serialize(textWriter, Me)
        doc.LoadXml(textWriter.ToString)

        Return textWriter.ToString
    End Function

    ''' <summary>
    ''' Values are read into locals and reach the object only at the end; a missing lID element
    ''' raises on the null node, the outer Catch returns False, and the object stays unchanged.
    ''' </summary>
    Public Function DeSerialize(ByRef objXMLDoc As XmlDocument) As Boolean
        Dim intNumPCs As Integer
        Dim lID As Long
        Dim sAddress1 As String
        Dim sAddress2 As String
        Dim sAddress3 As String
        Dim sAddress4 As String
        Dim sClientOS As String
        Dim sEmail As String
        Dim sFax As String
        Dim sHash As String
        Dim sPhone As String
        Dim sPracticeName As String
        Dim sPrincipleUser As String
        Dim sServerOS As String
        Dim sUserSetup As String

        Try

            ' Val reads leading digits, so "42abc" gives 42 and empty text gives 0.
            lID = Val(objXMLDoc.SelectSingleNode("/clsRegistration/lID").InnerText)
            ' Every element after lID is optional; a missing one leaves its local as Nothing, or 0
            ' for the PC count, and that value then overwrites the field.
            Try : sPracticeName = objXMLDoc.SelectSingleNode("/clsRegistration/sPracticeName").InnerText : Catch ex As Exception : End Try
            Try : sAddress1 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress1").InnerText : Catch ex As Exception : End Try
            Try : sAddress2 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress2").InnerText : Catch ex As Exception : End Try
            Try : sAddress3 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress3").InnerText : Catch ex As Exception : End Try
            Try : sAddress4 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress4").InnerText : Catch ex As Exception : End Try
            ' sVatNo has no local copy and is written straight into the field.
            Try : sVatNo = objXMLDoc.SelectSingleNode("/clsRegistration/sVatNo").InnerText : Catch ex As Exception : End Try
            Try : sHash = objXMLDoc.SelectSingleNode("/clsRegistration/sHash").InnerText : Catch ex As Exception : End Try
            Try : sPhone = objXMLDoc.SelectSingleNode("/clsRegistration/sPhone").InnerText : Catch ex As Exception : End Try
            Try : sFax = objXMLDoc.SelectSingleNode("/clsRegistration/sFax").InnerText : Catch ex As Exception : End Try
            Try : sEmail = objXMLDoc.SelectSingleNode("/clsRegistration/sEmail").InnerText : Catch ex As Exception : End Try
            Try : sPrincipleUser = objXMLDoc.SelectSingleNode("/clsRegistration/sPrincipleUser").InnerText : Catch ex As Exception : End Try
            Try : intNumPCs = Val(objXMLDoc.SelectSingleNode("/clsRegistration/iNumPCs").InnerText) : Catch ex As Exception : End Try
            Try : sUserSetup = objXMLDoc.SelectSingleNode("/clsRegistration/sUserSetup").InnerText : Catch ex As Exception : End Try
            Try : sClientOS = objXMLDoc.SelectSingleNode("/clsRegistration/sClientOS").InnerText : Catch ex As Exception : End Try
            Try : sServerOS = objXMLDoc.SelectSingleNode("/clsRegistration/sServerOS").InnerText : Catch ex As Exception : End Try

            ' Status is not read from the XML, so iStatus keeps its prior value (NORMAL on a new
            ' instance), and that value enters the hash check.
            Me.lID = lID
            Me.sPracticeName = sPracticeName
            Me.sAddress1 = sAddress1
            Me.sAddress2 = sAddress2
            Me.sAddress3 = sAddress3
            Me.sAddress4 = sAddress4
            Me.sHash = sHash
            Me.sPhone = sPhone
            Me.sFax = sFax
            Me.sEmail = sEmail
            Me.sPrincipleUser = sPrincipleUser
            Me.iNumPCs = intNumPCs
            Me.sUserSetup = sUserSetup
            Me.sClientOS = sClientOS
            Me.sServerOS = sServerOS

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
#End Region 'XML Functions

    Property iStatus() As enumREGISTRATIONSTATUS
        Get
            iStatus = piStatus
        End Get
        Set(ByVal value As enumREGISTRATIONSTATUS)
            piStatus = value
        End Set
    End Property

    Public ReadOnly Property sStatusDesc() As String
        Get
            ' Disabled is tested first; otherwise any positive ID reads as registered without a
            ' hash check, so this text can disagree with IsValid.
            If iStatus = enumREGISTRATIONSTATUS.enumREGISTRATIONSTATUS_DISABLED Then Return "INVALID"
            If Me.lID > 0 Then Return "REGISTERED"
            Return "**UNREGISTERED**"
        End Get
    End Property

End Class
