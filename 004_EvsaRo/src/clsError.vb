''' <summary>
''' Records an application error: the constructor keeps the number and text, classifies the message,
''' timestamps it, appends it to a log file beside the executable and, unless bSilent is set, shows
''' a warning dialog. Nothing reaches the database until a caller invokes Save, which passes the
''' whole object to DataAccess.
''' </summary>
Public Class clsError
    Public sCurrentUser As String
    Public dErrorDate As Date
    Public sType As String

    Public lErrorNo As Long
    Public sShortDescription As String
    Public sFullDescription As String


    Public Sub New(lErrorNo As Long, sDescription As String, Optional bSilent As Boolean = False)


        Me.lErrorNo = lErrorNo

        Me.sFullDescription = sDescription
        ' A '|' marks type U and yields a short form: the text before the first '|', with the
        ' SqlException prefix and leading spaces removed, so 'System.Data.SqlClient.SqlException:
        ' Timeout | 42' becomes 'Timeout '.
        If sDescription.Contains("|") Then
            'shortened description does not contain the error no and user at the var sFullDescription index . It starts from the orig.error message. clear
            Me.sShortDescription = sDescription.Remove(sDescription.IndexOf("|")).Replace("System.Data.SqlClient.SqlException: ", "").TrimStart    'remove  the lErr and user in front
            Me.sType = "U"
        Else
            Me.sType = "S"
        End If
        Me.dErrorDate = Now

        Dim nn = General.gobjUser

        ' Comparing a String with Nothing also matches an empty string, so a message starting with
        ' '|' falls back to the full text here and in the warning below.
        If Me.sShortDescription <> Nothing Then

            WriteError(sShortDescription)
        Else
            WriteError(sFullDescription)
        End If

        If Not bSilent Then
            If Me.sShortDescription <> Nothing Then
                clsMessage.ShowWarning("Action failed", sShortDescription)
            Else
                clsMessage.ShowWarning("Action failed", sFullDescription)
            End If
        End If

    End Sub

    Public Function Save() As Boolean

        Return DataAccess.dbErrorAdd(Me)

    End Function

    Public Sub WriteError(sMsg As String)
        Dim lFile As Long

        lFile = FreeFile()

        ' Opens for append with writing locked to others until FileClose; each entry is prefixed
        ' with the current time in the current culture's format.
        FileOpen(lFile, My.Application.Info.DirectoryPath & "\italaxl.log", OpenMode.Append, _
                 OpenAccess.Write, OpenShare.LockWrite)

        Write(lFile, CStr(DateTime.Now) & ": " & sMsg & vbNewLine)

        FileClose(lFile)


    End Sub
End Class
