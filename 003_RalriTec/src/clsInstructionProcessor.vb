Imports RalriTec.PribetiaWebService

''' <summary>
''' The remote support console's worker: fetches the instruction the vendor queued for this
''' registration, carries it out and sends the result back. sLastInstruction holds the type of
''' the last instruction without its prefix ("RUNQUERY", "CLOSE", ...), or Nothing when none was
''' waiting.
''' </summary>
Public Class clsInstructionProcessor

#Region "Variables"
    Public Shared sLastInstruction As String
    Public Shared sLastInstructionResult As String
    ''' <summary>
    ''' The console's log text, kept by frmSupport and sent back for GETCONSOLELOG.
    ''' </summary>
    Public Shared sConsoleLog As String
#End Region

    ''' <summary>
    ''' Fetches and carries out one waiting instruction. True when one was carried out and its
    ''' result sent; with bShowResult the result is also shown in a message box.
    ''' </summary>
    Public Shared Function GetAndProcessInstruction(ByVal bShowResult As Boolean) As Boolean
        Dim svc As New PribetiaWebService.PribetiaWebService
        Dim objInstruction As clsInstruction
        Dim objResponse As New clsResponse
        Dim sDetail As String = "OK"

        sLastInstruction = Nothing
        sLastInstructionResult = Nothing

        Try
            objInstruction = svc.GetInstruction(gobjRegistration.lID)
        Catch ex As Exception
            LogError(ex)
            Return False
        End Try

        If objInstruction Is Nothing OrElse objInstruction.lID = 0 OrElse _
           objInstruction.iInstructionType = enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_NONE Then
            Return False
        End If

        svc.MarkInstructionDownloaded(objInstruction.lID)
        sLastInstruction = objInstruction.iInstructionType.ToString.Replace("enumINSTRUCTIONTYPE_", "")

        Try
            sLastInstructionResult = ProcessInstruction(objInstruction)
        Catch ex As Exception
            sDetail = "ERROR"
            sLastInstructionResult = ex.Message
        End Try

        With objResponse
            .lRegistrationID = gobjRegistration.lID
            .lInstructionID = objInstruction.lID
            .sCargo1 = sLastInstructionResult
            .sResponseDetail = sDetail
        End With
        svc.SendResponse(objResponse)

        If bShowResult Then
            clsMessage.ShowInfo("Instruction " & sLastInstruction, sLastInstructionResult)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Carries out the instruction and returns its result as text.
    ''' </summary>
    Private Shared Function ProcessInstruction(ByVal objInstruction As clsInstruction) As String
        Dim objDataSet As DataSet

        Select Case objInstruction.iInstructionType

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_STOP
                ' Ends the program once the response has gone.
                Application.Exit()
                Return "Stopped"

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_UNREGISTER
                gobjRegistration.lID = 0
                gobjRegistration.Save()
                Return "Unregistered"

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_SETUSERS
                ' sCargo1 lists the browser users, one "UserID=permissions" per line.
                DataAccess.dbWebClearUsers()
                Dim iUsers As Integer = 0
                For Each sLine As String In Split(objInstruction.sCargo1 & "", vbLf)
                    Dim iEquals As Integer = sLine.IndexOf("=")
                    If iEquals > 0 Then
                        DataAccess.dbWebSetPermissions(sLine.Substring(0, iEquals).Trim, sLine.Substring(iEquals + 1).Trim)
                        iUsers += 1
                    End If
                Next
                Return iUsers & " users set"

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_RUNSQL
                Return DataAccess.dbRunSQL(objInstruction.sCargo1).ToString

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_RUNSQLBATCH
                ' Statements separated by lines holding only GO.
                Dim iRun As Integer = 0
                For Each sStatement As String In System.Text.RegularExpressions.Regex.Split(objInstruction.sCargo1 & "", "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If sStatement.Trim <> "" Then
                        DataAccess.dbRunSQL(sStatement)
                        iRun += 1
                    End If
                Next
                Return iRun & " statements run"

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_RUNQUERY
                objDataSet = DataAccess.dbRunQuery(objInstruction.sCargo1)
                If objDataSet Is Nothing Then Return "Query failed"
                Return objDataSet.GetXml()

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_RUNSCALARQUERY
                Return DataAccess.dbRunScalarQuery(objInstruction.sCargo1)

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_GETTABLESTRUCTURE
                ' The columns of table sCargo1, without its rows.
                objDataSet = DataAccess.dbRunQuery("SELECT * FROM [" & objInstruction.sCargo1.Replace("]", "]]") & "] WHERE 1 = 0")
                If objDataSet Is Nothing Then Return "Table not found"
                Return objDataSet.GetXmlSchema()

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_GETCONSOLELOG
                Return sConsoleLog

            Case enumINSTRUCTIONTYPE.enumINSTRUCTIONTYPE_CLOSEWITHMSG
                ' The message shown when the console closes.
                Return objInstruction.sCargo1

            Case Else
                Return ""

        End Select
    End Function

    ''' <summary>
    ''' Processes one waiting instruction and shows its result.
    ''' </summary>
    Public Shared Function Test() As Boolean
        Return GetAndProcessInstruction(True)
    End Function

End Class
