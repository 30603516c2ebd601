' A stand-in for the vendor's SOAP 1.1 web service, which is a server that can't be had here. It answers
' the operations the program's own client (003_RalriTec/src/PribetiaWebService) calls, on 127.0.0.1:
'   ErrorAdd keeps the error report; DataBackupAdd gives a new id, DataBackupSendFragment keeps each
'   fragment and reassembles the file when all have come, MarkDataBackupCompleted/Cancelled mark it;
'   GetInstruction / MarkInstructionDownloaded / SendResponse serve the support console (an instruction is
'   pending only when one was queued: a file instructions/<id>.xml in the data folder holding an
'   <clsInstruction> element); Register, RegisterUpdate, GetLicence, MarkLicenceDownloaded and
'   UpdaterValidateRegistration always refuse: this is the licence server.
' Usage: PribetiaWebServiceStandIn [port (8085)] [data folder (/tmp/ralritec-ws)]
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program

    Private ReadOnly nsService As XNamespace = "http://www.pribetia.com/"
    'The proxy's data types (clsInstruction...) carry their members in this namespace (Reference.vb's XmlType).
    Private ReadOnly nsTypes As XNamespace = "http://www.pribetia.example/"
    Private ReadOnly nsSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private sDataDir As String

    Sub Main(args As String())
        Dim iPort As Integer = If(args.Length > 0, CInt(args(0)), 8085)
        sDataDir = If(args.Length > 1, args(1), "/tmp/ralritec-ws")
        For Each sSub In {"errors", "backups", "instructions", "responses"}
            Directory.CreateDirectory(Path.Combine(sDataDir, sSub))
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & iPort & "/")
        listener.Start()
        Console.WriteLine("web service stand-in on 127.0.0.1:" & iPort & ", data in " & sDataDir)
        Do
            Dim ctx = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                Reply(ctx, 500, Envelope(New XElement(nsSoap + "Fault",
                    New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))))
            End Try
        Loop
    End Sub

    Private Sub Handle(ctx As HttpListenerContext)
        Dim sBody As String
        Using reader As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            sBody = reader.ReadToEnd()
        End Using
        Dim request As XElement = XDocument.Parse(sBody).Root.Element(nsSoap + "Body").Elements().First()
        Dim sOperation As String = request.Name.LocalName
        Dim arg = Function(sName As String) request.Elements().FirstOrDefault(Function(e) e.Name.LocalName = sName)
        Dim result As Object

        Select Case sOperation
            Case "HelloWorld"
                result = "Hello World"
            Case "ErrorAdd"
                arg("objPribetiaError").Save(Path.Combine(sDataDir, "errors", NewId("errors") & ".xml"))
                result = True
            Case "DataBackupAdd"
                Dim lID As Long = NewId("backups")
                Directory.CreateDirectory(Path.Combine(sDataDir, "backups", lID.ToString()))
                File.WriteAllText(Path.Combine(sDataDir, "backups", lID.ToString(), "comments.txt"), arg("sComments")?.Value)
                result = lID.ToString()
            Case "DataBackupSendFragment"
                result = KeepFragment(CLng(arg("lDataBackupID").Value), CLng(arg("lFragmentsTotal").Value),
                                      CLng(arg("lFragmentNo").Value), Convert.FromBase64String(arg("aFile").Value))
            Case "MarkDataBackupCompleted", "MarkDataBackupCancelled"
                Dim sFolder As String = Path.Combine(sDataDir, "backups", arg("lDataBackupID").Value)
                If Directory.Exists(sFolder) Then
                    File.WriteAllText(Path.Combine(sFolder, "state.txt"), If(sOperation = "MarkDataBackupCompleted", "completed", "cancelled"))
                    result = "OK"
                Else
                    result = "Unknown data backup"
                End If
            Case "GetInstruction"
                Dim sFile As String = Directory.GetFiles(Path.Combine(sDataDir, "instructions"), "*.xml").OrderBy(Function(f) f).FirstOrDefault()
                If sFile Is Nothing Then
                    Reply(ctx, 200, Envelope(New XElement(nsService + "GetInstructionResponse")))
                    Return
                End If
                Dim instruction As XElement = XElement.Load(sFile)
                ' Each child of the queued instruction is copied by value into nsTypes, the
                ' namespace the client's data types read their members from.
                Reply(ctx, 200, Envelope(New XElement(nsService + "GetInstructionResponse",
                    New XElement(nsService + "GetInstructionResult", instruction.Elements().Select(Function(e) New XElement(nsTypes + e.Name.LocalName, e.Value))))))
                Return
            Case "MarkInstructionDownloaded"
                Dim sFile As String = Path.Combine(sDataDir, "instructions", arg("lID").Value & ".xml")
                result = File.Exists(sFile)
                If result Then File.Move(sFile, Path.Combine(sDataDir, "responses", arg("lID").Value & ".downloaded.xml"), True)
            Case "SendResponse"
                arg("objResponse").Save(Path.Combine(sDataDir, "responses", NewId("responses") & ".response.xml"))
                result = True
            Case "Register"
                result = 0
            Case "RegisterUpdate", "MarkLicenceDownloaded", "UpdaterValidateRegistration"
                result = False
            Case "GetLicence"
                result = ""
            Case Else
                Throw New NotSupportedException("Operation not served by the stand-in: " & sOperation)
        End Select

        ' Booleans are lower-cased because xsd:boolean accepts only true/false (or 1/0), while
        ' Boolean.ToString gives True/False.
        Dim sValue As String = If(TypeOf result Is Boolean, result.ToString().ToLowerInvariant(), CStr(result))
        Reply(ctx, 200, Envelope(New XElement(nsService + (sOperation & "Response"),
            New XElement(nsService + (sOperation & "Result"), sValue))))
    End Sub

    'Keeps one fragment; when all of them are there, joins them into the backup file.
    Private Function KeepFragment(lBackupID As Long, lTotal As Long, lNo As Long, aFile As Byte()) As Boolean
        Dim sFolder As String = Path.Combine(sDataDir, "backups", lBackupID.ToString())
        If Not Directory.Exists(sFolder) Then Return False
        File.WriteAllBytes(Path.Combine(sFolder, "fragment." & lNo.ToString("D6")), aFile)
        Dim fragments = Directory.GetFiles(sFolder, "fragment.*").OrderBy(Function(f) f).ToList()
        If fragments.Count = lTotal Then
            Using output As FileStream = File.Create(Path.Combine(sFolder, "backup.zip"))
                For Each sFragment In fragments
                    Dim aPart As Byte() = File.ReadAllBytes(sFragment)
                    output.Write(aPart, 0, aPart.Length)
                Next
            End Using
        End If
        Return True
    End Function

    Private Function NewId(sFolder As String) As Long
        Dim sCounter As String = Path.Combine(sDataDir, sFolder, ".lastid")
        Dim lID As Long = If(File.Exists(sCounter), CLng(File.ReadAllText(sCounter)), 0) + 1
        File.WriteAllText(sCounter, lID.ToString())
        Return lID
    End Function

    Private Function Envelope(content As XElement) As XDocument
        Return New XDocument(New XElement(nsSoap + "Envelope",
            New XAttribute(XNamespace.Xmlns + "soap", nsSoap.NamespaceName), New XElement(nsSoap + "Body", content)))
    End Function

    Private Sub Reply(ctx As HttpListenerContext, iStatus As Integer, doc As XDocument)
        Dim aBody As Byte() = Encoding.UTF8.GetBytes(doc.Declaration?.ToString() & doc.ToString(SaveOptions.DisableFormatting))
        ctx.Response.StatusCode = iStatus
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.OutputStream.Write(aBody, 0, aBody.Length)
        ctx.Response.Close()
    End Sub

End Module
