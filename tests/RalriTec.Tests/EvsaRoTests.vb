Imports Xunit

'EvsaRo.dll: clients and matters saved, read back and deleted through cClient and cMatter.
Public Class EvsaRoTests

    ''' <summary>
    ''' Seven upper-case hex characters after "E" make an eight-character account number. xUnit
    ''' builds a new instance for each test, so each test uses its own number.
    ''' </summary>
    Private ReadOnly sCode As String = "E" & Guid.NewGuid().ToString("N").Substring(0, 7).ToUpper()

    <Fact>
    Public Sub ClientAndMatterAreSavedReadAndDeleted()
        Dim objClient As New EvsaRo.cClient With {.AccountNo = sCode, .Surname = "Example", .Forename = "Erin", .Address1 = "1 Quay Street", .CreateDate = Today}
        Assert.True(objClient.SaveClient())
        Dim objMatter As New EvsaRo.cMatter With {.AccountNo = sCode, .MatterNo = sCode & "M", .Description = "House purchase", .OurRef = sCode & "/1", .CreateDate = Today}
        Assert.True(objMatter.SaveMatter())

        Dim objRead As New EvsaRo.cClient With {.AccountNo = sCode}
        Assert.True(objRead.GetClient())
        Assert.Equal("Erin", objRead.Forename)
        Assert.Equal("1 Quay Street", objRead.Address1)
        Dim objReadMatter As New EvsaRo.cMatter With {.MatterNo = sCode & "M"}
        Assert.True(objReadMatter.GetMatter())
        Assert.Equal("House purchase", objReadMatter.Description)
        Assert.Equal(sCode, objReadMatter.AccountNo)

        ' The matter is deleted before its client, the reverse of the order in which they were
        ' saved.
        Assert.True(objReadMatter.DeleteMatter())
        Assert.True(objRead.DeleteClient())
        Using objMessages As New Messages
            ' After the delete the read must fail. Messages answers any box the failed read shows,
            ' so the test does not wait on it.
            Assert.False(New EvsaRo.cClient With {.AccountNo = sCode}.GetClient())
        End Using
    End Sub

    <Fact>
    Public Sub FieldsOverTheirLengthAreRefusedWithTheLibrarysMessage()
        Using objMessages As New Messages
            ' Appending "-LONGER" makes the account number 15 characters against a limit of 10.
            ' The 41- and 61-character strings below are one over their limits of 40 and 60.
            Assert.False(New EvsaRo.cClient With {.AccountNo = sCode & "-LONGER", .Surname = "Example"}.SaveClient())
            Assert.False(New EvsaRo.cClient With {.AccountNo = sCode, .Surname = New String("x"c, 41)}.SaveClient())
            Assert.False(New EvsaRo.cMatter With {.AccountNo = sCode, .MatterNo = sCode & "M", .Description = New String("x"c, 61)}.SaveMatter())
            ' One message per refused field, compared in the order the three saves ran.
            Assert.Equal({"AccountNo no more than 10 characters", "Surname No more than 40 characters", "Description no more than 60 characters"}, objMessages.Shown)
        End Using
    End Sub

End Class
