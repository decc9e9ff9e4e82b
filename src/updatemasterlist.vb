' Loads voter rows from a pipe-separated text file, or coordinator rows from the pco table, into
' one grid, and then writes those rows into several database tables. Load builds the six-column
' table, binds it and fills the barangay combo. importText appends file lines to that table, and
' Button3 writes the grid out in a format importText can read back. The insert and update methods
' walk the grid row by row, taking the barangay from ComboBox1 and, for masterlist2, the precinct
' from TextBox1. updateall and updateall2 update rows they find and pass each missing row by index
' to savedata or savedata2. Row lookups and updates go through connsel.conn1, while the inserts
' open their own connection from the settings string.
Imports MySql.Data.MySqlClient
''' <summary>
''' Maintenance form for voter and coordinator lists. The grid is bound either to the local
''' six-column table or to the pco rows loaded by importfromtable, and every save and update
''' method reads grid cells by position, so which source is bound decides what each column index
''' means.
''' </summary>
Public Class updatemasterlist
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    ''' <summary>
    ''' The six-column table that Load binds and importText fills. It stays the grid's source until
    ''' importfromtable rebinds the grid, and Button6 can empty it.
    ''' </summary>
    Dim table As New DataTable
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader
    Dim scrollVal As Integer
    ''' <summary>
    ''' Loop counter shared by saveBCCofPCC, updatebccofpcc, updatenamesOnly, savedataNotinList,
    ''' updateall and updateall2, whose For loops name it without As. savedata and savedata2 declare
    ''' their own counter, so when updateall or updateall2 call them mid-loop, the caller's position
    ''' is not disturbed.
    ''' </summary>
    Dim int As Integer
    ''' <summary>
    ''' Set by importfromtable: the adapter wraps the pco SELECT, and pagingDS holds the result as
    ''' table pco_table, which stays bound to the grid until another source is bound.
    ''' </summary>
    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS, pagingDS2 As DataSet
    ''' <summary>
    ''' A MySqlConnection built from the settings string. Only selectbargy2 queries through it, and
    ''' Load, selectbargy2 and FormClosed each close and dispose it.
    ''' </summary>
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    ''' <summary>
    ''' Closes the shared connsel connection and this form's own connection. ClearAllPools then
    ''' empties the driver's connection pools, so pooled physical connections are closed as well,
    ''' not just returned to the pool.
    ''' </summary>
    Private Sub updatemasterlist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        connsel.conn1.Close()
        connsel.conn1.Dispose()
        connectionString.Close()
        connectionString.Dispose()
        MySql.Data.MySqlClient.MySqlConnection.ClearAllPools()
    End Sub
    ''' <summary>
    ''' The columns must exist before the table is bound, so the grid shows the six headers at once.
    ''' selectbargy2 runs before the closing steps below, because it needs the field connection
    ''' before that connection is disposed.
    ''' </summary>
    Private Sub updatemasterlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        connsel.conns()
        ' importText fills these six string columns in order, the cells savedata and updateall
        ' read. A line with fewer fields leaves the remaining columns empty; a line with more than
        ' six fields makes Rows.Add throw.
        table.Columns.Add("No.", Type.GetType("System.String"))
        table.Columns.Add("Name", Type.GetType("System.String"))
        table.Columns.Add("Address", Type.GetType("System.String"))
        table.Columns.Add("Birthday", Type.GetType("System.String"))
        table.Columns.Add("Gender", Type.GetType("System.String"))
        table.Columns.Add("Precinct", Type.GetType("System.String"))
        DataGridView1.DataSource = table
        Call selectbargy2()
        connsel.conn1.Close()
        connsel.conn1.Dispose()
        connectionString.Close()
        connectionString.Dispose()
        MySql.Data.MySqlClient.MySqlConnection.ClearAllPools()

    End Sub
    ''' <summary>
    ''' Calls savedata with its default argument, so every grid row is inserted and the success
    ''' message is shown.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        savedata()
    End Sub


    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        saveBCCofPCC()

    End Sub
    ''' <summary>
    ''' Inserts one bccofpcc row per grid row, pairing cell 0 with cell 4; under the pco layout
    ''' these are the ID and BCC columns. The parameters are declared once and only their values
    ''' change per row. A failure mid-loop leaves the earlier rows inserted and shows the error
    ''' text.
    ''' </summary>
    Private Sub saveBCCofPCC()
        Try
            Dim sCon As New MySqlConnection
            Dim sComand As New MySqlCommand

            sCon.ConnectionString = My.Settings.caragavotersdbConnectionString
            sComand.CommandText = "INSERT INTO bccofpcc (pccidno, bccname) VALUES (@d1,@d2)"

            sComand.Parameters.Add("@d1", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d2", MySqlDbType.VarChar)

            sCon.Open()
            sComand.Connection = sCon

            For int = 0 To DataGridView1.Rows.Count() - 1
                sComand.Parameters("@d1").Value = DataGridView1.Rows(int).Cells(0).Value
                sComand.Parameters("@d2").Value = DataGridView1.Rows(int).Cells(4).Value
                sComand.ExecuteNonQuery()
            Next

            MessageBox.Show("Rows saved successfully")

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        connsel.conn1.Close()
        connsel.conn1.Dispose()
    End Sub
    ''' <summary>
    ''' Inserts every grid row, or with onlyRow the one row that updateall2 did not find, with no
    ''' message of its own then.
    ''' </summary>
    Private Sub savedata2(Optional onlyRow As Integer = -1)
        Try
            Dim sCon As New MySqlConnection
            Dim sComand As New MySqlCommand

            sCon.ConnectionString = My.Settings.caragavotersdbConnectionString
            sComand.CommandText = "INSERT INTO masterlist2 (vno, vlegend, vname, vaddress, vbarangay, vprecintno) VALUES (@d1,@d2,@d3,@d4,@d5,@d6)"

            sComand.Parameters.Add("@d1", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d2", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d3", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d4", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d5", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d6", MySqlDbType.VarChar)

            sCon.Open()
            sComand.Connection = sCon

            For int As Integer = 0 To DataGridView1.Rows.Count() - 1
                ' With the default -1 the test is false and every row is inserted. With onlyRow =
                ' 3, rows 0 to 2 and 4 onward are skipped, so exactly one insert runs.
                If onlyRow >= 0 And int <> onlyRow Then Continue For
                ' Cells 0 to 3 go in order to vno, vlegend, vname and vaddress. updateall2 looks
                ' rows up by the same cell 2 that lands in vname.
                sComand.Parameters("@d1").Value = DataGridView1.Rows(int).Cells(0).Value
                sComand.Parameters("@d2").Value = DataGridView1.Rows(int).Cells(1).Value
                sComand.Parameters("@d3").Value = DataGridView1.Rows(int).Cells(2).Value
                sComand.Parameters("@d4").Value = DataGridView1.Rows(int).Cells(3).Value
                ' Barangay and precinct come from the form controls, not from the row, so every
                ' row inserted in one call gets the same two values.
                sComand.Parameters("@d5").Value = ComboBox1.Text()
                sComand.Parameters("@d6").Value = TextBox1.Text()
                sComand.ExecuteNonQuery()
            Next
            sCon.Close()

            If onlyRow < 0 Then MessageBox.Show("Rows saved successfully")

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        connsel.conn1.Close()
        connsel.conn1.Dispose()
    End Sub

    ''' <summary>
    ''' Fills ComboBox1 from purok. The first binding is replaced at once by the distinct values of
    ''' the third column (index 2), so the combo holds plain strings. ComboBox1.Text is then what
    ''' savedata, savedata2, savedataNotinList and updatenamesOnly store or match as the barangay.
    ''' Example: values X, X, Y in that column give the list X, Y, because Distinct keeps first
    ''' occurrences in order.
    ''' </summary>
    Private Sub selectbargy2()
        Dim dataAdapter As New MySqlDataAdapter("SELECT * FROM purok ORDER BY barangay ASC", connectionString)
        Dim dataTable As New DataTable()
        ' Fill opens the connection itself when it is closed and closes it again afterwards.
        dataAdapter.Fill(dataTable)
        ComboBox1.DataSource = dataTable
        ComboBox1.ValueMember = "barangay"
        ComboBox1.DisplayMember = "barangay"

        Dim uniqueValues As List(Of String) = dataTable.AsEnumerable().Select(Function(row) row.Field(Of String)(2)).Distinct().ToList()
        ComboBox1.DataSource = uniqueValues
        connectionString.Close()
        connectionString.Dispose()
    End Sub

    ''' <summary>
    ''' Writes TextBox1's text into empphoto of emplist. With no WHERE clause, every row of the
    ''' table gets the same value.
    ''' </summary>
    Private Sub update2()

        connsel.conns()
        cmd = New MySqlCommand("Update emplist set empphoto = @empphoto", connsel.conn1)
        cmd.Parameters.AddWithValue("@empphoto", TextBox1.Text)
        cmd.ExecuteNonQuery()
        connsel.conn1.Close()
        connsel.conn1.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        importfromtable()

    End Sub

    ''' <summary>
    ''' Rebinds the grid to every pco row sorted by names. After this, the grid's column indexes
    ''' follow pco's column order, which is what saveBCCofPCC and updatebccofpcc read.
    ''' </summary>
    Private Sub importfromtable()
        Try

            connsel.conns()
            cmd = New MySqlCommand("SELECT * FROM pco ORDER BY names ASC", connsel.conn1)
            ' This runs the SELECT once and discards the result. The adapter below runs the same
            ' command again to fill the DataSet.
            cmd.ExecuteNonQuery()
            connsel.conn1.Close()

            pagingAdapter = New MySqlDataAdapter(cmd)
            pagingDS = New DataSet
            pagingDS2 = New DataSet
            ' The connection is opened by hand before Fill. Fill leaves a connection in the state
            ' it found it, so it is closed explicitly afterwards.
            connsel.conn1.Open()
            pagingAdapter.Fill(pagingDS, "pco_table")
            connsel.conn1.Close()
            DataGridView1.DataSource = pagingDS
            DataGridView1.DataMember = "pco_table"

            ' Headers are set by position, but visibility and sizing below are set by column name.
            ' pco therefore needs at least eight columns, named id, names, purok, barangay, bcc,
            ' boo, contact and status. A missing one throws into the empty Catch, and the
            ' remaining formatting is skipped without any message.
            With DataGridView1
                .Columns(0).HeaderCell.Value = "ID"
                .Columns(1).HeaderCell.Value = "Name"
                .Columns(2).HeaderCell.Value = "Purok"
                .Columns(3).HeaderCell.Value = "Barangay"
                .Columns(4).HeaderCell.Value = "BCC"
                .Columns(7).HeaderCell.Value = "Status"
            End With
            DataGridView1.Columns("id").Visible = True
            DataGridView1.Columns("names").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("purok").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("barangay").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("bcc").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("boo").Visible = False
            DataGridView1.Columns("contact").Visible = False
            DataGridView1.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
        Finally

        End Try
        connsel.conclos()
    End Sub
    Private Sub importText()
        Try
            OpenFileDialog1.Title = "Please select a  file"
            OpenFileDialog1.InitialDirectory = "C:\Users\Administrator\Documents\2025 caraga\caraga-list of voters\2025\names export"
            OpenFileDialog1.Filter = "txt|*.txt"
            ' Cancelling the dialog leaves TextBox3 unchanged, so the previously chosen path is
            ' read again. An empty path throws, and the Catch shows the error.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                TextBox3.Text = OpenFileDialog1.FileName
            End If
            ' Read as UTF-8, the encoding the export below writes.
            Dim lines As String() = System.IO.File.ReadAllLines("" & TextBox3.Text & "", System.Text.Encoding.UTF8)

            For ctr As Integer = 0 To lines.Length - 1
                ' Each line becomes one row: it is split on the pipe and each field is trimmed,
                ' which removes the tabs the export writes around fields. Example: a line of tab,
                ' 12, tab, pipe, tab, A, tab gives the fields 12 and A.
                Dim temp As String() = lines(ctr).ToString.Split("|"c)
                Dim output(temp.Length - 1) As String
                For idx As Integer = 0 To temp.Length - 1
                    output(idx) = temp(idx).Trim
                Next

                ' Rows added before a failing line stay in the table, because the Catch stops
                ' the loop without removing them.
                table.Rows.Add(output)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes every grid cell to BACKUPmasterlist1.txt in the backup folder, replacing any earlier
    ''' file because StreamWriter opens it for overwrite. CreateDirectory does nothing if the folder
    ''' already exists.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        System.IO.Directory.CreateDirectory(My.Settings.backupFolder)
        Dim sw As New System.IO.StreamWriter(System.IO.Path.Combine(My.Settings.backupFolder, "BACKUPmasterlist1.txt"))

        For row As Integer = 0 To DataGridView1.Rows.Count() - 1
            For col As Integer = 0 To DataGridView1.Columns.Count() - 1
                ' Each cell except the last is written as tab, value, tab, pipe, and the last as
                ' tab, value. So cells a, b, c become tab a tab pipe tab b tab pipe tab c, and
                ' importText splits on the pipes and trims to get a, b, c back.
                If col = DataGridView1.Columns.Count() - 1 Then
                    sw.Write(vbTab & DataGridView1.Rows(row).Cells(col).Value.ToString)

                Else
                    sw.Write(vbTab & DataGridView1.Rows(row).Cells(col).Value.ToString + vbTab + "|")
                End If

            Next
            sw.WriteLine("")
        Next
        sw.Close()
        MessageBox.Show("Data Exported")
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        updatebccofpcc()

    End Sub
    ''' <summary>
    ''' Sets bccbrgy and bccpurok from cells 3 and 2 on the bccofpcc row matching the ID in cell 0
    ''' and the BCC name in cell 4, the same pair saveBCCofPCC inserts. It therefore expects the pco
    ''' layout loaded by importfromtable. A row with no match updates nothing and raises no error.
    ''' </summary>
    Private Sub updatebccofpcc()
        For int = 0 To DataGridView1.Rows.Count() - 1

            connsel.conns()
            Dim cmd2 = New MySqlCommand(My.Settings.caragavotersdbConnectionString, connsel.conn1)
            ' Assigning CommandText replaces the first constructor argument, so this statement is
            ' what runs.
            cmd2.CommandText = "update bccofpcc SET bccbrgy = @bccbrgy, bccpurok = @bccpurok WHERE pccidno = @pccidno AND bccname = @bccname"
            cmd2.Parameters.AddWithValue("@bccbrgy", DataGridView1.Rows(int).Cells(3).Value)
            cmd2.Parameters.AddWithValue("@bccpurok", DataGridView1.Rows(int).Cells(2).Value)
            cmd2.Parameters.AddWithValue("@pccidno", DataGridView1.Rows(int).Cells(0).Value)
            cmd2.Parameters.AddWithValue("@bccname", DataGridView1.Rows(int).Cells(4).Value)
            cmd2.ExecuteNonQuery()
            connsel.conclos()

        Next
        MsgBox("Successfully Updated", MsgBoxStyle.Information, "Update")
    End Sub
    ''' <summary>
    ''' Renames rows of full_data_nametes1 that match the number in cell 0 and the barangay selected
    ''' in ComboBox1, taking the new name from cell 1. A number with no match is left alone, and no
    ''' message is shown.
    ''' </summary>
    Private Sub updatenamesOnly()
        For int = 0 To DataGridView1.Rows.Count() - 1

            connsel.conns()
            Dim cmd2 = New MySqlCommand(My.Settings.caragavotersdbConnectionString, connsel.conn1)
            cmd2.CommandText = "update full_data_nametes1 SET name = @name WHERE number = @number AND barangay = @barangay"
            cmd2.Parameters.AddWithValue("@name", DataGridView1.Rows(int).Cells(1).Value)
            cmd2.Parameters.AddWithValue("@number", DataGridView1.Rows(int).Cells(0).Value)
            cmd2.Parameters.AddWithValue("@barangay", ComboBox1.Text)
            cmd2.ExecuteNonQuery()
            connsel.conclos()

        Next
    End Sub
    ''' <summary>
    ''' Inserts into full_data_nametes1 only the grid rows whose number is not already present under
    ''' the selected barangay. Rows that are found are skipped, not updated. Number plus barangay is
    ''' the same pair updatenamesOnly matches on.
    ''' </summary>
    Private Sub savedataNotinList()
        Try
            For int = 0 To DataGridView1.Rows.Count() - 1
                connsel.conns()
                cmd = New MySqlCommand("SELECT * FROM full_data_nametes1 where number = @number  AND barangay = @barangay", connsel.conn1)
                cmd.Parameters.AddWithValue("@number", DataGridView1.Rows(int).Cells(0).Value)
                cmd.Parameters.AddWithValue("@barangay", ComboBox1.Text)
                dr = cmd.ExecuteReader

                ' The Then branch is empty: a hit means the row already exists, so nothing is
                ' written for it.
                If dr.Read Then
                Else
                    ' The insert uses a fresh connection because the reader is still open on
                    ' connsel.conn1, and a connection with an open reader cannot run another
                    ' command.
                    Dim sCon As New MySqlConnection
                    Dim sComand As New MySqlCommand
                    sCon.ConnectionString = My.Settings.caragavotersdbConnectionString
                    sComand.CommandText = "INSERT INTO full_data_nametes1 ( number, name, address, birthday, Gender, precinct_number, barangay) VALUES (@d1,@d2,@d3,@d4,@d5,@d6,@d7)"

                    sComand.Parameters.Add("@d1", MySqlDbType.VarChar)
                    sComand.Parameters.Add("@d2", MySqlDbType.VarChar)
                    sComand.Parameters.Add("@d3", MySqlDbType.VarChar)
                    sComand.Parameters.Add("@d4", MySqlDbType.VarChar)
                    sComand.Parameters.Add("@d5", MySqlDbType.VarChar)
                    sComand.Parameters.Add("@d6", MySqlDbType.VarChar)
                    sComand.Parameters.Add("@d7", MySqlDbType.VarChar)

                    sCon.Open()
                    sComand.Connection = sCon

                    ' Cells 0 to 5 map in order to number, name, address, birthday, Gender and
                    ' precinct_number, which is the six-column layout that importText fills.
                    sComand.Parameters("@d1").Value = DataGridView1.Rows(int).Cells(0).Value
                    sComand.Parameters("@d2").Value = DataGridView1.Rows(int).Cells(1).Value
                    sComand.Parameters("@d3").Value = DataGridView1.Rows(int).Cells(2).Value
                    sComand.Parameters("@d4").Value = DataGridView1.Rows(int).Cells(3).Value
                    sComand.Parameters("@d5").Value = DataGridView1.Rows(int).Cells(4).Value
                    sComand.Parameters("@d6").Value = DataGridView1.Rows(int).Cells(5).Value
                    sComand.Parameters("@d7").Value = ComboBox1.Text()
                    sComand.ExecuteNonQuery()
                    sCon.Close()
                End If
            Next
            dr.Close()
            connsel.conn1.Close()
            MessageBox.Show("Rows saved successfully")

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            connsel.conn1.Close()
            connsel.conn1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Update-or-insert against masterlist2, keyed on the name in cell 2. A matching vname gets its
    ''' precinct set from TextBox1, and every row sharing that name changes. An unmatched row is
    ''' passed by index to savedata2. Each iteration calls connsel.conns before using the connection
    ''' and conclos at the end.
    ''' </summary>
    Private Sub updateall2()
        Try
            For int = 0 To DataGridView1.Rows.Count() - 1

                connsel.conns()
                cmd = New MySqlCommand("SELECT * FROM masterlist2 where vname = @vname", connsel.conn1)
                cmd.Parameters.AddWithValue("@vname", DataGridView1.Rows(int).Cells(2).Value)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    ' The reader must be closed before cmd2 runs on the same connection.
                    dr.Close()
                    Dim cmd2 = New MySqlCommand(My.Settings.caragavotersdbConnectionString, connsel.conn1)
                    cmd2.CommandText = "update masterlist2 set vprecintno=@vprecintno where vname = @vname"
                    cmd2.Parameters.AddWithValue("@vprecintno", TextBox1.Text)
                    cmd2.Parameters.AddWithValue("@vname", DataGridView1.Rows(int).Cells(2).Value)

                    cmd2.ExecuteNonQuery()
                Else
                    dr.Close()
                    ' Passing the index makes savedata2 insert only this row, so the message after
                    ' the loop is the only one shown for the whole run.
                    Call savedata2(int)
                End If
                connsel.conclos()
            Next

            MessageBox.Show("Rows updated successfully")

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            connsel.conn1.Close()
            connsel.conn1.Dispose()
        End Try
    End Sub

    Private Sub addnum()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        updateall()
    End Sub
    Private Sub loaddataa()
    End Sub
    ''' <summary>
    ''' Update-or-insert against full_data, reading the six-column layout. For each name in cell 1,
    ''' cells 2 to 5 overwrite address, birthday, Gender and precinct_number on every row with that
    ''' name.
    ''' </summary>
    Private Sub updateall()
        Try
            For int = 0 To DataGridView1.Rows.Count() - 1

                connsel.conns()
                ' The lookup matches name exactly, as the update below does, so a name that is not
                ' found is inserted as its own row.
                cmd = New MySqlCommand("SELECT * FROM full_data where name = @name", connsel.conn1)
                cmd.Parameters.AddWithValue("@name", DataGridView1.Rows(int).Cells(1).Value)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    dr.Close()
                    Dim cmd2 = New MySqlCommand(My.Settings.caragavotersdbConnectionString, connsel.conn1)
                    cmd2.CommandText = "update full_data set address=@address,birthday=@birthday,Gender=@Gender,precinct_number=@precinct_number where name=@name"
                    cmd2.Parameters.AddWithValue("@address", DataGridView1.Rows(int).Cells(2).Value)
                    cmd2.Parameters.AddWithValue("@birthday", DataGridView1.Rows(int).Cells(3).Value)
                    cmd2.Parameters.AddWithValue("@Gender", DataGridView1.Rows(int).Cells(4).Value)
                    cmd2.Parameters.AddWithValue("@precinct_number", DataGridView1.Rows(int).Cells(5).Value)
                    cmd2.Parameters.AddWithValue("@name", DataGridView1.Rows(int).Cells(1).Value)

                    cmd2.ExecuteNonQuery()
                Else
                    dr.Close()
                    ' savedata's Finally closes and disposes connsel.conn1, and the next iteration
                    ' calls connsel.conns before the connection is used again.
                    savedata(int)
                End If
            Next
            MessageBox.Show("Rows updated successfully")

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            connsel.conn1.Close()
            connsel.conn1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts every grid row, or with onlyRow the one row that updateall did not find, with no
    ''' message of its own then.
    ''' </summary>
    Private Sub savedata(Optional onlyRow As Integer = -1)
        Try

            Dim sCon As New MySqlConnection
            Dim sComand As New MySqlCommand
            sCon.ConnectionString = My.Settings.caragavotersdbConnectionString
            sComand.CommandText = "INSERT INTO full_data (name, address, birthday, Gender, precinct_number, barangay, number) VALUES (@d1,@d2,@d3,@d4,@d5,@d6,@d7)"

            sComand.Parameters.Add("@d1", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d2", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d3", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d4", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d5", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d6", MySqlDbType.VarChar)
            sComand.Parameters.Add("@d7", MySqlDbType.VarChar)


            sCon.Open()
            sComand.Connection = sCon
            For int As Integer = 0 To DataGridView1.Rows.Count() - 1
                If onlyRow >= 0 And int <> onlyRow Then Continue For
                ' Parameters are set by position in the INSERT's column order. So cells 1 to 5
                ' fill name through precinct_number, the barangay comes from ComboBox1, and the
                ' number in cell 0 goes last, to @d7. Example: row 7, N, Addr, B, G, P with combo
                ' X inserts name N, and so on, barangay X and number 7.
                sComand.Parameters(0).Value = DataGridView1.Rows(int).Cells(1).Value
                sComand.Parameters(1).Value = DataGridView1.Rows(int).Cells(2).Value
                sComand.Parameters(2).Value = DataGridView1.Rows(int).Cells(3).Value
                sComand.Parameters(3).Value = DataGridView1.Rows(int).Cells(4).Value
                sComand.Parameters(4).Value = DataGridView1.Rows(int).Cells(5).Value
                sComand.Parameters(5).Value = ComboBox1.Text()
                sComand.Parameters(6).Value = DataGridView1.Rows(int).Cells(0).Value


                sComand.ExecuteNonQuery()
            Next
            sCon.Close()
            If onlyRow < 0 Then MessageBox.Show("Rows saved successfully")

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            connsel.conn1.Close()
            connsel.conn1.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Shows the VB default instance of another form, so clicking again brings back the same
    ''' instance. Buttons 7, 10 and 11 do the same for their forms.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        MasterlistandOldList.Show()
    End Sub

    Private Sub TextBox3_DoubleClick(sender As Object, e As EventArgs) Handles TextBox3.DoubleClick
        importText()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' DataSource is late-bound here. With the six-column table bound, this removes its rows;
        ' after importfromtable, it clears the pco DataSet, emptying pco_table. Only the in-memory
        ' rows are removed, and the database is not touched.
        DataGridView1.DataSource.clear()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        List_of_X.Show()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        UpdateLetterInNames.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        cardNoAssign.Show()
    End Sub
End Class
