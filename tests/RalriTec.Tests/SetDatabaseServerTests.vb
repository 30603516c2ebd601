Imports Xunit

'SetDatabaseServer: the connection string values it shows and writes back.
Public Class SetDatabaseServerTests

    <Fact>
    Public Sub ReadsAndRewritesConnectionStringValues()
        Dim frm As New SetDatabaseServer.frmStartup
        frm.sConnectionString = "Data Source=127.0.0.1,1433;Database=Pribetia;Integrated Security=false;User ID=ralritec;Password=ralritec;"
        Assert.Equal("127.0.0.1,1433", frm.GetConnectionStringValue("Data Source"))
        Assert.Null(frm.GetConnectionStringValue("AttachDBFilename"))

        frm.SetConnectionStringValue("Database", "Other")
        frm.SetConnectionStringValue("AttachDBFilename", "C:\data\x.mdf")
        Assert.Equal("Other", frm.GetConnectionStringValue("Database"))
        Assert.Equal("C:\data\x.mdf", frm.GetConnectionStringValue("AttachDBFilename"))

        frm.SetConnectionStringValue("AttachDBFilename", Nothing)
        Assert.Null(frm.GetConnectionStringValue("AttachDBFilename"))
    End Sub

End Class
