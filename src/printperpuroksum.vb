' A Windows form that lets the user pick a barangay, then a purok, and loads the matching records
' into grids and a report. On load, selectbargy2 fills ComboBox1 with barangay values from the
' purok table. Changing ComboBox1 runs selectprec, which fills ComboBox2 with the puroks whose
' barangay contains ComboBox1's text. Changing ComboBox2 refills two typed dataset tables through
' table adapters and refreshes the report viewer. fillbypurok is a separate grid loader that gets
' its own connection from conns.
Imports MySql.Data.MySqlClient

Public Class printperpuroksum
    Public sCon As MySqlConnection = New MySqlConnection()
    Public sComand As MySqlDataAdapter = New MySqlDataAdapter()

    Public ds As DataSet = New DataSet ' add data to memory

    Dim scrollVal As Integer
    Dim pagingAdapter As MySqlDataAdapter = New MySqlDataAdapter
    Dim pagingDS As DataSet = New DataSet
    Private pagingDS2 As New DataSet
    Private sRecord_Count As Integer

    Dim conn As MySqlConnection = New MySqlConnection()
    Dim cmd As MySqlCommand = New MySqlCommand
    Private dr As MySqlDataReader
    Private table As New DataTable
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    ''' <summary>
    ''' Replaces conn with a new connection built from the application setting and opens it. On
    ''' failure it shows a message and tries to close and reopen once; if that also fails, the
    ''' exception passes to the caller.
    ''' </summary>
    Private Sub conns()
        Try
            conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
            conn.Open()

        Catch ex As Exception
            MessageBox.Show("Please Try Again", "connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            conn.Open()
        End Try
    End Sub


    Private Sub printperpuroksum_Load(sender As Object, e As EventArgs) Handles Me.Load
        selectbargy2()
    End Sub

    ''' <summary>
    ''' The query returns one barangay per purok row, so the list is deduplicated before rebinding.
    ''' For example, rows A, A, B become A, B, still in ascending order from the ORDER BY.
    ''' </summary>
    Private Sub selectbargy2()
        Dim bad As New MySqlDataAdapter("SELECT barangay FROM purok ORDER BY barangay ASC", connectionString)
        Dim dtbad As New DataTable()
        bad.Fill(dtbad)
        ComboBox1.DataSource = dtbad
        ComboBox1.ValueMember = "barangay"
        ComboBox1.DisplayMember = "barangay"

        ' Field(Of String)(0) reads the only selected column; Distinct keeps the first occurrence
        ' of each value.
        Dim barangay As List(Of String) = dtbad.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Distinct().ToList()
        Me.ComboBox1.DataSource = barangay
        ' Fill was handed a closed connection, so it opened and closed it by itself; these lines
        ' then dispose it and clear its pool.
        connectionString.Close()
        connectionString.Dispose()
        MySqlConnection.ClearPool(connectionString)
    End Sub

    Private Sub selectprec()
        Dim bad As New MySqlDataAdapter("SELECT purok FROM purok WHERE barangay LIKE @barangay ORDER BY purok ASC", connectionString)
        ' The % on both sides makes this a substring match, so a selected barangay "A" also
        ' matches "AB" and "BA".
        bad.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox1.Text & "%")
        Dim dtbad As New DataTable()
        bad.Fill(dtbad)
        ComboBox2.DataSource = dtbad
        ComboBox2.ValueMember = "purok"
        ComboBox2.DisplayMember = "purok"

        Dim purok As List(Of String) = dtbad.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Distinct().ToList()
        Me.ComboBox2.DataSource = purok
        connectionString.Close()
        connectionString.Dispose()
        MySqlConnection.ClearPool(connectionString)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        selectprec()
    End Sub

    Private Sub fillbypurok()
        Dim dt As New DataTable

        Try
            conns()

            ' The header and AutoSize settings below index columns 0 to 6, so they depend on this
            ' column order; the address column is labelled "Purok".
            Dim da As New MySqlDataAdapter("SELECT name,birthday,precinct_number,Gender,barangay,address,number FROM full_data  where barangay LIKE @barangay ORDER BY barangay, address ASC", conn)
            da.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox1.Text & "%")

            da.Fill(dt)

            DataGridView1.DataSource = dt
            With DataGridView1

                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "Birthday"
                .Columns(2).HeaderCell.Value = "Precinct"
                .Columns(3).HeaderCell.Value = "Gender"
                .Columns(4).HeaderCell.Value = "Barangay"
                .Columns(5).HeaderCell.Value = "Purok"
                .Columns(6).HeaderCell.Value = "VN"


            End With
            With Me.DataGridView1
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

            End With

            Me.DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' With constraints off, the fills can load rows that would break the typed dataset's
            ' keys without throwing. Both fills pass ComboBox2's text, then ComboBox1's text, in
            ' the order the adapter methods take them.
            Me.caragavotersdbDataSet.EnforceConstraints = False
            Me.full_dataTableAdapter.FillByPurokSum(Me.caragavotersdbDataSet.full_data, ComboBox2.Text, ComboBox1.Text)
            Me.full_data_entryTableAdapter.FillBypurokSum(Me.caragavotersdbDataSet.full_data_entry, ComboBox2.Text, ComboBox1.Text)
            DataGridView1.Refresh()
            DataGridView2.Refresh()
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

End Class
