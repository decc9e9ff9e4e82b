' Keeps pco records in a MySQL database through a WinForms form: combo boxes list barangays,
' puroks and names, DataGridView1 pages pco rows ten at a time, and a click on a row fills the
' input boxes. Save, Update and Delete first check the typed name against other tables with
' substring LIKE queries, then write pco, and afterwards call clear, which reloads the grid
' through fillist and blanks the boxes. The hidden purokid box carries the selected pco id, which
' bccofpcc rows use as pccidno; bccfromtable lists those links in DataGridView2. Most methods
' share the cmd and dr fields. fillist must run before the paging buttons, because it assigns the
' adapter and DataSet that they refill.
Imports MySql.Data.MySqlClient
Public Class pco
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    ''' <summary>
    ''' Offset of the first pco row on the current page. It starts at 0, fillist reads it, and
    ''' Button5 and Button6 move it by 10.
    ''' </summary>
    Dim scrollVal As Integer
    ''' <summary>
    ''' Assigned by fillist. Previous and Next re-run its query into the "pco_table" member;
    ''' bccfromtable uses an adapter and DataSet of its own.
    ''' </summary>
    Dim pagingAdapter As MySqlDataAdapter
    ''' <summary>
    ''' Holds only the current page, from offset scrollVal for 10 rows, under the table name
    ''' "pco_table" that DataGridView1 binds to.
    ''' </summary>
    Dim pagingDS As DataSet
    ''' <summary>
    ''' Receives the full unpaged result of the same fillist query.
    ''' </summary>
    Dim pagingDS2 As DataSet
    ''' <summary>
    ''' Shared command. Most methods replace it with a new MySqlCommand. loadnames and namesuggbcc
    ''' only set properties on it, so it must already be assigned; countpco assigns it during
    ''' pco_Load.
    ''' </summary>
    Dim cmd As MySqlCommand
    ''' <summary>
    ''' Shared reader. Each roster check assigns it and calls conns() before the next query.
    ''' </summary>
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' A MySqlConnection built from the settings string, not a string. The adapters handed this
    ''' connection open and close it themselves during Fill.
    ''' </summary>
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    Private Sub pco_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        conclos()
    End Sub
    ''' <summary>
    ''' conns() runs first. selectbargy then fills the barangay list and countpco sets the count
    ''' label. After that the boxes are blanked and the hidden purokid, Label1 and bccid boxes are
    ''' kept out of view, because they only carry ids and the loaded name between handlers.
    ''' </summary>
    Private Sub pco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        conns()
        selectbargy()
        countpco()
        purokid.Visible = False
        names.Text = ""
        bcc.Text = ""
        purok.Text = ""
        Label1.Visible = False
        bccid.Visible = False
        conclos()

    End Sub
    ''' <summary>
    ''' The grid is filtered by the barangay box only, not by purok. The name list is then reloaded
    ''' for the same barangay.
    ''' </summary>
    Private Sub purok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles purok.SelectedIndexChanged
        fillist()
        namesugg()

    End Sub
    ''' <summary>
    ''' A new barangay rebuilds the purok list. Any bcc text picked for the old barangay is dropped.
    ''' </summary>
    Private Sub barangay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles barangay.SelectedIndexChanged
        selectpurok()
        bcc.Text = ""
    End Sub
    Private Sub names_SelectedIndexChanged(sender As Object, e As EventArgs) Handles names.SelectedIndexChanged
        selectinfo()
    End Sub
    Private Sub names_KeyDown(sender As Object, e As KeyEventArgs) Handles names.KeyDown

    End Sub
    Private Sub bcc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles bcc.SelectedIndexChanged
        selectinfobcc()
    End Sub
    ''' <summary>
    ''' Same query and binding as selectpurok.
    ''' </summary>
    Private Sub selectpurok1()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT * FROM purok WHERE barangay LIKE @barangay  ORDER BY purok ASC", connectionString)
            ' The barangay is matched as a substring. For example, "SAN" matches both "SAN ISIDRO"
            ' and "SAN JOSE", so both sets of puroks show.
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
            Dim table As New DataTable()
            adapter.Fill(table)
            Me.purok.DataSource = table
            Me.purok.ValueMember = "purok"
            Me.purok.DisplayMember = "purok"

            ' The table binding is replaced by the distinct values of the second column. Distinct
            ' keeps the first-seen order, which is the ORDER BY purok order: rows P1, P1, P2
            ' become the list P1, P2.
            Dim purokList As List(Of String) = table.AsEnumerable().Select(Function(row) row.Field(Of String)(1)).Distinct().ToList()
            purok.DataSource = purokList

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub
    ''' <summary>
    ''' When Dashboard.Label17 reads "encoderA", the barangay box is locked to POBLACION, because
    ''' DropDownList blocks typing. Any other value lists every barangay found in the purok table.
    ''' </summary>
    Private Sub selectbargy()
        If Dashboard.Label17.Text = "encoderA" Then
            barangay.Items.Clear()
            barangay.DropDownStyle = ComboBoxStyle.DropDownList
            barangay.Items.Add("POBLACION")
            barangay.SelectedItem = "POBLACION"
        Else
            Try
                Dim adapter As New MySqlDataAdapter("SELECT * FROM purok ORDER BY barangay ASC", connectionString)
                Dim table As New DataTable()
                adapter.Fill(table)
                Me.barangay.DataSource = table
                Me.barangay.ValueMember = "barangay"
                Me.barangay.DisplayMember = "barangay"
                ' Takes the distinct values of the third column in barangay order and rebinds the
                ' box to that plain list.
                Dim purokLista As List(Of String) = table.AsEnumerable().Select(Function(rowa) rowa.Field(Of String)(2)).Distinct().ToList()
                barangay.DataSource = purokLista
            Catch ex As Exception
                MsgBox(ex.Message())
            Finally
            End Try
        End If
        conclos()
    End Sub
    ''' <summary>
    ''' Lists the puroks of the barangay typed or selected. An empty barangay becomes "%%", which
    ''' matches every non-null barangay.
    ''' </summary>
    Private Sub selectpurok()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT * FROM purok WHERE barangay LIKE @barangay  ORDER BY purok ASC", connectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
            Dim table As New DataTable()
            adapter.Fill(table)
            Me.purok.DataSource = table
            Me.purok.ValueMember = "purok"
            Me.purok.DisplayMember = "purok"

            Dim purokList As List(Of String) = table.AsEnumerable().Select(Function(row) row.Field(Of String)(1)).Distinct().ToList()
            purok.DataSource = purokList

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub
    ''' <summary>
    ''' Puts a precinct number for the typed name into precint. With several substring matches the
    ''' loop overwrites the box each time, so it ends with the last row read; "ANA" could match both
    ''' "ANA CRUZ" and "DIANA LIM". The box is disabled only when at least one row matched. With no
    ''' match it keeps its old text and stays enabled.
    ''' </summary>
    Private Sub selectinfo()
        conns()
        Dim cmd2 As MySqlCommand = New MySqlCommand("SELECT * FROM full_data where name LIKE @name", conn1)
        cmd2.Parameters.AddWithValue("@name", "%" + names.Text + "%")
        Dim dr As MySqlDataReader = cmd2.ExecuteReader(CommandBehavior.CloseConnection)
        If dr.HasRows Then
            While dr.Read()
                precint.Text = dr("precinct_number")
                precint.Enabled = False
            End While
        Else
        End If
        conclos()
    End Sub
    ''' <summary>
    ''' Same lookup as selectinfo, for the bcc name, into Label10. With no match the loop body never
    ''' runs and Label10 keeps its previous text.
    ''' </summary>
    Private Sub selectinfobcc()
        conns()
        Dim cmd2 As MySqlCommand = New MySqlCommand("SELECT * FROM full_data where name LIKE @name", conn1)
        cmd2.Parameters.AddWithValue("@name", "%" + bcc.Text + "%")
        Dim dr As MySqlDataReader = cmd2.ExecuteReader(CommandBehavior.CloseConnection)
        While dr.Read()
            Label10.Text = dr("precinct_number")
        End While
        conclos()
    End Sub
    ''' <summary>
    ''' The barangay is matched exactly here, unlike the LIKE filters elsewhere. The DropDown style
    ''' lets the user type a name that is not in the list, and the Save checks then judge that typed
    ''' text.
    ''' </summary>
    Private Sub namesugg()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT * FROM full_data where barangay = @barangay ORDER BY name ASC", connectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            Dim table As New DataTable()
            adapter.Fill(table)
            With names
                .DataSource = table
                .DisplayMember = "name"
                .ValueMember = "name"
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems
            End With

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub
    ''' <summary>
    ''' Fills the names box's custom autocomplete list with every full_data name that contains the
    ''' current text. It uses the shared cmd and opens conn1 itself.
    ''' </summary>
    Private Sub loadnames()
        Try
            conn1.Open()
            Dim table As New DataTable()
            With cmd
                .Connection = conn1
                .CommandText = "Select * FROM full_data where name LIKE  @name ORDER BY name ASC"
                .Parameters.Clear()
                .Parameters.AddWithValue("@name", "%" + names.Text + "%")
            End With
            Dim adapter As New MySqlDataAdapter()
            adapter.SelectCommand = cmd
            adapter.Fill(table)
            Me.names.AutoCompleteCustomSource.Clear()
            For Each row As DataRow In table.Rows
                names.AutoCompleteCustomSource.Add(CStr(row("name")))
            Next
            adapter.Dispose()

            conn1.Close()

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
        End Try
        conclos()
    End Sub

    ''' <summary>
    ''' Binds the bcc box to the bcc rows whose barangay contains the barangay text. The Catch is
    ''' empty, so a failed query leaves the box as it was, with no message.
    ''' </summary>
    Private Sub namesuggbcc()
        Try
            conn1.Open()
            Dim table As New DataTable()
            With cmd
                .Connection = conn1
                .CommandText = "SELECT * FROM bcc where barangay LIKE  @barangay  ORDER BY names ASC"
                .Parameters.Clear()
                .Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
            End With
            Dim adapter As New MySqlDataAdapter()
            adapter.SelectCommand = cmd
            adapter.Fill(table)
            ' The same command runs a second time only to test HasRows. CloseConnection ties
            ' conn1's closing to this reader.
            dr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If dr.HasRows Then
                With bcc
                    ' The style goes first: under Mono, switching it on a bound box keeps a text
                    ' that stays after Save, Update and Delete unbind the box.
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DataSource = table
                    .DisplayMember = "names"
                    .ValueMember = "names"
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    .AutoCompleteSource = AutoCompleteSource.ListItems
                End With
            Else
                ' With no bcc rows, the box is bound to the empty table and both bcc.Text and the
                ' precinct label are cleared, so nothing from another barangay stays shown.
                With bcc
                    .DataSource = table
                    .DisplayMember = ""
                    .ValueMember = ""
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    .AutoCompleteSource = AutoCompleteSource.ListItems
                End With
                bcc.Text = ""
                Label10.Text = ""
            End If

        Catch ex As Exception
        Finally
        End Try
        conclos()
    End Sub
    ''' <summary>
    ''' fillist runs before the boxes are blanked, so the reloaded grid is still filtered by the
    ''' barangay the user had chosen.
    ''' </summary>
    Private Sub clear()
        fillist()
        Dim default_value As Integer
        default_value = 0
        names.Text = ""
        purok.Text = ""
        barangay.Text = ""
        precint.Text = ""
        bcc.Text = ""
        Label10.Text = ""
        purokid.Text = ""
        Label1.Text = ""
        conclos()
    End Sub
    ''' <summary>
    ''' Loads DataGridView1 with pco rows whose barangay contains the barangay text, newest id
    ''' first. Any error hits the empty Catch and stops the rest of the method, including countpco
    ''' and Dashboard.counters.
    ''' </summary>
    Private Sub fillist()
        Try
            conns()
            ' An empty barangay box gives "%%", which lists every pco row with a non-null
            ' barangay.
            cmd = New MySqlCommand("SELECT * FROM pco where barangay LIKE  @barangay ORDER BY id DESC", conn1)
            cmd.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
            cmd.ExecuteNonQuery()
            conn1.Close()

            pagingAdapter = New MySqlDataAdapter(cmd)
            pagingDS = New DataSet
            pagingDS2 = New DataSet
            conn1.Open()

            pagingAdapter.Fill(pagingDS2, "pco_table")
            ' Fill skips scrollVal rows and keeps the next 10. With scrollVal 20, the grid shows
            ' rows 21 to 30 of the id-descending list.
            pagingAdapter.Fill(pagingDS, scrollVal, 10, "pco_table")
            conn1.Close()

            ' Under Mono a new DataSource over a filled grid fails unless the old one is dropped first.
            Me.DataGridView1.DataSource = Nothing
            Me.DataGridView1.DataSource = pagingDS
            Me.DataGridView1.DataMember = "pco_table"
            With DataGridView1
                ' Headers are set by position, so they depend on the column order of the pco
                ' table.
                .Columns(1).HeaderCell.Value = "Name"
                .Columns(2).HeaderCell.Value = "Purok"
                .Columns(3).HeaderCell.Value = "Barangay"
                .Columns(7).HeaderCell.Value = "Status"

            End With

            ' Columns are then looked up by name. A missing name throws, and the empty Catch skips
            ' the rest of this method.
            DataGridView1.Columns("id").Visible = False
            DataGridView1.Columns("names").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("purok").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("barangay").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("bcc").Visible = False
            DataGridView1.Columns("boo").Visible = False
            DataGridView1.Columns("contact").Visible = False
            DataGridView1.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
            countpco()
            Dashboard.counters()
        Catch ex As Exception
        Finally
        End Try
        conclos()
    End Sub

    ''' <summary>
    ''' namesuggbcc runs before the row is read, so the bcc list is rebuilt for the barangay that
    ''' was in the box before the click. bccfromtable runs at the end even for a header click, using
    ''' whatever purokid then holds.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            bcc.Enabled = True
            namesuggbcc()
            'to get row index when clicked and show the data in textboxes
            With DataGridView1
                ' Header clicks give -1 and leave the boxes as they were.
                If Not e.RowIndex < 0 Then

                    Dim id As Integer
                    ' The row comes from CurrentRow, not from e.RowIndex. A DBNull cell becomes an
                    ' empty string through ToString.
                    id = .CurrentRow.Index
                    ' purokid holds the pco id of the clicked row. Update and Delete use it as the
                    ' key, and bccfromtable and Update BCC's bccofpcc insert use it as pccidno.
                    purokid.Text = .Rows(id).Cells(0).Value.ToString
                    ' Cells are read by position: 0 id, 1 name, 2 purok, 3 barangay, 4 bcc, 6
                    ' contact, 7 status, 8 precinct, 9 cardno. The header numbering in fillist relies on the
                    ' same order.
                    names.Text = .Rows(id).Cells(1).Value.ToString
                    ' Label1 keeps the name as it was loaded from the grid. After names is edited,
                    ' updatehhl2 uses it to find the lansania rows that still carry the old name.
                    Label1.Text = .Rows(id).Cells(1).Value.ToString
                    purok.Text = .Rows(id).Cells(2).Value.ToString
                    barangay.Text = .Rows(id).Cells(3).Value.ToString
                    bcc.Text = .Rows(id).Cells(4).Value.ToString
                    contact.Text = .Rows(id).Cells(6).Value.ToString
                    votemj.Text = .Rows(id).Cells(7).Value.ToString
                    precint.Text = .Rows(id).Cells(8).Value.ToString
                    cardno.Text = .Rows(id).Cells(9).Value.ToString
                End If
            End With
        Catch ex As Exception
        Finally

        End Try
        conclos()
        bccfromtable()
    End Sub
    ' bcc table per pcc
    Private Sub bccfromtable()
        Try
            conns()
            cmd = New MySqlCommand("SELECT * FROM bccofpcc WHERE pccidno=@pccidno  ORDER BY bccname ASC", conn1)
            cmd.Parameters.AddWithValue("@pccidno", purokid.Text)
            cmd.ExecuteNonQuery()
            conn1.Close()

            Dim pagingAdapter As New MySqlDataAdapter(cmd)
            Dim pagingDS As New DataSet
            conn1.Open()

            pagingAdapter.Fill(pagingDS, "bccofpcc_table")

            conn1.Close()

            ' Under Mono a new DataSource over a filled grid fails unless the old one is dropped first.
            Me.DataGridView2.DataSource = Nothing
            Me.DataGridView2.DataSource = pagingDS
            Me.DataGridView2.DataMember = "bccofpcc_table"
            With DataGridView2
                .Columns(3).HeaderCell.Value = "BCC"
                .Columns(4).HeaderCell.Value = "Barangay"
                .Columns(5).HeaderCell.Value = "Purok"

            End With

            DataGridView2.Columns("idno").Visible = False
            DataGridView2.Columns("pccidno").Visible = False
            DataGridView2.Columns("bccidno").Visible = False
            DataGridView2.Columns("bccname").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns("bccbrgy").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns("bccpurok").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
        Finally
        End Try
        conclos()
    End Sub

    ' insert in database
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Save path. It needs name, purok and barangay. It rejects the name if any of the four
        ' rosters contains it, and it requires a substring hit in full_data before savepcc runs.
        ' Whatever the outcome, the bcc box is cleared, clear reloads the grid and blanks the
        ' boxes, and the backup step may run.
        Try
            ' Clearing bccid means an earlier DataGridView2 click no longer points delbcc at a
            ' bccofpcc row.
            bccid.Text = ""
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                ' Each roster check matches the name as a substring. For example, "CRUZ" also hits
                ' a stored "DELA CRUZ, JUAN". Any % or _ typed in the name acts as a wildcard. A
                ' hit in lansania, pco, full_data_entry or bcc rejects the name.
                cmd = New MySqlCommand("SELECT * FROM lansania where names LIKE  @names", conn1)
                cmd.Parameters.AddWithValue("@names", "%" + names.Text + "%")
                dr = cmd.ExecuteReader
                If dr.Read Then
                    MessageBox.Show("NAME ALREADY IN LANSANIA", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    conns()
                    cmd = New MySqlCommand("SELECT * FROM pco where names LIKE  @names", conn1)
                    cmd.Parameters.AddWithValue("@names", "%" + names.Text + "%")
                    dr = cmd.ExecuteReader
                    If dr.Read Then
                        MessageBox.Show("NAME ALREADY IN PCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        conns()
                        cmd = New MySqlCommand("SELECT * FROM full_data_entry where name LIKE  @name", conn1)
                        cmd.Parameters.AddWithValue("@name", "%" + names.Text + "%")
                        dr = cmd.ExecuteReader
                        If dr.Read Then
                            MessageBox.Show("NAME ALREADY IN Data Entry", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            conns()
                            cmd = New MySqlCommand("SELECT * FROM bcc where names LIKE  @names", conn1)
                            cmd.Parameters.AddWithValue("@names", "%" + names.Text + "%")
                            dr = cmd.ExecuteReader
                            If dr.Read Then
                                MessageBox.Show("NAME ALREADY IN BCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Else
                                ' This check works the other way round: a hit is required. "JUAN"
                                ' passes if any master-list name contains it.
                                conns()
                                cmd = New MySqlCommand("SELECT * FROM full_data where name LIKE  @name", conn1)
                                cmd.Parameters.AddWithValue("@name", "%" + names.Text + "%")
                                dr = cmd.ExecuteReader
                                If dr.Read Then
                                    savepcc()
                                Else
                                    MessageBox.Show("NAME Not in Master List", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End If
                            End If
                        End If
                    End If
                End If


            End If
            ' The BCC box is emptied only after savepcc has read it.
            bcc.DataSource = Nothing
            bcc.Refresh()
            bcc.Text = ""
            clear()
            ' Only the adminB and adminC roles trigger the backup. It runs whether or not the save
            ' succeeded.
            If Dashboard.Label17.Text = "adminB" Or Dashboard.Label17.Text = "adminC" Then
                sqlbackuperclik()
            Else
            End If
        Catch ex As Exception
            MsgBox(ex.Message())

        Finally

        End Try
        conclos()
    End Sub

    ' insert data
    Private Sub savepcc()
        ' Inserts a pco row only when the bcc text appears inside some bcc name. An empty bcc box
        ' becomes "%%", which matches any row of a non-empty bcc table. After the pco insert, a
        ' bccofpcc link with the new id and the bcc name is added, without barangay or purok.
        Try

            conns()
            cmd = New MySqlCommand("SELECT * FROM bcc where names LIKE  @names", conn1)
            cmd.Parameters.AddWithValue("@names", "%" + bcc.Text + "%")
            dr = cmd.ExecuteReader
            If dr.Read Then
                conns()
                cmd = New MySqlCommand("Insert into pco (names,purok,barangay,bcc,contact,precint,status,cardno) Values (@names, @purok, @barangay, @bcc, @contact, @precint, @status, @cardno)", conn1)
                cmd.Parameters.AddWithValue("@names", names.Text)
                cmd.Parameters.AddWithValue("@purok", purok.Text)
                cmd.Parameters.AddWithValue("@barangay", barangay.Text)
                cmd.Parameters.AddWithValue("@bcc", bcc.Text)
                cmd.Parameters.AddWithValue("@contact", contact.Text)
                cmd.Parameters.AddWithValue("@precint", precint.Text)
                cmd.Parameters.AddWithValue("@status", votemj.Text)
                cmd.Parameters.AddWithValue("@cardno", cardno.Text)
                cmd.ExecuteNonQuery()
                conn1.Close()
                ' LastInsertedId is the auto id of the pco row just inserted, and it becomes the
                ' link's pccidno. If the second insert fails, the pco row stays without a link,
                ' and the Catch shows the message.
                Dim pccid = cmd.LastInsertedId
                conns()
                cmd = New MySqlCommand("Insert into bccofpcc (pccidno,bccname) Values (@pccidno, @bccname)", conn1)
                cmd.Parameters.AddWithValue("@pccidno", pccid)
                cmd.Parameters.AddWithValue("@bccname", bcc.Text)
                cmd.ExecuteNonQuery()
                conn1.Close()
                MsgBox("Successfully Saved", MsgBoxStyle.Information, "Save")
            Else
                MessageBox.Show("NAME IS NOT BCC, PLEASE SELECT BCC NAME", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If



        Catch ex As Exception
            MsgBox(ex.Message())
        Finally

        End Try
        conclos()
    End Sub
    ''' <summary>
    ''' Adds bcc.Text to the bcc table with the current purok and barangay. It does so only when the
    ''' name is not in pco, is not already in bcc, and appears in full_data. A name already in bcc
    ''' ends the method with no message.
    ''' </summary>
    Private Sub savebcc()
        Try
            conns()
            cmd = New MySqlCommand("SELECT * FROM pco where names LIKE  @names", conn1)
            cmd.Parameters.AddWithValue("@names", "%" + bcc.Text + "%")
            dr = cmd.ExecuteReader
            If dr.Read Then
                MessageBox.Show("NAME ALREADY PCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                conns()
                cmd = New MySqlCommand("SELECT * FROM bcc where names LIKE  @names", conn1)
                cmd.Parameters.AddWithValue("@names", "%" + bcc.Text + "%")
                dr = cmd.ExecuteReader
                If dr.Read Then
                Else
                    conns()
                    cmd = New MySqlCommand("SELECT * FROM full_data where name LIKE  @names", conn1)
                    cmd.Parameters.AddWithValue("@names", "%" + bcc.Text + "%")
                    dr = cmd.ExecuteReader
                    If dr.Read Then


                        conns()
                        cmd = New MySqlCommand("Insert into bcc (names,purok,barangay) Values (@names, @purok, @barangay)", conn1)
                        cmd.Parameters.AddWithValue("@names", bcc.Text)
                        cmd.Parameters.AddWithValue("@purok", purok.Text)
                        cmd.Parameters.AddWithValue("@barangay", barangay.Text)
                        cmd.ExecuteNonQuery()
                    Else
                        MessageBox.Show("BCC Not in Master List", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message())

        Finally

        End Try
        conclos()

    End Sub
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
    End Sub

    ' update data
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Update path. It needs a selected id in purokid. The checks match Save's except for pco,
        ' which would match the edited row itself. updatehhl2 renames the lansania links before
        ' the pco row is rewritten by id.
        Try
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                cmd = New MySqlCommand("SELECT * FROM lansania where names LIKE  @names", conn1)
                cmd.Parameters.AddWithValue("@names", "%" + names.Text + "%")
                dr = cmd.ExecuteReader
                If dr.Read Then
                    MessageBox.Show("NAME ALREADY IN LANSANIA", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else

                    conns()
                    cmd = New MySqlCommand("SELECT * FROM full_data_entry where name LIKE  @name", conn1)
                    cmd.Parameters.AddWithValue("@name", "%" + names.Text + "%")
                    dr = cmd.ExecuteReader
                    If dr.Read Then
                        MessageBox.Show("NAME ALREADY IN Data Entry", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        conns()
                        cmd = New MySqlCommand("SELECT * FROM bcc where names LIKE  @names", conn1)
                        cmd.Parameters.AddWithValue("@names", "%" + names.Text + "%")
                        dr = cmd.ExecuteReader
                        If dr.Read Then
                            MessageBox.Show("NAME ALREADY IN BCC", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            conns()
                            cmd = New MySqlCommand("SELECT * FROM full_data where name LIKE  @name", conn1)
                            cmd.Parameters.AddWithValue("@name", "%" + names.Text + "%")
                            dr = cmd.ExecuteReader
                            If dr.Read Then
                                ' The lansania links are moved to the new name before the pco row
                                ' itself is rewritten.
                                updatehhl2()
                                conns()
                                cmd = New MySqlCommand("Update pco set names = @names, purok = @purok, barangay = @barangay, bcc = @bcc, contact = @contact, precint = @precint, status = @status, cardno = @cardno where id = @id", conn1)
                                cmd.Parameters.AddWithValue("@names", names.Text)
                                cmd.Parameters.AddWithValue("@purok", purok.Text)
                                cmd.Parameters.AddWithValue("@barangay", barangay.Text)
                                cmd.Parameters.AddWithValue("@bcc", bcc.Text)
                                cmd.Parameters.AddWithValue("@contact", contact.Text)
                                cmd.Parameters.AddWithValue("@precint", precint.Text)
                                cmd.Parameters.AddWithValue("@status", votemj.Text)
                                cmd.Parameters.AddWithValue("@cardno", cardno.Text)
                                ' After a DataGridView2 click, purokid holds that link's pccidno,
                                ' which is also the pco id.
                                cmd.Parameters.AddWithValue("@id", purokid.Text)
                                cmd.ExecuteNonQuery()
                                MsgBox("Successfully Updated", MsgBoxStyle.Information, "Update")
                                ' clear runs only after a successful update. The bcc box is
                                ' cleared on every path.
                                clear()
                            Else
                                MessageBox.Show("BCC Not in Master List", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                        End If
                    End If
                End If

            End If
            ' The BCC box is emptied only after the update has read it.
            bcc.DataSource = Nothing
            bcc.Refresh()
            bcc.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally

        End Try
        conclos()

    End Sub

    ' delete data
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The bcc box is cleared before the input check, so it ends up empty even when the delete
        ' is refused or cancelled.
        Try
            bcc.DataSource = Nothing
            bcc.Refresh()
            bcc.Text = ""
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = vbYes Then
                    ' Order is lansania links first, then the pco row, then its bccofpcc links.
                    ' delbccbypccid asks its own confirmation, and answering No there leaves the
                    ' bccofpcc rows in place.
                    updatehhl()
                    ' updatehhl applies its own input check and message before this point. The pco
                    ' delete still runs afterwards.
                    conns()
                    cmd = New MySqlCommand("Delete from pco where id = @id", conn1)
                    cmd.Parameters.AddWithValue("@id", purokid.Text)
                    cmd.ExecuteNonQuery()
                    delbccbypccid()
                    MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                    clear()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally

        End Try
        conclos()
    End Sub
    ''' <summary>
    ''' Blanks the pcc of lansania rows that carry the selected name. The notice box has only an OK
    ''' button, so it informs the user rather than asking.
    ''' </summary>
    Private Sub updatehhl()
        Try
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                cmd = New MySqlCommand("SELECT * FROM lansania where pcc LIKE  @pcc and barangay LIKE @barangay", conn1)
                cmd.Parameters.AddWithValue("@pcc", "%" + names.Text + "%")
                cmd.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
                dr = cmd.ExecuteReader
                If dr.Read Then
                    If MsgBox("LANSANIA with assigned PCC will update to blank PCC", vbExclamation, "Delete") = MsgBoxResult.Ok Then
                        conns()
                        ' The check above matches the name as a substring, but this update uses
                        ' the bare name. Only lansania rows whose pcc equals it, apart from wildcards,
                        ' are blanked.
                        cmd = New MySqlCommand("Update lansania set pcc = '' where pcc LIKE  @pcc and barangay LIKE @barangay", conn1)
                        cmd.Parameters.AddWithValue("@pcc", names.Text)
                        cmd.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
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
    Private Sub updatehhl2()
        ' The test uses the new name in the names box, while the rewrite matches Label1. Renaming
        ' "ANA" to "ANA MARIE": no row contains "ANA MARIE", so rows with pcc "ANA" become "ANA
        ' MARIE". Renaming "ANA MARIE" to "ANA": the existing "ANA MARIE" rows contain "ANA", so
        ' nothing is rewritten.
        Try
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conns()
                cmd = New MySqlCommand("SELECT * FROM lansania where pcc LIKE  @pcc and barangay LIKE @barangay", conn1)
                cmd.Parameters.AddWithValue("@pcc", "%" + names.Text + "%")
                cmd.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
                dr = cmd.ExecuteReader
                ' The rename runs only when no lansania row in this barangay already matches the new
                ' name. It then rewrites every lansania row whose pcc equals Label1, the name loaded
                ' from the grid.
                If dr.Read Then
                Else
                    If MsgBox("LANSANIA with assigned PCC will update to '" + names.Text + "' ", vbExclamation, "Delete") = MsgBoxResult.Ok Then
                        conns()
                        cmd = New MySqlCommand("Update lansania set pcc = @names where pcc LIKE  @pcc and barangay LIKE @barangay", conn1)
                        cmd.Parameters.AddWithValue("@names", names.Text)
                        cmd.Parameters.AddWithValue("@pcc", Label1.Text)
                        cmd.Parameters.AddWithValue("@barangay", "%" + barangay.Text + "%")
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
    ''' Rebuilds every control and reruns the load steps. Fields such as scrollVal, pagingAdapter
    ''' and pagingDS keep their values, and InitializeComponent's WithEvents assignments hook the
    ''' Handles clauses to the new controls.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Controls.Clear()
        InitializeComponent()
        pco_Load(e, e)
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Previous page, floored at offset 0. Fill runs the fillist query again, so rows saved since
    ''' then show up. Before fillist has run, pagingDS is Nothing and the empty Catch ignores the
    ''' click.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            scrollVal -= 10
            If scrollVal <= 0 Then
                scrollVal = 0
            End If
            pagingDS.Clear()
            pagingAdapter.Fill(pagingDS, scrollVal, 10, "pco_table")
        Catch ex As Exception

        End Try
        conclos()
    End Sub

    ''' <summary>
    ''' Next page, with no upper bound. With 35 rows, moving to offset 40 shows an empty grid; one
    ''' Previous click returns to offset 30 and shows rows 31 to 35. Any failure shows a message and
    ''' End stops the whole program.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            scrollVal += 10
            If scrollVal >= 0 Then

            End If
            pagingDS.Clear()

            pagingAdapter.Fill(pagingDS, scrollVal, 10, "pco_table")
        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again.", "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End

        End Try
    End Sub
    ''' <summary>
    ''' Label5 shows the number of distinct values in the second pco column, not rowcount. Rows
    ''' named A, A and B give 2. DBNull cells read as Nothing and count as one more distinct value.
    ''' </summary>
    Private Sub countpco()
        Try

            Dim pagingAdapter2 As New MySqlDataAdapter
            Dim pagingDS3 As New DataSet
            Dim pagingDS4 As New DataSet

            conns()
            cmd = New MySqlCommand("SELECT * FROM pco ORDER BY id ASC", conn1)
            cmd.ExecuteNonQuery()
            conn1.Close()
            pagingAdapter2 = New MySqlDataAdapter(cmd)
            pagingDS4 = New DataSet
            conn1.Open()

            pagingAdapter2.Fill(pagingDS4, "pco_table")

            conn1.Close()
            Dim rowcount As Integer = pagingDS4.Tables(0).Rows.Count
            Dim filteredTable As New DataTable()
            pagingAdapter2.Fill(filteredTable)

            Dim uniqueName As Integer = filteredTable.AsEnumerable().Select(Function(row) row.Field(Of String)(1)).Distinct().Count()

            Label5.Text = uniqueName
        Catch ex As Exception
            MsgBox(ex.Message())

        Finally

        End Try
        conclos()

    End Sub
    ''' <summary>
    ''' Only keystrokes are uppercased. Pasted text keeps its case.
    ''' </summary>
    Private Sub names_KeyPress(sender As Object, e As KeyPressEventArgs) Handles names.KeyPress
        e.KeyChar = UCase(e.KeyChar)
    End Sub
    Private Sub bcc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles bcc.KeyPress
        e.KeyChar = UCase(e.KeyChar)
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        savebccofpcc()
    End Sub
    ''' <summary>
    ''' Adds a link from the pco id in purokid to the bcc text, with the current barangay and purok.
    ''' The boxes are inserted as they stand. Afterwards, clear reloads the pco grid and
    ''' bccfromtable refreshes DataGridView2.
    ''' </summary>
    Private Sub savebccofpcc()


        Try

            conns()

            cmd = New MySqlCommand("Insert into bccofpcc (pccidno,bccname,bccbrgy,bccpurok) Values (@pccidno, @bccname, @bccbrgy, @bccpurok)", conn1)
            cmd.Parameters.AddWithValue("@pccidno", purokid.Text)
            cmd.Parameters.AddWithValue("@bccname", bcc.Text)
            cmd.Parameters.AddWithValue("@bccbrgy", barangay.Text)
            cmd.Parameters.AddWithValue("@bccpurok", purok.Text)
            cmd.ExecuteNonQuery()
            conn1.Close()
            MsgBox("Successfully updated", MsgBoxStyle.Information, "Save")
            clear()
            If Dashboard.Label17.Text = "adminB" Or Dashboard.Label17.Text = "adminC" Then
                sqlbackuperclik()
            Else
            End If

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
        conclos()
        bccfromtable()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        delbcc()
    End Sub
    ''' <summary>
    ''' Deletes the single bccofpcc row whose idno is in bccid, which a DataGridView2 click sets.
    ''' The pco boxes must also be filled for the delete to run.
    ''' </summary>
    Private Sub delbcc()
        Try
            bcc.DataSource = Nothing
            bcc.Refresh()
            bcc.Text = ""
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = vbYes Then
                    conns()
                    cmd = New MySqlCommand("Delete from bccofpcc where idno = @idno", conn1)
                    cmd.Parameters.AddWithValue("@idno", bccid.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message())
        Finally

        End Try
        conclos()
        bccfromtable()

    End Sub
    ''' <summary>
    ''' Deletes every bccofpcc link whose pccidno equals purokid. Answering No keeps them all, and
    ''' errors are swallowed with no message.
    ''' </summary>
    Private Sub delbccbypccid()
        Try
            bcc.DataSource = Nothing
            bcc.Refresh()
            bcc.Text = ""
            If names.Text = "" Or purok.Text = "" Or barangay.Text = "" Or purokid.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = vbYes Then
                    conns()
                    cmd = New MySqlCommand("Delete from bccofpcc where pccidno = @pccidno", conn1)
                    cmd.Parameters.AddWithValue("@pccidno", purokid.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                End If
            End If

        Catch ex As Exception
        Finally

        End Try
        conclos()

    End Sub

    ''' <summary>
    ''' The first two cells give the link's own id for delbcc and its pco id for purokid. A later
    ''' Update or Delete then acts on the pco row that owns the clicked link.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            bcc.Enabled = True
            With DataGridView2
                If Not e.RowIndex < 0 Then

                    Dim id As Integer
                    id = .CurrentRow.Index
                    bccid.Text = .Rows(id).Cells(0).Value.ToString
                    purokid.Text = .Rows(id).Cells(1).Value.ToString

                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally

        End Try
    End Sub
End Class
