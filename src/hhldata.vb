' Maintains the household-leader rows of the lansania table and their coordinator links. At load
' the barangay combo is filled, or fixed to POBLACION for operator_a. Its selection refills the
' purok combo, and choosing a purok loads name suggestions from full_data, coordinator choices
' from pco and a 20-row page of lansania into the grid. A grid click copies a row into the input
' controls. Save, Update and Delete then act on those controls after a chain of contains-match
' name lookups across several tables. Connections are opened through conns and released through
' conclos around nearly every step.
Imports MySql.Data.MySqlClient
''' <summary>
''' Form for entering household leaders into lansania, grouped by barangay and purok, each tied to a
''' coordinator from pco. The cmd and dr fields are shared and replaced by each query method.
''' </summary>
Public Class hhldata
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    ''' <summary>
    ''' Row offset of the first grid row shown. It moves in steps of 20, is never negative after
    ''' Button5, and is reset to 0 only by clear.
    ''' </summary>
    Private scrollVal As Integer = 0
    ''' <summary>
    ''' Rebuilt by countpco over every lansania row. It is used only for counting, not for the grid.
    ''' </summary>
    Private pagingAdapter As New MySqlDataAdapter
    ''' <summary>
    ''' Holds the filtered command from the last fillist. Button5 and Button6 page with it, so
    ''' paging keeps the barangay and purok filter that was current when the grid was last loaded.
    ''' </summary>
    Private pagingAdapter2 As New MySqlDataAdapter
    Private pagingDS As New DataSet
    Private pagingDS2 As New DataSet
    ''' <summary>
    ''' This is the DataSet bound to the grid. Paging clears and refills it in place rather than
    ''' replacing it, so the grid binding stays intact.
    ''' </summary>
    Private pagingDS3 As New DataSet
    ''' <summary>
    ''' Set by countpco to the number of lansania rows.
    ''' </summary>
    Private sRecord_Count As Integer
    Private cmd As New MySqlCommand
    Private dr As MySqlDataReader
    ''' <summary>
    ''' Despite its name this is a connection object. The adapters below open and close it
    ''' themselves when it is closed.
    ''' </summary>
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)


    Private Sub hhldata_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        conclos()
    End Sub

    ''' <summary>
    ''' Filling the barangay list can raise barangay_SelectedIndexChanged, which cascades into
    ''' selectpurok and then the purok handler, so the name lists and the grid are loaded before
    ''' countpco runs.
    ''' </summary>
    Private Sub hhldata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        conns()
        selectbargy()
        countpco()
        ' purokid holds the id of the lansania row picked in the grid. Update and Delete refuse to
        ' run while it is blank.
        purokid.Visible = False
        ' The precinct box is filled only by the name lookup or a grid click, never by typing.
        precint.Enabled = False
        conn1.Close()
        conn1.Dispose()
        connectionString.Close()
        connectionString.Dispose()
        ' Drops the pooled physical connections so that the connections closed above are really
        ' released.
        MySql.Data.MySqlClient.MySqlConnection.ClearAllPools()

    End Sub

    Private Sub purok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles purok.SelectedIndexChanged
        ' Name suggestions, the grid page and the coordinator list all depend on the barangay and
        ' purok, so all three are reloaded on each purok change.
        namesugg()
        fillist()
        namesuggbcc()
    End Sub

    Private Sub barangay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles barangay.SelectedIndexChanged
        selectpurok()
        ' The coordinator text is blanked because the pco list will be reloaded for the new
        ' barangay.
        bcc.Text = ""
    End Sub

    Private Sub names_SelectedIndexChanged(sender As Object, e As EventArgs) Handles names.SelectedIndexChanged
        conclos()
        ' Looks up the precinct of the chosen name in full_data.
        selectinfo()
    End Sub

    Private Sub names_KeyDown(sender As Object, e As KeyEventArgs) Handles names.KeyDown
        If e.KeyCode = Keys.Enter Then
            Return
        End If
    End Sub

    Private Sub bcc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles bcc.SelectedIndexChanged
        conclos()
        selectinfobcc()
    End Sub

    ''' <summary>
    ''' Uses the same query, binding and distinct list as selectpurok.
    ''' </summary>
    Private Sub selectpurok1()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT * FROM purok WHERE barangay LIKE @brgy  ORDER BY purok ASC", connectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
            Dim table2 As DataTable = New DataTable()
            adapter.Fill(table2)
            purok.DataSource = table2
            purok.ValueMember = "purok"
            purok.DisplayMember = "purok"
            Dim uniqueValues As List(Of String) = table2.AsEnumerable().[Select](Function(row) row.Field(Of String)(1)).Distinct().ToList()
            purok.DataSource = uniqueValues
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub selectbargy()
        ' operator_a gets a one-item list with DropDownList style, so no other barangay can be
        ' chosen or typed.
        If Dashboard.Label17.Text = "operator_a" Then

            barangay.Items.Clear()
            barangay.DropDownStyle = ComboBoxStyle.DropDownList
            barangay.Items.Add("POBLACION")
            barangay.SelectedItem = "POBLACION"
        Else
            Try
                Dim adapter As New MySqlDataAdapter("SELECT * FROM purok ORDER BY barangay ASC", connectionString)
                Dim table2 As DataTable = New DataTable()
                adapter.Fill(table2)
                barangay.DataSource = table2
                barangay.ValueMember = "barangay"
                barangay.DisplayMember = "barangay"
                ' Reads the third column of purok by position. Because rows come ordered by
                ' barangay and Distinct keeps first occurrences, the list stays sorted: rows
                ' (1,P1,A), (2,P2,A), (3,P1,B) give A, B.
                Dim uniqueValues As List(Of String) = table2.AsEnumerable().[Select](Function(row) row.Field(Of String)(2)).Distinct().ToList()
                barangay.DataSource = uniqueValues
            Catch ex As Exception
                MsgBox(ex.Message())
            Finally
            End Try
        End If
        conclos()
    End Sub

    Private Sub selectpurok()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT * FROM purok WHERE barangay LIKE @brgy  ORDER BY purok ASC", connectionString)
            ' The match is contains, not equals, so "SAN" would bring in the puroks of every
            ' barangay whose name holds "SAN".
            adapter.SelectCommand.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
            Dim table2 As DataTable = New DataTable()
            adapter.Fill(table2)
            purok.DataSource = table2
            purok.ValueMember = "purok"
            purok.DisplayMember = "purok"
            ' Column 1 is taken as the purok name. Duplicates across barangays that matched the
            ' contains filter collapse into one entry, still in purok order.
            Dim uniqueValues As List(Of String) = table2.AsEnumerable().[Select](Function(row) row.Field(Of String)(1)).Distinct().ToList()
            purok.DataSource = uniqueValues
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub selectinfo()
        Try
            conns()
            Dim com As New MySqlCommand("SELECT * FROM full_data where name LIKE @name", conn1)
            com.Parameters.AddWithValue("@name", "%" & names.Text & "%")
            Dim rd As MySqlDataReader
            rd = com.ExecuteReader(CommandBehavior.CloseConnection)
            ' Every matching row overwrites the box, so with a contains match the precinct of the
            ' last row returned wins. For example, "ANA" matches both "ANA CRUZ" and "SANTIANA". A
            ' NULL precinct_number fails the string conversion and ends in the Catch message box.
            While rd.Read

                precint.Text = rd("precinct_number")

            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conclos()
    End Sub

    Private Sub selectinfobcc()
        Try
            conns()
            Dim com As New MySqlCommand("SELECT * FROM full_data where name LIKE @name", conn1)
            com.Parameters.AddWithValue("@name", "%" & bcc.Text & "%")
            Dim rd As MySqlDataReader
            rd = com.ExecuteReader(CommandBehavior.CloseConnection)
            ' Same last-row-wins rule as selectinfo, but for the coordinator name, with the result
            ' written to Label10.
            While rd.Read

                Label10.Text = rd("precinct_number")

            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conclos()
    End Sub

    Private Sub namesugg()
        Try
            Dim adapter As MySqlDataAdapter = Nothing
            Dim table As DataTable
            Try
                ' The purok is matched against the address column of full_data. An empty purok
                ' gives "%%" and matches every address in the barangay.
                adapter = New MySqlDataAdapter("SELECT * FROM full_data where barangay LIKE  @brgy AND address LIKE  @purok  ORDER BY name ASC", connectionString)
                adapter.SelectCommand.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
                adapter.SelectCommand.Parameters.AddWithValue("@purok", "%" & purok.Text & "%")
                table = New DataTable()
                adapter.Fill(table)

                With names
                    .DataSource = table
                    .DisplayMember = "name"
                    .ValueMember = "name"
                    .DropDownStyle = ComboBoxStyle.DropDown
                    ' Suggestions come from the bound list, so typing completes to names of people
                    ' living in the selected barangay and purok.
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    .AutoCompleteSource = AutoCompleteSource.ListItems
                End With
            Catch ex As Exception
                MsgBox(ex.Message())
            End Try
        Finally
        End Try
        conclos()
    End Sub

    Private Sub namesuggbcc()
        Try
            Dim adapter As MySqlDataAdapter = Nothing
            Dim table As DataTable
            Try
                ' Coordinators are listed newest id first. DropDownList style means a coordinator
                ' can only be picked from this list.
                adapter = New MySqlDataAdapter("SELECT * FROM pco where barangay LIKE  @brgy ORDER  BY id DESC", connectionString)
                adapter.SelectCommand.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
                table = New DataTable()
                adapter.Fill(table)

                With bcc
                    .DataSource = table
                    .DisplayMember = "names"
                    .ValueMember = "names"
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    .AutoCompleteSource = AutoCompleteSource.ListItems
                End With
            Catch ex As Exception
                MsgBox(ex.Message())
            End Try
        Finally
        End Try
        conclos()
    End Sub

    ''' <summary>
    ''' Returns the grid to its first page and blanks purokid, so the next Update or Delete needs a
    ''' fresh grid click.
    ''' </summary>
    Private Sub clear()

        scrollVal = 0
        fillist()
        Label3.Text = ""
        purokid.Text = ""
        conclos()
    End Sub

    Private Sub fillist()
        Try
            conns()
            cmd = New MySqlCommand("SELECT * FROM lansania where barangay LIKE  @brgy AND purok =@purok1  ORDER BY id DESC", conn1)
            cmd.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
            ' This is an exact match on the selected purok string, unlike the contains match used
            ' for the barangay.
            cmd.Parameters.Add("@purok1", MySqlDbType.VarChar, 100).Value = purok.SelectedValue
            ' The SELECT is executed once and its result discarded. The rows are actually read by
            ' the adapter Fill below.
            cmd.ExecuteNonQuery()
            conn1.Close()
            pagingAdapter2 = New MySqlDataAdapter(cmd)
            pagingDS3 = New DataSet
            conn1.Open()
            ' Fill runs the whole query but keeps only up to 20 rows starting at scrollVal. Rows
            ' are ordered by id descending, so with scrollVal 40 the grid shows the 41st to 60th
            ' newest rows.
            pagingAdapter2.Fill(pagingDS3, scrollVal, 20, "lansania_table")
            conn1.Close()
            ' Under Mono a new DataSource over a filled grid fails unless the old one is dropped first.
            DataGridView1.DataSource = Nothing
            DataGridView1.DataSource = pagingDS3
            DataGridView1.DataMember = "lansania_table"

            With DataGridView1
                ' Headers are set by position, so they rely on the column order of the lansania
                ' table.
                .Columns(1).HeaderCell.Value = "Name"
                .Columns(2).HeaderCell.Value = "Purok"
                .Columns(3).HeaderCell.Value = "Barangay"
                .Columns(4).HeaderCell.Value = "PCC"
                .Columns(7).HeaderCell.Value = "Status"
            End With
            ' The id, boo and contact columns stay in the grid's data but are hidden. The cell
            ' click still reads id and contact from them.
            DataGridView1.Columns("id").Visible = False

            DataGridView1.Columns("names").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("purok").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("barangay").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("pcc").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("boo").Visible = False
            DataGridView1.Columns("contact").Visible = False
            DataGridView1.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
            Dashboard.counters()

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
        conclos()
        ' The distinct-name count in Label5 is refreshed after every grid reload.
        countpco()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' If either connection is found open, this click only closes it and does not page, so
            ' a second click is needed.
            If conn1.State = ConnectionState.Open Then
                conn1.Close()
                conn1.Dispose()
            ElseIf connectionString.State = ConnectionState.Open Then
                connectionString.Close()
                connectionString.Dispose()
            Else

                ' Steps back one page and clamps at zero. For example, 20 becomes 0, and 0 becomes
                ' -20, which is then set to 0.
                scrollVal -= 20

                If scrollVal <= 0 Then
                    scrollVal = 0
                End If
                pagingDS3.Clear()
                ' Reuses the adapter from the last fillist. Until fillist has succeeded, this Fill
                ' fails and the error goes to the message box.
                pagingAdapter2.Fill(pagingDS3, scrollVal, 20, "lansania_table")

                If conn1.State = ConnectionState.Open Then
                    conn1.Close()
                    conn1.Dispose()
                ElseIf connectionString.State = ConnectionState.Open Then
                    connectionString.Close()
                    connectionString.Dispose()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            If conn1.State = ConnectionState.Open Then
                conn1.Close()
                conn1.Dispose()
            ElseIf connectionString.State = ConnectionState.Open Then
                connectionString.Close()
                connectionString.Dispose()
            Else
                ' There is no upper limit. With 35 matching rows, offsets 0 and 20 show 20 and 15
                ' rows, offset 40 shows an empty grid, and further clicks keep increasing
                ' scrollVal until Button5, clear or fillist brings it back.
                scrollVal += 20

                If scrollVal <= 0 Then
                    scrollVal = 0
                End If
                pagingDS3.Clear()
                pagingAdapter2.Fill(pagingDS3, scrollVal, 20, "lansania_table")
                If conn1.State = ConnectionState.Open Then
                    conn1.Close()
                    conn1.Dispose()
                ElseIf connectionString.State = ConnectionState.Open Then
                    connectionString.Close()
                    connectionString.Dispose()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                ' RowIndex is -1 for the header row, which is ignored.
                If e.RowIndex >= 0 Then
                    Dim i As Integer
                    i = .CurrentRow.Index
                    ' These cell positions must follow the lansania column order: 0 id, 1 names, 2
                    ' purok, 3 barangay, 4 pcc, 6 contact, 7 status, 8 precint, 9 cardno. The headers in
                    ' fillist depend on the same order, so reordering the table breaks both.
                    purokid.Text = .Rows(i).Cells(0).Value.ToString
                    names.Text = .Rows(i).Cells(1).Value.ToString
                    ' Label1 keeps the name as loaded from the row, so updateentry2 can still find
                    ' the old links after names.Text is edited.
                    Label1.Text = .Rows(i).Cells(1).Value.ToString
                    purok.Text = .Rows(i).Cells(2).Value.ToString
                    barangay.Text = .Rows(i).Cells(3).Value.ToString
                    bcc.Text = .Rows(i).Cells(4).Value.ToString
                    contact.Text = .Rows(i).Cells(6).Value.ToString

                    precint.Text = .Rows(i).Cells(8).Value.ToString
                    votemj.Text = .Rows(i).Cells(7).Value.ToString
                    cardno.Text = .Rows(i).Cells(9).Value.ToString
                End If
            End With

        Catch
        End Try
        conclos()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Any connection left open is released before the lookup chain starts.
        conclos()
        Try
            ' A save is refused if the name is contained in any name in lansania, pco, full_data_entry
            ' or bcc, and it must appear in full_data. For example, "ANA" is refused if "SANTIANA"
            ' is already in lansania.
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or bcc.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                conns()
                cmd = New MySqlCommand("SELECT * FROM lansania where names LIKE  @name", conn1)
                cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                ' Each lookup overwrites the shared cmd and dr without closing the previous
                ' reader. Every new lookup calls conns first.
                dr = cmd.ExecuteReader
                If dr.Read Then
                    MessageBox.Show("NAME ALREADY IN LANSANIA", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    conns()
                    cmd = New MySqlCommand("SELECT * FROM pco where names LIKE  @name", conn1)
                    cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                    dr = cmd.ExecuteReader
                    If dr.Read Then

                        MessageBox.Show("NAME ALREADY IN PCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        conns()
                        cmd = New MySqlCommand("SELECT * FROM full_data_entry where name LIKE  @name", conn1)
                        cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                        dr = cmd.ExecuteReader
                        If dr.Read Then
                            MessageBox.Show("NAME ALREADY IN Data Entry", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        Else
                            conns()
                            cmd = New MySqlCommand("SELECT * FROM bcc where names LIKE  @name", conn1)
                            cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                            dr = cmd.ExecuteReader
                            If dr.Read Then
                                MessageBox.Show("NAME ALREADY IN BCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Else
                                conns()
                                cmd = New MySqlCommand("SELECT * FROM full_data where name LIKE  @name", conn1)
                                cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                                dr = cmd.ExecuteReader
                                If dr.Read Then
                                    ' Reached only when the name is absent from all four other
                                    ' tables and contained in at least one full_data name.
                                    savehhl()
                                Else
                                    MessageBox.Show("Name Not in Master List", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End If

                            End If
                        End If

                    End If
                End If
            End If
            ' clear runs after every outcome, including refusals, so the form returns to the first
            ' grid page each time.
            clear()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        ' This sits outside the Try, so for operator_b and operator_c sqlbackuperclik runs after
        ' every Save click, whether a row was saved, refused or failed.
        If Dashboard.Label17.Text = "operator_b" Or Dashboard.Label17.Text = "operator_c" Then
            sqlbackuperclik()
        Else

        End If

        conclos()
    End Sub

    Private Sub savehhl()
        Try
            conns()
            cmd = New MySqlCommand("SELECT * FROM pco where names LIKE  @pcc", conn1)
            ' The coordinator only has to be contained in some pco name, and the typed text is
            ' what gets stored. For example, "CRUZ" passes if pco has "DELA CRUZ", and pcc is then
            ' saved as "CRUZ".
            cmd.Parameters.AddWithValue("@pcc", "%" & bcc.Text & "%")
            dr = cmd.ExecuteReader
            If dr.Read Then
                conns()
                ' The status column takes the votemj box, and precint takes the looked-up precinct
                ' shown in the disabled box.
                cmd = New MySqlCommand("Insert into lansania (names,purok,barangay,pcc,contact,precint,status,cardno) Values (@names, @purok,@barangay, @pcc, @contact, @precint, @status, @cardno)", conn1)
                cmd.Parameters.AddWithValue("@names", names.Text)
                cmd.Parameters.AddWithValue("@purok", purok.Text)
                cmd.Parameters.AddWithValue("@barangay", barangay.Text)
                cmd.Parameters.AddWithValue("@pcc", bcc.Text)
                cmd.Parameters.AddWithValue("@contact", contact.Text)
                cmd.Parameters.AddWithValue("@precint", precint.Text)
                cmd.Parameters.AddWithValue("@status", votemj.Text)
                cmd.Parameters.AddWithValue("@cardno", cardno.Text)
                cmd.ExecuteNonQuery()
                conn1.Close()
                MsgBox("Successfully Saved", vbInformation, "Save")
            Else
                MessageBox.Show("NAME IS NOT PCC, PLEASE SELECT PCC NAME", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try

        conclos()
    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        conclos()
        Try
            ' purokid is required here, unlike Save, because the UPDATE is keyed on the row id
            ' from the grid click.
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or bcc.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                ' Unlike Save, there is no lansania check here, because the row being edited is itself
                ' in lansania and its own name would always match.
                cmd = New MySqlCommand("SELECT * FROM pco where names LIKE @name", conn1)
                cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                dr = cmd.ExecuteReader
                If dr.Read Then
                    MessageBox.Show("NAME ALREADY IN PCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    conns()
                    cmd = New MySqlCommand("SELECT * FROM full_data_entry where name LIKE @name", conn1)
                    cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                    dr = cmd.ExecuteReader

                    If dr.Read Then
                        MessageBox.Show("NAME ALREADY IN Data Entry", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        conns()
                        cmd = New MySqlCommand("SELECT * FROM bcc where names LIKE @name", conn1)
                        cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                        dr = cmd.ExecuteReader
                        If dr.Read Then
                            MessageBox.Show("NAME ALREADY IN BCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else


                            conns()
                            cmd = New MySqlCommand("SELECT * FROM full_data where name LIKE @name", conn1)
                            cmd.Parameters.AddWithValue("@name", "%" & names.Text & "%")
                            dr = cmd.ExecuteReader
                            If dr.Read Then
                                ' The members are relinked before the lansania row changes, because
                                ' Label1 still holds the old name at that point.
                                updateentry2()
                                conns()
                                Dim updcmd As MySqlCommand = New MySqlCommand("UPDATE `lansania` SET `names`=@d1,`purok`=@d2,`barangay`=@d3,`pcc`=@d4,`contact`=@d5,`precint`=@d6,`status`=@d8,`cardno`=@d9 WHERE `id` =@d7", conn1)
                                ' The id comes from the hidden purokid box. Text that is not a
                                ' number makes the command fail into the Catch.
                                updcmd.Parameters.Add("@d7", MySqlDbType.Int64).Value = purokid.Text
                                updcmd.Parameters.Add("@d1", MySqlDbType.Text).Value = names.Text
                                updcmd.Parameters.Add("@d2", MySqlDbType.VarChar).Value = purok.Text
                                updcmd.Parameters.Add("@d3", MySqlDbType.VarChar).Value = barangay.Text
                                updcmd.Parameters.Add("@d4", MySqlDbType.VarChar).Value = bcc.Text
                                updcmd.Parameters.Add("@d5", MySqlDbType.VarChar).Value = contact.Text
                                updcmd.Parameters.Add("@d6", MySqlDbType.VarChar).Value = precint.Text
                                updcmd.Parameters.Add("@d8", MySqlDbType.VarChar).Value = votemj.Text
                                updcmd.Parameters.Add("@d9", MySqlDbType.VarChar).Value = cardno.Text
                                ' Exactly one affected row counts as success. Any other count
                                ' shows the error message.
                                If updcmd.ExecuteNonQuery = 1 Then
                                    MessageBox.Show("Successfully Updated")
                                Else
                                    MessageBox.Show("ERROR Update")
                                End If
                                ' clear runs only on this branch. Refusals earlier in the chain
                                ' leave the form as it was.
                                clear()
                            Else
                                If MsgBox("'" & names.Text & "' Not found in Masterlist, please retype the name or search from masterlist", MsgBoxStyle.Exclamation, "Delete") = MsgBoxResult.Ok Then
                                End If
                            End If

                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' Delete needs a grid-picked row but, unlike Save and Update, not a coordinator.
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Nothing changes unless the user answers Yes.
                If MsgBox("Are you sure do you want to delete?", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                    ' Member links are blanked before the lansania row is removed. The check uses a
                    ' contains match, but the update matches the name exactly.
                    updateentry()
                    conns()
                    cmd = New MySqlCommand("Delete from lansania where id = @id", conn1)
                    cmd.Parameters.AddWithValue("@id", purokid.Text)
                    ' The row is removed by id alone, whatever the name fields now show.
                    cmd.ExecuteNonQuery()
                    MsgBox("Successfully Deleted", vbInformation, "Deleted")
                    ' The grid is reloaded here, and clear reloads it again from offset 0.
                    fillist()
                    clear()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub updateentry()
        Try
            ' Repeats the caller's input check, so the method can stand alone.
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                cmd = New MySqlCommand("SELECT * FROM full_data_entry where pco LIKE  @pco and barangay LIKE @brgy", conn1)
                cmd.Parameters.AddWithValue("@pco", "%" & names.Text & "%")
                cmd.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
                dr = cmd.ExecuteReader
                ' If no member row holds the name in its pco column for this barangay, the method
                ' does nothing.
                If dr.Read Then
                    ' The box offers only OK, so once it is closed the blanking always follows.
                    If MsgBox("Member with assigned LANSANIA will update to blank LANSANIA", MsgBoxStyle.Exclamation, "Delete") = MsgBoxResult.Ok Then
                        conns()
                        cmd = New MySqlCommand("Update full_data_entry set pco = '' where pco LIKE  @pco and barangay LIKE @brgy", conn1)
                        ' For example, a member whose pco is "JUAN DELA CRUZ JR" makes the check
                        ' pass when deleting "JUAN DELA CRUZ". Only members whose pco equals "JUAN
                        ' DELA CRUZ" are blanked.
                        cmd.Parameters.AddWithValue("@pco", names.Text)
                        cmd.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
                        cmd.ExecuteNonQuery()
                    End If
                Else

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub updateentry2()
        Try
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                cmd = New MySqlCommand("SELECT * FROM full_data_entry where pco LIKE  @pco and barangay LIKE @brgy", conn1)
                cmd.Parameters.AddWithValue("@pco", "%" & names.Text & "%")
                cmd.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
                dr = cmd.ExecuteReader
                ' If any member in the barangay already has a pco containing the new name, nothing
                ' is relinked. Only when none do are the old links moved.
                If dr.Read Then

                Else
                    If MsgBox("Member with assigned LANSANIA will update to '" & names.Text & "' ", MsgBoxStyle.Exclamation, "Delete") = MsgBoxResult.Ok Then
                        conns()
                        ' Members linked to the old name in Label1 are moved to the new name. For
                        ' example, renaming "ANA CRUZ" to "ANA CRUZ DIAZ" finds no "%ANA CRUZ
                        ' DIAZ%" links, so rows with pco "ANA CRUZ" become "ANA CRUZ DIAZ". With
                        ' the name unchanged and members already linked, this step is skipped.
                        cmd = New MySqlCommand("Update full_data_entry set pco = @newpco where pco LIKE  @oldpco and barangay LIKE @brgy", conn1)
                        cmd.Parameters.AddWithValue("@newpco", names.Text)
                        cmd.Parameters.AddWithValue("@oldpco", Label1.Text)
                        cmd.Parameters.AddWithValue("@brgy", "%" & barangay.Text & "%")
                        cmd.ExecuteNonQuery()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    ''' <summary>
    ''' Handles both Button4 and Button7 as a full form reset.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, Button7.Click
        ' Removing every control and calling InitializeComponent builds a fresh set of controls
        ' with their Handles wiring. Fields such as scrollVal keep their values, so the reloaded
        ' grid opens at the current offset.
        Me.Controls.Clear() 'Clear Controls
        InitializeComponent() 'Reinitialize Components
        ' Reruns the load sequence, passing the event args as the sender.
        hhldata_Load(e, e)
        Me.Refresh()
    End Sub

    Private Sub countpco()
        Try
            conns()
            cmd = New MySqlCommand("SELECT * FROM lansania ORDER BY id ASC", conn1)
            ' As in fillist, the SELECT result is discarded. The adapter Fill that follows reads
            ' the rows.
            cmd.ExecuteNonQuery()
            conn1.Close()
            pagingAdapter = New MySqlDataAdapter(cmd)
            pagingDS2 = New DataSet
            conn1.Open()
            pagingAdapter.Fill(pagingDS2, "lansania_table")
            conn1.Close()
            ' Total number of lansania rows, duplicates included.
            sRecord_Count = pagingDS2.Tables(0).Rows.Count
            Dim table2 As DataTable = New DataTable()
            Dim uniqueValuesCount As Integer
            pagingAdapter.Fill(table2)
            ' Counts distinct values of column 1, the names column per the grid headers. For
            ' example, names A, B and A give 2.
            uniqueValuesCount = table2.AsEnumerable().[Select](Function(row) row.Field(Of String)(1)).Distinct().Count()
            Label5.Text = uniqueValuesCount
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    Private Sub names_KeyPress(sender As Object, e As KeyPressEventArgs) Handles names.KeyPress
        ' Typed characters become upper case, so names are entered in capitals before they are
        ' used in the contains-match lookups.
        e.KeyChar = UCase(e.KeyChar)
    End Sub
End Class
