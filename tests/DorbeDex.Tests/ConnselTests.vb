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
                Dim folder = DorbeDex.My.MySettings.Default.backupFolder
                Dim before = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder).Length, 0)
                sqlbackuperclik()
                Dim files = IO.Directory.GetFiles(folder)
                Assert.Equal(before + 1, files.Length)
                Assert.Contains("BACKUP MARKER", IO.File.ReadAllText(files.OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last()))
            End Sub)
    End Sub
End Class
