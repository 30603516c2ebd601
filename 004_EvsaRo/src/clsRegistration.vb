Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text
Imports System.Security


''' <summary>
''' Holds a practice's registration record, loaded from the database or from an XML file, and checks
''' it against a two-stage SHA-1 hash over its ID, practice name and status.
''' </summary>
Public Class clsRegistration
    ''' <summary>
    ''' Mixed into the second hashing stage; changing it makes every stored sHash fail IsHashValid.
    ''' </summary>
    Private Const constKEY As String = "REGISTRATION_HASH_KEY_PLACEHOLDER"
    ''' <summary>
    ''' Kept in piStatus; NORMAL is 0, so a new object is NORMAL until iStatus is set.
    ''' </summary>
    Public Enum enumREGISTRATIONSTATUS
        enumREGISTRATIONSTATUS_NORMAL
        enumREGISTRATIONSTATUS_DISABLED
    End Enum

    ''' <summary>
    ''' Receives the data-access result from Load, which itself always returns True.
    ''' </summary>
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
    ''' Must equal HashCalc for the record to be valid; Save refreshes it, while DeSerialize takes
    ''' it from the file as is.
    ''' </summary>
    Public sHash As String

    ''' <summary>
    ''' XmlSerializer in Serialize needs this parameterless constructor.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The untyped path goes to LoadFromFile and its result is discarded; a missing file or
    ''' malformed XML throws out of the constructor, since LoadFromFile catches nothing.
    ''' </summary>
    Public Sub New(sFilePath)
        Dim bResult As Boolean

        bResult = Me.LoadFromFile(sFilePath)


    End Sub

    Public Function Load() As Boolean
        Me.bLoaded = DataAccess.dbRegistrationLoad(Me)
        Return True

    End Function

    Public Function LoadFromFile(sFilePath As String) As Boolean
        Dim xmlrdr As Xml.XmlDocument

        xmlrdr = New Xml.XmlDocument
        ' With no resolver, the document does not fetch external DTDs or entities while loading.
        xmlrdr.XmlResolver = Nothing

        xmlrdr.Load(sFilePath)

        Return Me.DeSerialize(xmlrdr)

    End Function

    ''' <summary>
    ''' Recomputes the hash first so the stored value matches the current ID, name and status.
    ''' </summary>
    Public Function Save() As Boolean
        Me.sHash = Me.HashCalc
        Return DataAccess.dbRegistrationSave(Me)
    End Function

    ''' <summary>
    ''' A correct hash with DISABLED status still fails.
    ''' </summary>
    Public ReadOnly Property IsValid() As Boolean
        Get
            If Me.IsHashValid = False Then                                  'false
                Return False

            ElseIf Me.iStatus = enumREGISTRATIONSTATUS.enumREGISTRATIONSTATUS_DISABLED Then            'true but  disabled status
                Return False

            Else                                                            'true and status allows login
                Return True

            End If
        End Get
    End Property

    Public ReadOnly Property IsHashValid() As Boolean
        Get
            If Me.sHash = Me.HashCalc Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Only lID, sPracticeName and iStatus feed the hash, so address, contact and OS fields can
    ''' change without invalidating it.
    ''' </summary>
    Public ReadOnly Property HashCalc() As String
        Get
            'creates a hash of the registration object passed
            Dim osha As New Security.Cryptography.SHA1CryptoServiceProvider
            ' ASCII encoding turns any non-ASCII character into '?', so names differing only in
            ' such characters hash alike.
            Dim oUTF8 As New System.Text.ASCIIEncoding
            Dim sValue As String, sResult As String

            Dim bytHash() As Byte
            Dim bytData() As Byte
            Dim b As Byte
            'Step 1 - create hash for company data
            sValue = CStr(Me.lID) & "." & Me.sPracticeName & "." & Me.iStatus & "."

            ' For lID 7, practice 'Smith' and NORMAL status, the input is '7.Smith.0.', with the
            ' enum concatenated as its number.
            bytData = oUTF8.GetBytes(sValue)                                'convert volatile data to an array of bytes data

            bytHash = osha.ComputeHash(bytData)                             'create a hashcode from the bytes to number

            sResult = ""                                                    'convert the hash number to a string (for storage in table field)

            For Each b In bytHash
                ' Each byte becomes two lowercase hex digits, for example 10 gives '0a', so each
                ' stage yields 40 characters.
                sResult = sResult & Convert.ToString(b, 16).PadLeft(2, "0")
            Next

            'Step 2 - hash again with an internal key

            bytData = oUTF8.GetBytes(sResult & "." & constKEY)              'convert volatile data to an array of bytes, including a key

            ' The second stage hashes the first stage's hex text plus '.' and the key, so the
            ' fields alone are not enough to rebuild the stored value.
            bytHash = osha.ComputeHash(bytData)                             'create a hashcode from the bytes to number

            sResult = ""                                                    'convert the hash number to a string (for storage in table field)

            For Each b In bytHash
                sResult = sResult & Convert.ToString(b, 16).PadLeft(2, "0")
            Next

            Return sResult
        End Get
    End Property
    ''' <summary>
    ''' XmlSerializer writes public fields and read-write properties, iStatus included, under a
    ''' clsRegistration root with the element names DeSerialize reads.
    ''' </summary>
    Public Function Serialize() As String
        Dim x As XmlSerializer = New XmlSerializer(Me.GetType)
        Dim output As StringWriter = New StringWriter
        Dim objxml As XmlDocument
        objxml = New XmlDocument

        x.Serialize(output, Me)
        objxml.LoadXml(output.ToString)

        Return output.ToString

    End Function

    ''' <summary>
    ''' Reads each element by absolute path into locals and copies them to the object only after all
    ''' reads; it returns False, leaving the object untouched, only when lID cannot be read.
    ''' </summary>
    Public Function DeSerialize(ByRef objXMLDoc As XmlDocument) As Boolean
        Dim lID As Long

        Dim iNumPCs As Integer
        Dim sPracticeName As String
        Dim sAddress1 As String
        Dim sAddress2 As String
        Dim sAddress3 As String
        Dim sAddress4 As String
        Dim sHash As String
        Dim sPhone As String
        Dim sFax As String
        Dim sEmail As String
        Dim sPrincipleUser As String
        Dim sUserSetup As String
        Dim sClientOS As String
        Dim sServerOS As String
        Try
            ' lID has no inner Try: a missing element makes SelectSingleNode return Nothing and
            ' InnerText throw into the outer Catch. Val takes leading digits, so '12abc' gives 12
            ' and 'abc' gives 0.
            lID = Val(objXMLDoc.SelectSingleNode("/clsRegistration/lID").InnerText)

            ' Each optional element has its own Try; a missing one leaves its local as Nothing,
            ' which later overwrites the field.
            Try
                sPracticeName = objXMLDoc.SelectSingleNode("/clsRegistration/sPracticeName").InnerText
            Catch ex As Exception
            End Try
            Try
                sAddress1 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress1").InnerText
            Catch ex As Exception
            End Try
            Try
                sAddress2 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress2").InnerText
            Catch ex As Exception
            End Try
            Try
                sAddress3 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress3").InnerText
            Catch ex As Exception
            End Try
            Try
                sAddress4 = objXMLDoc.SelectSingleNode("/clsRegistration/sAddress4").InnerText
            Catch ex As Exception
            End Try
            Try
                ' sVatNo is assigned directly, so a missing element keeps the previous VAT number
                ' instead of clearing it.
                Me.sVatNo = objXMLDoc.SelectSingleNode("/clsRegistration/sVatNo").InnerText
            Catch ex As Exception
            End Try
            Try
                sHash = objXMLDoc.SelectSingleNode("/clsRegistration/sHash").InnerText
            Catch ex As Exception
            End Try
            Try
                sPhone = objXMLDoc.SelectSingleNode("/clsRegistration/sPhone").InnerText
            Catch ex As Exception
            End Try
            Try
                sFax = objXMLDoc.SelectSingleNode("/clsRegistration/sFax").InnerText
            Catch ex As Exception
            End Try
            Try
                sEmail = objXMLDoc.SelectSingleNode("/clsRegistration/sEmail").InnerText
            Catch ex As Exception
            End Try
            Try
                sPrincipleUser = objXMLDoc.SelectSingleNode("/clsRegistration/sPrincipleUser").InnerText
            Catch ex As Exception
            End Try
            Try
                ' Val returns a Double that is narrowed to Integer; a missing element leaves 0.
                iNumPCs = Val(objXMLDoc.SelectSingleNode("/clsRegistration/iNumPCs").InnerText)
            Catch ex As Exception
            End Try
            Try
                sUserSetup = objXMLDoc.SelectSingleNode("/clsRegistration/sUserSetup").InnerText
            Catch ex As Exception
            End Try
            Try
                sClientOS = objXMLDoc.SelectSingleNode("/clsRegistration/sClientOS").InnerText
            Catch ex As Exception
            End Try
            Try
                sServerOS = objXMLDoc.SelectSingleNode("/clsRegistration/sServerOS").InnerText
            Catch ex As Exception
            End Try


            ' iStatus is not read from the file, so a later IsHashValid check uses whatever status
            ' the object already held.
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
            Me.iNumPCs = iNumPCs
            Me.sUserSetup = sUserSetup
            Me.sClientOS = sClientOS
            Me.sServerOS = sServerOS
            Return True


        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Enum view over the private integer piStatus; it feeds both the hash and the serialized XML.
    ''' </summary>
    Public Property iStatus As enumREGISTRATIONSTATUS
        Get
            Return Me.piStatus
        End Get
        Set(value As enumREGISTRATIONSTATUS)
            Me.piStatus = value
        End Set
    End Property
    ''' <summary>
    ''' DISABLED gives 'INVALID' whatever the ID; otherwise any positive lID is 'REGISTERED', so lID
    ''' 0 with NORMAL status is '**UNREGISTERED**'. The hash is not consulted.
    ''' </summary>
    Public ReadOnly Property sStatusDesc As String
        Get
            'descriptive shorthand for status .. optional
            If Me.iStatus = enumREGISTRATIONSTATUS.enumREGISTRATIONSTATUS_DISABLED Then
                Return "INVALID"
            Else
                If Me.lID > 0 Then
                    Return "REGISTERED"
                Else
                    Return "**UNREGISTERED**"
                End If
            End If
        End Get


    End Property

End Class
