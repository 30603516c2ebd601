Imports System.Text

Public Class clsSHA1

    ''' <summary>
    ''' Takes the SHA-1 of the ASCII bytes as lower-case hex, then takes the SHA-1 again of that hex
    ''' plus a dot and a fixed suffix; the same input always gives the same 40-character result, and
    ''' non-ASCII characters become '?' first.
    ''' </summary>
    Public Shared Function ToSHA1(ByVal sSource As String) As String
        Dim cryp As New System.Security.Cryptography.SHA1CryptoServiceProvider
        Dim asen As New System.Text.ASCIIEncoding
        Dim byteSource As Byte()
        Dim byteHash As Byte()
        Dim hash As String
        Dim resultSource As String

        'first loop
        byteSource = asen.GetBytes(sSource) 'make byte string from source string to calculate hash
        byteHash = cryp.ComputeHash(byteSource) 'calculate hash over byte source resultSource

        hash = ""
        For Each b As Byte In byteHash
            ' PadLeft keeps a byte of 10 as "0a", which holds the digest at 40 characters.
            hash += Convert.ToString(b, 16).PadLeft(2, "0"c)
        Next

        'second loop
        resultSource = hash & ".YOUR_HASH_SALT"
        byteSource = asen.GetBytes(resultSource)

        cryp = New System.Security.Cryptography.SHA1CryptoServiceProvider
        byteHash = cryp.ComputeHash(byteSource)

        resultSource = ""
        For Each b As Byte In byteHash
            resultSource += Convert.ToString(b, 16).PadLeft(2, "0"c)
        Next

        Return resultSource
    End Function

End Class
