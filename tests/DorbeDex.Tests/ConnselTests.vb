Public Class ConnselTests

    <Fact>
    Public Sub ConnectionOpensClosesAndOpensAgain()
        Run(Sub()
                conns()
                Assert.Equal(ConnectionState.Open, conn1.State)
                conclos()
                Assert.Equal(ConnectionState.Closed, conn1.State)
                conn1.Dispose()
                conclos()
                conns()
                Assert.Equal(ConnectionState.Open, conn1.State)
                conclos()
            End Sub)
    End Sub

    <Fact>
    Public Sub BackupWritesADumpWithTheRows()
        Run(Sub()
                Sql("INSERT INTO lansania (names) VALUES ('BACKUP MARKER')")
                Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
                DorbeDex.My.MySettings.Default("backupFolder") = folder
                sqlbackuperclik()
                Assert.Contains("BACKUP MARKER", IO.File.ReadAllText(IO.Directory.GetFiles(folder).Single()))
            End Sub)
    End Sub
End Class
