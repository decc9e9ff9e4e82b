' Shows, in one grid, the people in each leader table who are missing from a related table, so
' gaps in the leader chain and the voter list can be found. The first combo box runs a1 to a3,
' which list LANSANIA, PCO or BCC rows whose name is not used by the level below. The second combo
' box runs b1 to b4, which list rows whose name is absent from full_data. Each query method opens
' a fresh connection through conns, fills a new DataTable, binds it, closes the connection,
' relabels the columns and sorts by barangay. The two buttons rerun the current combo selection.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Public Class printLeadersnoMem
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Dim scrollVal As Integer
    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS, pagingDS2 As DataSet
    Dim sRecord_Count As Integer
    Dim conn As MySqlConnection
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    Private Sub printLeadersnoMem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Replaces conn with a newly opened connection on every call, so each query method gets its
    ''' own connection. If opening fails, the user is told and End stops the whole program at once,
    ''' so callers never continue with a closed conn.
    ''' </summary>
    Private Sub conns()
        Try
            conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)

            conn.Open()
        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again. Or contact the programmer", "lansania no connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub
    ''' <summary>
    ''' Lists LANSANIA rows whose name appears in no pco column of full_data_entry, meaning LANSANIA leaders
    ''' with no members under them.
    ''' </summary>
    Private Sub a1()
        conns()
        ' The local cmd shadows the class field of the same name. Because the test is NOT IN, a
        ' single NULL pco value in full_data_entry makes the condition unknown for every row and
        ' the grid comes back empty. The same holds for the subqueries in the other methods.
        Dim cmd As New MySqlCommand("SELECT names, barangay, purok, pcc FROM lansania WHERE names NOT IN (SELECT pco FROM full_data_entry)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            ' The Finally closes conn even when Fill throws. In that case the exception leaves the
            ' method before the grid is relabeled or sorted.
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        ' Headers are set after binding, because the grid builds its columns from the table at
        ' that point. The indexes follow the SELECT order, so changing the column list means
        ' changing these lines too.
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "PCC"

        End With
        connsel.conclos()
        ' Column 1 is barangay, so rows come out grouped by barangay from A to Z. The sort is
        ' applied again on every reload.
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Lists pco rows whose name is used as pcc by no LANSANIA row. The chain runs from bcc to pco to
    ''' lansania to full_data_entry.
    ''' </summary>
    Private Sub a2()
        conns()
        ' The fourth column here is bcc, so its header reads BCC rather than PCC as in a1.
        Dim cmd As New MySqlCommand("SELECT names, barangay, purok, bcc  FROM pco WHERE names NOT IN (SELECT pcc FROM lansania)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "BCC"

        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Lists BCC rows whose name appears in no bcc column of pco, the top of the chain with nobody
    ''' under it. Only three columns are selected, so only three headers are set.
    ''' </summary>
    Private Sub a3()
        conns()
        Dim cmd As New MySqlCommand("SELECT names, barangay, purok FROM bcc WHERE names NOT IN (SELECT bcc FROM pco)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"


        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Lists LANSANIA leaders whose name is not yet in full_data, the main voter list.
    ''' </summary>
    Private Sub b1()
        conns()
        Dim cmd As New MySqlCommand("SELECT names, barangay, purok, pcc FROM lansania WHERE names NOT IN (SELECT name FROM full_data)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "PCC"

        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Runs the same full_data.name check as b1, but on pco rows, and keeps the bcc column.
    ''' </summary>
    Private Sub b2()
        conns()
        Dim cmd As New MySqlCommand("SELECT names, barangay, purok, bcc  FROM pco WHERE names NOT IN (SELECT name FROM full_data)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "BCC"

        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Runs the same full_data.name check on bcc rows. There is no fourth column, so only three
    ''' headers are set.
    ''' </summary>
    Private Sub b3()
        conns()
        Dim cmd As New MySqlCommand("SELECT names, barangay, purok FROM bcc WHERE names NOT IN (SELECT name FROM full_data)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"


        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Lists full_data_entry rows whose name is not in full_data. The third column shown under the
    ''' Purok header holds the address field.
    ''' </summary>
    Private Sub b4()
        conns()
        Dim cmd As New MySqlCommand("SELECT name, barangay, address FROM full_data_entry WHERE name NOT IN (SELECT name FROM full_data)", conn)


        'holds the info
        Dim dataAdapter As New MySqlDataAdapter
        Dim table As New DataTable
        dataAdapter.SelectCommand = cmd
        table.Clear()
        Try
            dataAdapter.Fill(table)
            DataGridView1.DataSource = table
            'disconnect line
        Finally
            conn.Close()
        End Try
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"


        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The comparison is exact and case-sensitive. Any other text, including no selection,
        ' leaves the grid unchanged.
        If ComboBox1.Text = "LANSANIA" Then
            a1()
        ElseIf ComboBox1.Text = "PCC" Then
            a2()
        ElseIf ComboBox1.Text = "BCC" Then
            a3()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Calls the handler directly to rerun the chosen check, which refreshes the grid without
        ' reselecting the item.
        ComboBox1_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "LANSANIA" Then
            b1()
        ElseIf ComboBox2.Text = "PCC" Then
            b2()
        ElseIf ComboBox2.Text = "BCC" Then
            b3()
        ElseIf ComboBox2.Text = "Recruites" Then
            ' The item text must read exactly "Recruites" for b4 to run.
            b4()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ComboBox2_SelectedIndexChanged(sender, e)
    End Sub
End Class
