' Lets the user pick a barangay, then a precinct in it, and shows a report of the matching
' full_data rows. On load the barangay list is filled from the purok table. Each barangay change
' reloads the precinct list from full_data. Each precinct change refills the dataset table and
' refreshes the ReportViewer. All queries share one connection field, which is disposed when the
' form closes.
Imports MySql.Data.MySqlClient
Public Class printperprecintmaster
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    Private Sub printperprecintmaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        selectbargy2()
    End Sub

    Private Sub printperprecintmaster_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        connectionString.Dispose()
    End Sub

    Private Sub selectbargy2()
        Dim sqlString2 As String = "SELECT barangay FROM purok ORDER BY barangay ASC"
        Dim adapter2 As New MySqlDataAdapter(sqlString2, connectionString)
        Dim dataTable2 As New DataTable()
        adapter2.Fill(dataTable2)
        ComboBox1.DataSource = dataTable2
        ComboBox1.ValueMember = "barangay"
        ComboBox1.DisplayMember = "barangay"
        ' A barangay can appear in several rows, so the column is reduced to distinct strings that
        ' keep the sorted query order, and this list replaces the DataTable as the data source.
        Dim distinctValues2 As List(Of String) = dataTable2.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Distinct().ToList()

        ComboBox1.DataSource = distinctValues2
        connectionString.Close()
        ' Clearing the pool drops pooled connections for this connection string, so the next query
        ' opens a new one.
        Call MySqlConnection.ClearPool(connectionString)
    End Sub

    Private Sub selectprec()
        Dim sqlString2 As String = "SELECT precinct_number FROM full_data WHERE barangay = @barangay ORDER BY precinct_number ASC"
        Dim adapter2 As New MySqlDataAdapter(sqlString2, connectionString)
        ' Only rows of exactly the chosen barangay are matched.
        adapter2.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        Dim dataTable2 As New DataTable()
        adapter2.Fill(dataTable2)
        ComboBox2.DataSource = dataTable2
        ComboBox2.ValueMember = "precinct_number"
        ComboBox2.DisplayMember = "precinct_number"
        ' The same precinct number can repeat across rows, so only distinct values are listed.
        Dim distinctValues2 As List(Of String) = dataTable2.AsEnumerable().Select(Function(row) row.Field(Of String)(0)).Distinct().ToList()

        ComboBox2.DataSource = distinctValues2
        connectionString.Close()
        Call MySqlConnection.ClearPool(connectionString)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        selectprec()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Me.full_dataTableAdapter.FillByBrgyPrecint(Me.caragavotersdbDataSet.full_data, ComboBox2.Text, ComboBox1.Text)
        ' The report reads the dataset table refilled above, so the refresh must come after the
        ' fill.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
