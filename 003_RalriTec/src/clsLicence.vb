''' <summary>
''' A licence record is filled from the database through Load, or from an XML file through
''' LoadFromFile and DeSerialize, and is written back through Save after its hash is recomputed.
''' IsValid runs three checks in order: the registration ID must equal gobjRegistration.lID, sHash
''' must match HashCalc over the current fields, and a set expiry date must not be before today.
''' Status combines IsValid and IsExpired to pick one enum value. Any change to a hashed field after
''' loading makes IsHashValid false until Save recomputes sHash.
''' </summary>
Public Class clsLicence

    ''' <summary>
    ''' Member names are used as they stand, including enumLICENCSTATUS_DUEFORRENEWAL, which Status
    ''' returns.
    ''' </summary>
    Public Enum enumLICENCESTATUS
        enumLICENCESTATUS_NORMAL
        enumLICENCSTATUS_DUEFORRENEWAL
        enumLICENCESTATUS_EXPIRED
        enumLICENCESTATUS_INVALID
        enumLICENCESTATUS_UNKNOWN
    End Enum

    ''' <summary>
    ''' Appended in the second hashing round of HashCalc, so the stored hash depends on this key as
    ''' well as on the fields.
    ''' </summary>
    Private Const constKEY As String = "LICENCE-HASH-KEY-PLACEHOLDER"

    Private bLoaded As Boolean

    Public lID As Long
    Public lRegistrationID As Long
    ''' <summary>
    ''' sSource is neither hashed nor read by DeSerialize.
    ''' </summary>
    Public sSource, sDescription As String
    Public dIssue, dExpiry As Date
    ''' <summary>
    ''' lBrowsers is read and written but left out of HashCalc, so changing it does not affect
    ''' IsHashValid.
    ''' </summary>
    Public lMaxUsers, lBrowsers As Long
    Public sModules As String
    Public sHash As String


    'Constructors and initializers
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The Boolean from LoadFromFile is kept only in bOK, so a caller cannot tell from construction
    ''' whether DeSerialize succeeded.
    ''' </summary>
    Public Sub New(ByVal sFilePath)
        Dim bOK As Boolean

        'Load file

        bOK = LoadFromFile(sFilePath)
    End Sub

    Public Function Load() As Boolean

        bLoaded = DataAccess.dbLicenceLoad(Me)

        ' A failed database load yields False without running the checks; otherwise the result is
        ' IsValid.
        Return IIf(bLoaded, IsValid(), False)

    End Function


    Public Function LoadFromFile(sFilePath As String) As Boolean

        Dim objXML As New Xml.XmlDocument
        ' XmlDocument.Load sits outside DeSerialize's Try, so an unreadable file or bad XML raises
        ' an exception to the caller instead of returning False.
        objXML.Load(sFilePath)

        Return DeSerialize(objXML)
    End Function


    Public Function Save() As Boolean
        ' Rehashing first makes the stored sHash match the fields being saved, so IsHashValid
        ' holds after a reload.
        sHash = Me.HashCalc
        Return DataAccess.dbLicenceSave(Me)
    End Function

    Public ReadOnly Property IsValid() As Boolean
        Get
            'Licence IS not valid if NOT Pertains to THIS registration
            If Not lRegistrationID = gobjRegistration.lID Then
                Return False
            Else
                'NOT Reconcile with HashCalc
                If Not Me.IsHashValid Then
                    Return False
                End If
            End If

            'IS NOT VALID BECAUSE IT HAS EXPIRED
            If Not dExpiry.ToBinary = 0 AndAlso Date.Compare(Me.dExpiry, Today) < 0 Then
                Return False
            End If

            Return True
        End Get
    End Property

    ''' <summary>
    ''' Uses the same expiry test as IsValid but ignores registration and hash.
    ''' </summary>
    Public ReadOnly Property IsExpired() As Boolean
        Get
            'IS NOT VALID BECAUSE IT HAS EXPIRED
            If Not dExpiry.ToBinary = 0 AndAlso Date.Compare(Me.dExpiry, Today) < 0 Then
                Return True
            End If

            Return False
        End Get
    End Property

    Public ReadOnly Property IsHashValid() As Boolean
        Get
            If sHash = HashCalc Then

                Return True
            End If

            Return False
        End Get
    End Property

    ''' <summary>
    ''' Two SHA-1 rounds: the dot-joined fields (e.g.
    ''' "5.7.Std.&lt;issue&gt;.&lt;expiry&gt;.10.&lt;modules&gt;") are hashed to 40 lowercase hex
    ''' characters, then that hex plus "." and constKEY is hashed again. Dates use ToString, so the
    ''' text follows the current culture, and ASCIIEncoding turns non-ASCII characters into "?".
    ''' </summary>
    Public ReadOnly Property HashCalc() As String
        Get
            Dim cHasher As New System.Security.Cryptography.SHA1CryptoServiceProvider()
            Dim aEncoder As New System.Text.ASCIIEncoding()
            Dim aByteRead As Byte()

            'Take Licence Attributes Minus Hash
            Dim sReadString As String = Me.lID & "." & Me.lRegistrationID & "." & Me.sDescription & "." & dIssue.ToString & "." & dExpiry.ToString & "." & Me.lMaxUsers & "." & Me.sModules

            aByteRead = aEncoder.GetBytes(sReadString)

            Dim aResult As Byte() = cHasher.ComputeHash(aByteRead)
            Dim i As Byte
            Dim sWriteString = ""
            For Each i In aResult
                ' PadLeft keeps two digits per byte: byte 10 gives "a", padded to "0a".
                sWriteString += Convert.ToString(i, 16).PadLeft(2, "0") 'NOTE: Hex String
            Next

            'READD Constant KEY
            aByteRead = aEncoder.GetBytes(sWriteString & "." & constKEY)

            aResult = cHasher.ComputeHash(aByteRead)

            Dim sReturn = ""

            For Each i In aResult
                sReturn += Convert.ToString(i, 16).PadLeft(2, "0") 'NOTE: Hex String
            Next

            Return sReturn
        End Get
    End Property

    Public Function Serialize() As String
        ' XmlSerializer writes the public fields under a clsLicence root with elements named after
        ' the fields, the same paths DeSerialize reads.
        Dim objXMLSer As New Xml.Serialization.XmlSerializer(Me.GetType)
        Dim objStrWriter As New IO.StringWriter

        Dim objXML As New Xml.XmlDocument

        objXMLSer.Serialize(objStrWriter, Me)

        ' Parsing the output again throws if it is not well-formed; the string itself is what is
        ' returned.
        objXML.LoadXml(objStrWriter.ToString)

        Return objStrWriter.ToString

    End Function

    Public Function DeSerialize(ByRef objXMLDoc As Xml.XmlDocument) As Boolean
        Try
            ' Val reads the leading number and gives 0 for empty text. A missing node makes
            ' SelectSingleNode return Nothing, and the exception is caught as a False result.
            Dim lID As Long = Val(objXMLDoc.SelectSingleNode("/clsLicence/lID").InnerText)
            Dim lRegistrationID As Long = Val(objXMLDoc.SelectSingleNode("/clsLicence/lRegistrationID").InnerText)
            Dim sDescription As String = objXMLDoc.SelectSingleNode("/clsLicence/sDescription").InnerText
            Dim dIssue As Date
            Dim sDateTemp As String = objXMLDoc.SelectSingleNode("/clsLicence/dIssue").InnerText
            If Not sDateTemp = "" Then
                dIssue = IIf(Not sDateTemp = "", CDate(sDateTemp), 0)
            Else
                ' Empty date text leaves the Date at its default, which the expiry checks treat as
                ' no expiry.
                dIssue = Nothing
            End If
            Dim dExpiry As Date
            sDateTemp = objXMLDoc.SelectSingleNode("/clsLicence/dExpiry").InnerText
            If Not sDateTemp = vbNullString Then
                dExpiry = IIf(Not sDateTemp = "", CDate(sDateTemp), 0)
            Else
                dExpiry = Nothing
            End If

            Dim lMaxUsers As Long = Val(objXMLDoc.SelectSingleNode("/clsLicence/lMaxUsers").InnerText)
            Dim lBrowsers As Long = Val(objXMLDoc.SelectSingleNode("/clsLicence/lBrowsers").InnerText)
            Dim sModules As String = objXMLDoc.SelectSingleNode("/clsLicence/sModules").InnerText
            Dim sHash As String = objXMLDoc.SelectSingleNode("/clsLicence/sHash").InnerText

            ' Fields are assigned only after every read succeeds, so a failed parse leaves the
            ' object unchanged.
            Me.lID = lID
            Me.lRegistrationID = lRegistrationID
            Me.sDescription = sDescription
            Me.dIssue = dIssue
            Me.dExpiry = dExpiry
            Me.lMaxUsers = lMaxUsers
            Me.lBrowsers = lBrowsers
            Me.sModules = sModules
            Me.sHash = sHash

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function


    Public ReadOnly Property Status() As enumLICENCESTATUS
        Get
            'IS NOT VALID BECAUSE IT IS ABOUT TO EXPIRE
            If IsValid Then
                ' Due for renewal when expiry is within 14 days: on the 1st, an expiry on the 15th
                ' is due, and one on the 16th is normal.
                If Not Me.dExpiry.ToBinary = 0 AndAlso Date.Compare(DateAdd(DateInterval.Day, 14, Today), Me.dExpiry) >= 0 Then
                    Return enumLICENCESTATUS.enumLICENCSTATUS_DUEFORRENEWAL
                End If
                Return enumLICENCESTATUS.enumLICENCESTATUS_NORMAL
            ElseIf IsExpired Then
                Return enumLICENCESTATUS.enumLICENCESTATUS_EXPIRED
            Else
                ' A matching registration and hash while invalid and not expired gives UNKNOWN;
                ' any other failure gives INVALID.
                If lRegistrationID = gobjRegistration.lID And IsHashValid Then
                    Return enumLICENCESTATUS.enumLICENCESTATUS_UNKNOWN
                Else
                    Return enumLICENCESTATUS.enumLICENCESTATUS_INVALID
                End If
            End If

        End Get
    End Property

End Class
