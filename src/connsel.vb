Module connsel

    Public conn1 As MySqlConnection

    Public Sub conns()
        Try
            'the connection before is closed first, so steps that leave it open do not add up to the server's limit
            conclos()
            conn1 = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
            conn1.Open()
        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again. Or contact the programmer", "lansania no connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub

    Public Sub conclos()
        Try
            conn1.Close()
        Catch ex As Exception

        End Try
    End Sub

    'runs a SELECT whose values are @p0, @p1, ... and returns its rows
    Public Function rows(sql As String, ParamArray values() As Object) As DataTable
        Dim adapter As New MySqlDataAdapter(sql, My.Settings.caragavotersdbConnectionString)
        For i = 0 To values.Length - 1
            adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
        Next
        rows = New DataTable()
        adapter.Fill(rows)
    End Function

    'writes a full SQL dump of the database, one file a run, into the backup folder setting
    Public Sub sqlbackuperclik()
        Dim csb As New MySqlConnectionStringBuilder(My.Settings.caragavotersdbConnectionString)
        Directory.CreateDirectory(My.Settings.backupFolder)
        Dim file As String = Path.Combine(My.Settings.backupFolder, csb.Database & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".sql")
        Dim p As New ProcessStartInfo("mysqldump", String.Format("--host={0} --port={1} --user={2} --password={3} --result-file=""{4}"" {5}", csb.Server, csb.Port, csb.UserID, csb.Password, file, csb.Database))
        p.UseShellExecute = False
        p.CreateNoWindow = True
        Process.Start(p).WaitForExit()
    End Sub

    'keyed encoding of a password as stored in elusersdb.elpass: each character moved by the key
    Public Function Encryptel(text As String, key As Integer) As String
        Dim result As String = ""
        For Each c As Char In text
            result &= ChrW(AscW(c) + key)
        Next
        Return result
    End Function

    'rights on the master list just opened from selectmasterlist: only the a0 role sees its list,
    'as LoginForm1.backuperel shows the Dashboard's master list buttons to a0 alone
    Public Sub privmasterlis()
        For Each f As Form In Application.OpenForms
            If TypeOf f Is masterlist Or TypeOf f Is masterlist2 Then f.Controls("DataGridView1").Visible = (LoginForm1.Label1.Text = "a0")
        Next
    End Sub

End Module
