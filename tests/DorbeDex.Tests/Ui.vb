<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body as the program runs its screens: on an STA thread of its own (so the forms'
''' default instances are new for each test), against an emptied test database, closing each
''' message box that the body raises and keeping its text in Messages.
''' </summary>
Public Module Ui

    Public ReadOnly TestDatabase As String = Configuration.ConfigurationManager.ConnectionStrings("caragavotersdb_test").ConnectionString
    Public Messages As New List(Of String)
    ''' <summary>The button that closes a question box (Yes, No, OK, Cancel).</summary>
    Public Answer As DialogResult = DialogResult.Yes

    Public Sub Run(body As Action)
        DorbeDex.My.MySettings.Default("caragavotersdbConnectionString") = TestDatabase
        DorbeDex.My.MySettings.Default("backupFolder") = IO.Path.Combine(IO.Path.GetTempPath(), "dorbedex_test_backup")
        Reset()
        Messages.Clear()
        Answer = DialogResult.Yes
        Dim err As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, AddressOf CloseMessageBoxes
                timer.Start()
                Try
                    body()
                Catch ex As Exception
                    err = ex
                End Try
                timer.Stop()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    f.Dispose()
                Next
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the test's screen did not return")
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(CStr(text?.GetValue(f)))
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim pick = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer.ToString())
            If pick Is Nothing Then pick = buttons.First()
            pick.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Deletes every row of every table of the test database, and ends the connections that the
    ''' screens of earlier tests left open and the collector has not closed yet, so that they do not
    ''' add up to the server's limit.
    ''' </summary>
    Public Sub Reset()
        Using c = Open()
            For Each id In Column(c, "SELECT id FROM information_schema.processlist WHERE user = SUBSTRING_INDEX(USER(), '@', 1) AND db = DATABASE() AND id <> CONNECTION_ID()")
                Try
                    Call New MySqlCommand("KILL " & id, c).ExecuteNonQuery()
                Catch ex As MySqlException 'it ended by itself meanwhile
                End Try
            Next
            For Each t In Column(c, "SELECT table_name FROM information_schema.tables WHERE table_schema = DATABASE()")
                Call New MySqlCommand("TRUNCATE TABLE `" & t & "`", c).ExecuteNonQuery()
            Next
        End Using
    End Sub

    Private Function Column(c As MySqlConnection, query As String) As List(Of String)
        Dim values As New List(Of String)
        Using r = New MySqlCommand(query, c).ExecuteReader()
            While r.Read()
                values.Add(r(0).ToString())
            End While
        End Using
        Return values
    End Function

    ''' <summary>Runs sql on the test database, its values given as @p0, @p1, ...</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As Object
        Using c = Open()
            Dim cmd As New MySqlCommand(text, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function Open() As MySqlConnection
        Dim c As New MySqlConnection(TestDatabase)
        c.Open()
        Return c
    End Function
End Module
