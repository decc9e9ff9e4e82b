' Deletes LANSANIA, PCC and member records from MySQL after the user picks a table in ComboBox1, a
' criterion in ComboBox2 and a value in ComboBox3, plus a purok in ComboBox4. Changing ComboBox2
' loads the value list. Changing ComboBox3 fills the preview grids in a chain, DataGridView3 then
' DataGridView2 then DataGridView1, and each later fill reads the first column of the grid before
' it. Button1 sends the choice to a delete routine that removes parent rows before child rows.
' Some child deletes take their keys from those grids rather than from the database, so the grids
' must be filled before the button is pressed. The routines share one connection field, conn,
' which conns replaces and opens on every call.
Imports MySql.Data.MySqlClient


''' <summary>
''' A form that deletes LANSANIA or PCC records by name. Before a delete it previews the linked records
''' in up to three grids: DataGridView3 for PCC rows under a BCC, DataGridView2 for LANSANIA rows under a
''' PCC, and DataGridView1 for full_data_entry members.
''' </summary>
Public Class DeleteBy
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    ''' <summary>
    ''' Start row for the paged fill in fillisthhlmember. At its default of 0 the page begins at the
    ''' first matching row.
    ''' </summary>
    Private scrollVal As Integer
    ''' <summary>
    ''' Adapter built around the member query in fillisthhlmember, kept in a field so the same
    ''' command can fill both data sets.
    ''' </summary>
    Private pagingAdapter As MySqlDataAdapter
    ''' <summary>
    ''' Holds only the page of up to 20 rows that DataGridView1 is bound to.
    ''' </summary>
    Private pagingDS As DataSet
    ''' <summary>
    ''' Holds every matching row from the same query, not just one page.
    ''' </summary>
    Private pagingDS2 As DataSet
    Private sRecord_Count As Integer


    ''' <summary>
    ''' Shared by all delete and fill routines. Each conns call replaces it with a new open
    ''' connection, so a routine that calls another routine afterwards closes and disposes whichever
    ''' connection that inner call left in the field.
    ''' </summary>
    Dim conn As New MySqlConnection
    ''' <summary>
    ''' Shared command field, rebuilt before each statement, so no parameters carry over from one
    ''' statement to the next.
    ''' </summary>
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader


    ''' <summary>
    ''' Despite its name this is a connection object, not a string. The select routines pass it to
    ''' their adapters, which open it for the fill, and they close and dispose it in Finally.
    ''' </summary>
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    ''' <summary>
    ''' Opens a fresh connection into conn and returns only on success.
    ''' </summary>
    Private Sub conns()
        Try
            conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
            conn.Open()

        Catch ex As Exception

            ' End stops the whole application, so a failed open never returns to the routine that
            ' called conns.
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again. Or contact the programmer", "lansania no connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub


    Private Sub DeleteBy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the minimum and maximum to the same size locks the compact starting layout.
        ' ComboBox3_SelectedIndexChanged later widens the form to show the grids.
        Me.Size = New Size(396, 283)
        Me.MinimumSize = New Size(396, 283)
        Me.MaximumSize = New Size(396, 283)
    End Sub

    ''' <summary>
    ''' Deletes the lansania rows under each PCC listed in DataGridView3, matching pcc exactly. It
    ''' does not touch the pco, bcc or full_data_entry tables, and it shows no Yes/No prompt.
    ''' </summary>
    Private Sub delHhlbyPCCofBCCname()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


            conns()
            ' The PCC names come from the first column of DataGridView3 as filled by
            ' fillistBccmember. With an empty grid nothing is deleted and no message appears.
            For i As Integer = 0 To DataGridView3.Rows.Count - 1
                cmd = New MySqlCommand("Delete from lansania where pcc = @pcc", conn)
                cmd.Parameters.AddWithValue("@pcc", DataGridView3.Rows.Item(i).Cells(0).Value)
                cmd.ExecuteNonQuery()
                ' One message appears per PCC row. A BCC with 3 PCC rows runs 3 deletes and shows
                ' 3 messages.
                MsgBox("LANSANIA List under PCC List of BCC:'" & ComboBox3.Text & "' Successfully Deleted", MsgBoxStyle.Information, "Deleted")
            Next




        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the full_data_entry rows whose pco equals each LANSANIA name in DataGridView2, on one
    ''' connection.
    ''' </summary>
    Private Sub delMemberOfHhlbyPCCname()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


            ' The names come from the first column of DataGridView2 as last loaded, not from the
            ' database. So this still finds the LANSANIA names after delhhlbyPCCname has removed their
            ' lansania rows. If the grid is empty the loop runs zero times and no message appears.
            conns()
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                cmd = New MySqlCommand("Delete from full_data_entry where pco = @pco", conn)
                cmd.Parameters.AddWithValue("@pco", DataGridView2.Rows.Item(i).Cells(0).Value)
                cmd.ExecuteNonQuery()
                ' One message box appears per LANSANIA row, so a PCC with 12 LANSANIA rows shows 12
                ' messages.
                MsgBox("Member List under LANSANIA List of PCC:'" & ComboBox3.Text & "' Successfully Deleted", MsgBoxStyle.Information, "Deleted")
            Next




        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the lansania rows whose pcc exactly equals ComboBox3.Text, then the members of the
    ''' LANSANIA names still listed in DataGridView2.
    ''' </summary>
    Private Sub delhhlbyPCCname()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            conns()
            cmd = New MySqlCommand("Delete from lansania where pcc = @pcc", conn)
            cmd.Parameters.AddWithValue("@pcc", ComboBox3.Text)
            cmd.ExecuteNonQuery()
            MsgBox("LANSANIA List under PCC:'" & ComboBox3.Text & "' Successfully Deleted", MsgBoxStyle.Information, "PCC Deleted")
            ' The connection is closed here because delMemberOfHhlbyPCCname calls conns and
            ' replaces conn with a new connection.
            conn.Close()
            ' DataGridView2 was filled by fillistpccmember with the same exact pcc match used
            ' above, so it lists the LANSANIA rows just deleted.
            delMemberOfHhlbyPCCname()


        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Removes a PCC in three steps after a single confirmation. First the pco row with this exact
    ''' name, then the lansania rows whose pcc equals it, then the full_data_entry rows whose pco equals
    ''' any name listed in DataGridView2. Each step commits on its own, so if a later step fails the
    ''' earlier deletes stay.
    ''' </summary>
    Private Sub delPCCbyname()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Only a Yes answer deletes anything. No or closing the box returns without touching
            ' the database.
            If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = MsgBoxResult.Yes Then
                conns()
                cmd = New MySqlCommand("Delete from pco where names = @names", conn)
                cmd.Parameters.AddWithValue("@names", ComboBox3.Text)
                cmd.ExecuteNonQuery()
                MsgBox("'" & ComboBox3.Text & "' Successfully Deleted from PCC  ", MsgBoxStyle.Information, "PCC Deleted")
                ' Closed before the chained call, because delhhlbyPCCname opens its own connection
                ' through conns.
                conn.Close()
                delhhlbyPCCname()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every PCC name into ComboBox3, sorted ascending, for the PCC NAME choice.
    ''' </summary>
    Private Sub selectPCCbyNAME()
        Try
            Dim da As New MySqlDataAdapter("SELECT names FROM pco ORDER BY names ASC", connectionString)
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox3.DataSource = table


            ComboBox3.ValueMember = "names"
            ComboBox3.DisplayMember = "names"

            ' Distinct collapses repeated names, so names "A", "A", "B" from the query become two
            ' entries, "A" and "B".
            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ' The final source is a plain list of strings, so ComboBox3.Text is the name itself.
            ' The ValueMember and DisplayMember set above applied only to the table bound before
            ' it.
            ComboBox3.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as selectPCCbyNAME, but ComboBox3 gets the names from the bcc table, for the BCC
    ''' NAME choice.
    ''' </summary>
    Private Sub selectBCCbyNAME()
        Try
            Dim da As New MySqlDataAdapter("SELECT names FROM bcc ORDER BY names ASC", connectionString)
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox3.DataSource = table


            ComboBox3.ValueMember = "names"
            ComboBox3.DisplayMember = "names"

            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ComboBox3.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Fills ComboBox3 with the distinct barangay values of the pco table.
    ''' </summary>
    Private Sub selectPCCbyBrgy()
        Try
            Dim da As New MySqlDataAdapter("SELECT barangay FROM pco  ORDER BY barangay ASC", connectionString)
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox3.DataSource = table


            ComboBox3.ValueMember = "barangay"
            ComboBox3.DisplayMember = "barangay"

            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ComboBox3.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Fills ComboBox4 with the puroks of pco rows whose barangay contains ComboBox3.Text.
    ''' </summary>
    Private Sub selectPCCbyBrgypurok()
        Try
            Dim da As New MySqlDataAdapter("SELECT purok FROM pco WHERE barangay LIKE @barangay ORDER BY purok ASC", connectionString)
            ' The % on both sides makes this a substring match. "San" matches both "San Jose" and
            ' "Pasan", so puroks from several barangays can be listed together.
            da.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox3.Text & "%")
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox4.DataSource = table


            ComboBox4.ValueMember = "purok"
            ComboBox4.DisplayMember = "purok"

            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ComboBox4.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Deletes members whose pco exactly equals ComboBox3.Text. There is no input check or prompt
    ''' here, because its caller, delhhlbyname, does both first.
    ''' </summary>
    Private Sub delhhlmemberbyname()
        Try
            conns()
            cmd = New MySqlCommand("Delete from full_data_entry where pco = @pco", conn)
            cmd.Parameters.AddWithValue("@pco", ComboBox3.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every member row in the barangay, whatever its pco, so members of other LANSANIA in
    ''' that barangay go too.
    ''' </summary>
    Private Sub delhhlmemberbybrgy()
        Try
            conns()
            cmd = New MySqlCommand("Delete from full_data_entry where barangay = @barangay", conn)
            cmd.Parameters.AddWithValue("@barangay", ComboBox3.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Members are matched on address against the purok in ComboBox4, because full_data_entry keeps
    ''' purok in its address column, as the grid headers in this form label it.
    ''' </summary>
    Private Sub delhhlmemberbybrgypurok()
        Try
            conns()
            cmd = New MySqlCommand("Delete from full_data_entry where barangay = @barangay and address = @address", conn)
            cmd.Parameters.AddWithValue("@barangay", ComboBox3.Text)
            cmd.Parameters.AddWithValue("@address", ComboBox4.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Has no WHERE clause, so it targets every row of full_data_entry.
    ''' </summary>
    Private Sub delhhlmemberbyall()
        Try
            conns()
            cmd = New MySqlCommand("Delete * from full_data_entry", conn)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the distinct LANSANIA names into ComboBox3 for the LANSANIA NAME choice, whose
    ''' selection then fills the member preview.
    ''' </summary>
    Private Sub selecthhlbyNAME()
        Try
            Dim da As New MySqlDataAdapter("SELECT names FROM lansania  ORDER BY names ASC", connectionString)
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox3.DataSource = table


            ComboBox3.ValueMember = "names"
            ComboBox3.DisplayMember = "names"

            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ComboBox3.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Loads the distinct lansania barangays into ComboBox3. This serves both the BARANGAY choice
    ''' and the first step of the PUROK choice.
    ''' </summary>
    Private Sub selecthhlbyBrgy()
        Try
            Dim da As New MySqlDataAdapter("SELECT barangay FROM lansania  ORDER BY barangay ASC", connectionString)
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox3.DataSource = table


            ComboBox3.ValueMember = "barangay"
            ComboBox3.DisplayMember = "barangay"

            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ComboBox3.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Fills ComboBox4 with lansania puroks from every barangay that contains ComboBox3.Text, using
    ''' the same substring match as selectPCCbyBrgypurok.
    ''' </summary>
    Private Sub selecthhlbyBrgypurok()
        Try
            Dim da As New MySqlDataAdapter("SELECT purok FROM lansania WHERE barangay LIKE @barangay ORDER BY purok ASC", connectionString)
            da.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox3.Text & "%")
            Dim table As New DataTable()
            da.Fill(table)

            ComboBox4.DataSource = table


            ComboBox4.ValueMember = "purok"
            ComboBox4.DisplayMember = "purok"

            Dim source = (From row In table
                          Select row.Field(Of String)(0)).Distinct().ToList()

            ComboBox4.DataSource = source


        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Only ComboBox1 and ComboBox2 are checked. With ComboBox3 empty, the delete matches rows
    ''' whose barangay equals the empty string.
    ''' </summary>
    Private Sub delhhlbyBrgy()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = MsgBoxResult.Yes Then
                conns()
                cmd = New MySqlCommand("Delete from lansania where barangay = @barangay", conn)
                cmd.Parameters.AddWithValue("@barangay", ComboBox3.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                ' The member delete calls conns while the first connection is still open, so conn
                ' then refers to the second connection.
                delhhlmemberbybrgy()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' All four combo boxes must be filled, because both barangay and purok take part in the match.
    ''' </summary>
    Private Sub delhhlbyBrgypurok()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Or ComboBox4.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = MsgBoxResult.Yes Then
                conns()
                cmd = New MySqlCommand("Delete from lansania where barangay = @barangay and purok = @purok", conn)
                cmd.Parameters.AddWithValue("@barangay", ComboBox3.Text)
                cmd.Parameters.AddWithValue("@purok", ComboBox4.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                ' Members are removed by barangay plus address, which holds the purok in
                ' full_data_entry.
                delhhlmemberbybrgypurok()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' ComboBox3 must not be empty. The ALL choice in ComboBox2 fills it with a fixed text, and
    ''' that text takes no part in the statements below.
    ''' </summary>
    Private Sub delhhlbyall()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = MsgBoxResult.Yes Then
                conns()
                cmd = New MySqlCommand("Delete * from lansania", conn)
                cmd.ExecuteNonQuery()
                MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                delhhlmemberbyall()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' After confirmation, removes lansania rows with exactly this name, then the full_data_entry rows
    ''' whose pco equals the same name.
    ''' </summary>
    Private Sub delhhlbyname()
        Try
            If ComboBox1.Text = "" Or ComboBox2.Text = "" Or ComboBox3.Text = "" Then
                MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If MsgBox("Are you sure do you want to delete?", vbCritical + vbYesNo + vbQuestion, "Delete") = MsgBoxResult.Yes Then
                conns()
                cmd = New MySqlCommand("Delete from lansania where names = @names", conn)
                cmd.Parameters.AddWithValue("@names", ComboBox3.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
                delhhlmemberbyname()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Only three combinations send the click on, LANSANIA, PCC or BCC with NAME. Any other choice
    ''' makes the click do nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "NAME" Then

            ' connsel.sqlbackuperclik runs only when Dashboard.Label17 shows one of these two
            ' texts, and it runs before the confirmation prompt, so it runs even when the delete
            ' is then cancelled.
            If Dashboard.Label17.Text = "operator1" Or Dashboard.Label17.Text = "operator2" Then
                connsel.sqlbackuperclik()
            End If

            delhhlbyname()
        ElseIf ComboBox1.Text = "PCC" And ComboBox2.Text = "NAME" Then

            If Dashboard.Label17.Text = "operator1" Or Dashboard.Label17.Text = "operator2" Then
                connsel.sqlbackuperclik()
            End If

            delPCCbyname()
        ElseIf ComboBox1.Text = "BCC" And ComboBox2.Text = "NAME" Then

            If Dashboard.Label17.Text = "operator1" Or Dashboard.Label17.Text = "operator2" Then
                connsel.sqlbackuperclik()
            End If

            ' Unlike the two branches above, this delete runs without a Yes/No prompt.
            delHhlbyPCCofBCCname()
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each choice loads the value list for ComboBox3 and shows ComboBox4 only for PUROK, the one
    ''' choice that needs a second value.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "BARANGAY" Then
            selecthhlbyBrgy()
            ComboBox4.Visible = False
        ElseIf ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "PUROK" Then
            ' PUROK first lists barangays. Choosing one in ComboBox3 then fills ComboBox4 with
            ' that barangay's puroks.
            selecthhlbyBrgy()
            ComboBox4.Visible = True
        ElseIf ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "ALL" Then
            ' The list is unbound before a fixed text is written, so ComboBox3 shows the warning
            ' text instead of a selectable item.
            ComboBox3.DataSource = Nothing
            ComboBox3.Text = "ALL LANSANIA WILL BE DELETED"

            ComboBox4.Visible = False

        ElseIf ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "NAME" Then
            selecthhlbyNAME()
            ComboBox4.Visible = False
        ElseIf ComboBox1.Text = "PCC" And ComboBox2.Text = "NAME" Then
            selectPCCbyNAME()
            ComboBox4.Visible = False
        ElseIf ComboBox1.Text = "BCC" And ComboBox2.Text = "NAME" Then
            selectBCCbyNAME()
            ComboBox4.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Fills the previews for the value just chosen and widens the form to fit them: 430 for one
    ''' grid, 843 for two, 1254 for three.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "PUROK" Then
            selecthhlbyBrgypurok()
        ElseIf ComboBox1.Text = "PCC" And ComboBox2.Text = "PUROK" Then
            selectPCCbyBrgypurok()


        ElseIf ComboBox1.Text = "LANSANIA" And ComboBox2.Text = "NAME" Then
            fillisthhlmember()

            Me.Size = New Size(430, 682)
            Me.MinimumSize = New Size(430, 682)
            Me.MaximumSize = New Size(430, 682)

        ElseIf ComboBox1.Text = "PCC" And ComboBox2.Text = "NAME" Then
            ' Order matters: fillistMemberofHHLmember reads the LANSANIA names that
            ' fillistpccmember has just put in DataGridView2.
            fillistpccmember()
            fillistMemberofHHLmember()

            Me.Size = New Size(843, 682)
            Me.MinimumSize = New Size(843, 682)
            Me.MaximumSize = New Size(843, 682)
        ElseIf ComboBox1.Text = "BCC" And ComboBox2.Text = "NAME" Then
            ' The chain runs from BCC to its PCC rows in DataGridView3, then to their LANSANIA
            ' rows in DataGridView2, then to those rows' members in DataGridView1. Each step reads
            ' the grid the step before it filled.
            fillistBccmember()

            fillistHHLofPCCmember()
            fillistMemberofHHLmember()


            Me.Size = New Size(1254, 682)
            Me.MinimumSize = New Size(1254, 682)
            Me.MaximumSize = New Size(1254, 682)


        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the first page of members whose pco contains ComboBox3.Text. The match is a substring
    ''' match, while delhhlmemberbyname deletes by exact pco, so for "A" the preview also lists
    ''' members under "AB" that the delete keeps.
    ''' </summary>
    Private Sub fillisthhlmember()
        Try
            conns()
            cmd = New MySqlCommand("SELECT * FROM full_data_entry where pco LIKE @pco ORDER BY name ASC", conn)
            cmd.Parameters.AddWithValue("@pco", "%" & ComboBox3.Text & "%")
            ' This runs the SELECT once and discards the result. The rows are read by the adapter
            ' fills below, which reuse the same command.
            cmd.ExecuteNonQuery()
            conn.Close()

            pagingAdapter = New MySqlDataAdapter(cmd)
            pagingDS = New DataSet()
            pagingDS2 = New DataSet()

            conn.Open()
            ' The first fill loads every matching row. The second loads at most 20 rows starting
            ' at scrollVal, so with 45 matches and scrollVal at 0 the grid shows rows 0 to 19.
            pagingAdapter.Fill(pagingDS2, "full_data_entry_table")
            pagingAdapter.Fill(pagingDS, scrollVal, 20, "full_data_entry_table")
            conn.Close()

            ' Under Mono a new DataSource over a filled grid fails unless the old one is dropped first.
            DataGridView1.DataSource = Nothing
            DataGridView1.DataSource = pagingDS
            DataGridView1.DataMember = "full_data_entry_table"
            With DataGridView1
                ' These headers are set by position, so they depend on the column order that
                ' SELECT * returns from full_data_entry. The settings below look columns up by
                ' name.
                .Columns(2).HeaderCell.Value = "Name"
                .Columns(3).HeaderCell.Value = "Purok"
                .Columns(5).HeaderCell.Value = "Gender"
                .Columns(6).HeaderCell.Value = "Precinct number"
                .Columns(7).HeaderCell.Value = "Barangay"
                .Columns(10).HeaderCell.Value = "VoteForCandidate?"
                .Columns(11).HeaderCell.Value = "LANSANIA"

            End With
            DataGridView1.Columns("id").Visible = False
            DataGridView1.Columns("name").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("address").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("Gender").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("precinct_number").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("barangay").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("municipality").Visible = False
            DataGridView1.Columns("province").Visible = False
            DataGridView1.Columns("number").Visible = False
            DataGridView1.Columns("birthday").Visible = False

            DataGridView1.Columns("statusv").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns("pco").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
            Dashboard.counters()

        Catch ex As Exception
            MsgBox(ex.Message)

            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub


    ''' <summary>
    ''' Lists the LANSANIA rows of the chosen PCC in DataGridView2. Their first column, names, is
    ''' what fillistMemberofHHLmember and delMemberOfHhlbyPCCname read.
    ''' </summary>
    Private Sub fillistpccmember()
        Dim tbl As New DataTable
        Try
            conns()
            ' This is an exact match on pcc, the same match delhhlbyPCCname deletes by.
            Dim ada As New MySqlDataAdapter("SELECT names,pcc,barangay,purok FROM lansania where pcc = @pcc ORDER BY names ASC", conn)
            ada.SelectCommand.Parameters.AddWithValue("@pcc", ComboBox3.Text)
            ada.Fill(tbl)
            DataGridView2.DataSource = tbl

            With DataGridView2
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "PCC"
                .Columns(2).HeaderCell.Value = "Barangay"
                .Columns(3).HeaderCell.Value = "Purok"
            End With
            DataGridView2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.DefaultCellStyle.Font = New Font("arial", 12)


        Catch ex As Exception
            ' Clearing the grid on failure leaves no old names behind, so a later
            ' delMemberOfHhlbyPCCname loops zero times instead of using stale names.
            DataGridView2.DataSource = Nothing
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Collects into DataGridView1 the members of every LANSANIA name listed in DataGridView2,
    ''' running one query per row on a single connection.
    ''' </summary>
    Private Sub fillistMemberofHHLmember()
        Dim tbl As New DataTable
        Try
            ' Every Fill appends to the same keyless table, so the grid collects the members of
            ' all listed LANSANIA rows. A member whose pco contains two listed names shows up twice:
            ' with LANSANIA names "A" and "AB", a member whose pco is "AB" matches both patterns and is
            ' listed twice.
            conns()
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                Dim ada As New MySqlDataAdapter("SELECT name,pco,barangay,address FROM full_data_entry where pco LIKE @pco ORDER BY name ASC", conn)
                ada.SelectCommand.Parameters.AddWithValue("@pco", "%" & DataGridView2.Rows.Item(i).Cells(0).Value & "%")
                ada.Fill(tbl)

            Next
            ' Under Mono a new DataSource over a filled grid fails unless the old one is dropped first.
            DataGridView1.DataSource = Nothing
            DataGridView1.DataSource = tbl

            With DataGridView1
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "LANSANIA"
                .Columns(2).HeaderCell.Value = "Barangay"
                .Columns(3).HeaderCell.Value = "Purok"
            End With
            DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)

        Catch ex As Exception

        Finally
            conn.Close()
            conn.Dispose()


        End Try
        ' This sits outside the Try, so it runs even when a fill fails. Such a failure is caught
        ' with no message.
        Dashboard.counters()
    End Sub

    ''' <summary>
    ''' For each PCC in DataGridView3, adds the lansania rows whose pcc contains that name.
    ''' delHhlbyPCCofBCCname deletes by exact pcc, so with PCC "A" listed, rows under "AB" appear
    ''' here but are not deleted.
    ''' </summary>
    Private Sub fillistHHLofPCCmember()
        Dim tbl As New DataTable
        Try
            conns()
            For i As Integer = 0 To DataGridView3.Rows.Count - 1
                Dim ada As New MySqlDataAdapter("SELECT names,pcc,barangay,purok FROM lansania where pcc LIKE @pcc ORDER BY names ASC", conn)
                ada.SelectCommand.Parameters.AddWithValue("@pcc", "%" & DataGridView3.Rows.Item(i).Cells(0).Value & "%")
                ada.Fill(tbl)

            Next
            ' Appending to one table means a lansania row whose pcc contains two listed PCC names
            ' shows up twice, and its members are then queried twice.
            DataGridView2.DataSource = tbl

            With DataGridView2
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "PCC"
                .Columns(2).HeaderCell.Value = "Barangay"
                .Columns(3).HeaderCell.Value = "Purok"
            End With
            DataGridView2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.DefaultCellStyle.Font = New Font("arial", 12)

        Catch ex As Exception

            ' Errors are swallowed without a message, and DataGridView2 may keep the rows from an
            ' earlier selection.
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Lists the pco rows whose bcc is the text in ComboBox3. The first column of the result
    ''' feeds fillistHHLofPCCmember and delHhlbyPCCofBCCname.
    ''' </summary>
    Private Sub fillistBccmember()
        Dim tbl As New DataTable
        Try
            conns()
            Dim ada As New MySqlDataAdapter("SELECT names,bcc,barangay,purok FROM pco where bcc = @bcc ORDER BY names ASC", conn)
            ada.SelectCommand.Parameters.AddWithValue("@bcc", ComboBox3.Text)
            ada.Fill(tbl)
            DataGridView3.DataSource = tbl

            With DataGridView3
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "BCC"
                .Columns(2).HeaderCell.Value = "Barangay"
                .Columns(3).HeaderCell.Value = "Purok"
            End With
            DataGridView3.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView3.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView3.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView3.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView3.DefaultCellStyle.Font = New Font("arial", 12)

        Catch ex As Exception
            ' With the grid cleared, the next steps in the chain and the delete loop in
            ' delHhlbyPCCofBCCname see zero rows and do nothing.
            DataGridView3.DataSource = Nothing
            MsgBox(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()

        End Try
    End Sub
End Class
