'What a caller of EvsaRo.dll writes: a client and a matter through cClient and cMatter, read back, a field
'the library refuses, the ledger card through clsClientBal, and the client removed again.
'Run from the installation folder, beside RalriTec.exe and its config, with the services running (README).
Module Example

    Sub Main(ByVal args() As String)
        'The library works with RalriTec's settings and globals: set them up as RalriTec.exe does.
        RalriTec.General.Initialize(AppDomain.CurrentDomain.BaseDirectory)
        RalriTec.General.gobjSystemSettings = New RalriTec.clsSystemSettings

        Dim sCode As String = If(args.Length > 0, args(0), "EX" & DateTime.Now.ToString("HHmmss"))

        Dim objClient As New EvsaRo.cClient
        objClient.AccountNo = sCode
        objClient.Surname = "Example"
        objClient.Forename = "Erin"
        objClient.Address1 = "1 Quay Street"
        objClient.CreateDate = Today
        Console.WriteLine("SaveClient: " & objClient.SaveClient())

        Dim objMatter As New EvsaRo.cMatter
        objMatter.AccountNo = sCode
        objMatter.MatterNo = sCode & "M"
        objMatter.Description = "House purchase"
        objMatter.OurRef = sCode & "/1"
        objMatter.CreateDate = Today
        Console.WriteLine("SaveMatter: " & objMatter.SaveMatter())

        Dim objRead As New EvsaRo.cClient
        objRead.AccountNo = sCode
        Console.WriteLine("GetClient: " & objRead.GetClient() & " " & objRead.Forename & " " & objRead.Surname & ", " & objRead.Address1)
        Dim objReadMatter As New EvsaRo.cMatter
        objReadMatter.MatterNo = sCode & "M"
        Console.WriteLine("GetMatter: " & objReadMatter.GetMatter() & " " & objReadMatter.Description)

        'Too long for the library: refused with its message.
        Dim objLong As New EvsaRo.cClient
        objLong.AccountNo = sCode & "-TOO-LONG"
        objLong.Surname = "Example"
        Console.WriteLine("SaveClient with an 11+ character code: " & objLong.SaveClient())

        'The ledger card of the matter, until its window is closed.
        Dim objBal As New EvsaRo.clsClientBal
        If objBal.ShowLedgerCard(sCode, sCode & "M", sCode & "/1", Today.ToShortDateString(), False, False, False, "") _
           AndAlso Application.OpenForms.Count > 0 Then
            Application.Run(Application.OpenForms(0))
        End If

        Console.WriteLine("DeleteMatter: " & objReadMatter.DeleteMatter())
        Console.WriteLine("DeleteClient: " & objRead.DeleteClient())
    End Sub

End Module
