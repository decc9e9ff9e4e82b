' Lists people from full_data whose names do not appear in one or more other tables and shows them
' in DataGridView1. Each query method first calls conns to open the shared conn, fills a new
' DataTable, binds it to the grid, closes conn, then renames the grid headers and calls
' connsel.conclos. The combo box picks the query: "VIEW" runs a1, which leaves out names found in
' any of the four other tables.
Imports MySql.Data.MySqlClient

Public Class printNotRecruits
    
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Dim scrollVal As Integer
    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS, pagingDS2 As DataSet
    Dim sRecord_Count As Integer
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    ''' <summary>
    ''' Shared by conns and the query methods. Each call to conns replaces it with a freshly opened
    ''' connection, and each query method closes it after filling.
    ''' </summary>
    Private conn As MySqlConnection
    Private cmd As MySqlCommand
    Private dr As MySqlDataReader
    Private Sub printLeadersnoMem_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
    ''' <summary>
    ''' Must run before any query. If opening fails, it shows an error box and then End stops the
    ''' whole application, so callers never continue with a closed connection.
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
    Private Sub a1()
        conns()
        'listng
        Dim mysql As String

        ' Matching is by name text, so one enrolled person hides every other row with the same
        ' name. Each subquery leaves out NULL names, with which NOT IN would match nothing.
        mysql = "SELECT name, barangay, address, precinct_number FROM full_data WHERE name NOT IN (SELECT name FROM full_data_entry WHERE name IS NOT NULL) AND name NOT IN (SELECT names FROM lansania WHERE names IS NOT NULL) AND name NOT IN (SELECT names FROM pco WHERE names IS NOT NULL) AND name NOT IN (SELECT names FROM bcc WHERE names IS NOT NULL) ORDER BY barangay, address asc"
        ' cmd is built on the connection that conns has just opened.
        cmd = New MySqlCommand(mysql, conn)
        Dim da As MySqlDataAdapter = New MySqlDataAdapter
        Dim dt As DataTable = New DataTable()

        da.SelectCommand = cmd
        dt.Clear()
        da.Fill(dt)

        DataGridView1.DataSource = dt

        conn.Close()


        ' This must run after DataSource is set, because the grid builds its columns from the
        ' DataTable. The indexes follow the SELECT order, so the address column is shown under
        ' "Purok".
        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "Precint"

        End With


        connsel.conclos()
    End Sub
    Private Sub a2()
        conns()
        'listng
        Dim mysql As String

        ' Only names found in lansania are left out here. Rows are ordered by barangay and purok
        ' in SQL.
        mysql = "SELECT name, barangay, address, precinct_number FROM full_data WHERE name NOT IN (SELECT names FROM lansania WHERE names IS NOT NULL) ORDER BY barangay, purok asc"
        cmd = New MySqlCommand(mysql, conn)
        Dim da As MySqlDataAdapter = New MySqlDataAdapter
        Dim dt As DataTable = New DataTable()

        da.SelectCommand = cmd
        dt.Clear()
        da.Fill(dt)

        DataGridView1.DataSource = dt

        conn.Close()


        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "Precint"

        End With
        connsel.conclos()
        ' The grid sorts by the Barangay column alone, so the displayed order comes from this sort
        ' rather than the SQL ORDER BY.
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

    End Sub
    Private Sub a3()
        conns()
        'listng
        Dim mysql As String

        ' Same as a2, but only names found in pco are left out.
        mysql = "SELECT name, barangay, address, precinct_number FROM full_data WHERE name NOT IN (SELECT names FROM pco WHERE names IS NOT NULL) ORDER BY barangay, purok asc"
        cmd = New MySqlCommand(mysql, conn)
        Dim da As MySqlDataAdapter = New MySqlDataAdapter
        Dim dt As DataTable = New DataTable()

        da.SelectCommand = cmd
        dt.Clear()
        da.Fill(dt)

        DataGridView1.DataSource = dt

        conn.Close()


        With DataGridView1
            .Columns(0).HeaderCell.Value = "Name"
            .Columns(1).HeaderCell.Value = "Barangay"
            .Columns(2).HeaderCell.Value = "Purok"
            .Columns(3).HeaderCell.Value = "Precint"

        End With
        connsel.conclos()
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selection is matched by the combo box's exact text. "PCC" and "BCC" leave the grid
        ' unchanged.
        If ComboBox1.Text = "VIEW" Then
            a1()
        ElseIf ComboBox1.Text = "PCC" Then
            Exit Sub
        ElseIf ComboBox1.Text = "BCC" Then

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

  End Sub
End Class
