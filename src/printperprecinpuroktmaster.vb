' On load, ComboBox1 is filled with distinct barangay names and ComboBox3 with distinct purok
' names, both read from the purok table. Picking a barangay or purok refills ComboBox2 with that
' barangay's distinct precinct numbers from full_data. Picking a precinct fills the dataset's
' full_data table with the chosen precinct, barangay and purok, then redraws ReportViewer1. Every
' query runs on the one connection field, which is disposed when the form closes.
Imports MySql.Data.MySqlClient
Public Class printperprecinpuroktmaster
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    Private Sub printperprecinpuroktmaster_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        selectbargy2()
        purok1()
    End Sub

    Private Sub printperprecinpuroktmaster_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        connectionString.Dispose()
    End Sub

    Private Sub selectbargy2()
        Dim cmd As MySqlDataAdapter
        cmd = New MySqlDataAdapter("SELECT barangay FROM purok ORDER BY barangay ASC", connectionString)
        Dim dt As New DataTable()
        cmd.Fill(dt)
        ComboBox1.DataSource = dt
        ComboBox1.ValueMember = "barangay"
        ComboBox1.DisplayMember = "barangay"

        ' The first column of each row is read as a string, and Distinct keeps first-seen order,
        ' so ascending rows A, A, B become the list A, B.
        Dim distinctValues = From row In dt Select row.Field(Of String)(0)
        Dim distinctValuesList = distinctValues.Distinct.ToList()
        ComboBox1.DataSource = distinctValuesList

        ' ClearPool drops the pooled connections for this connection string, so the next fill
        ' opens a fresh physical connection.
        connectionString.Close()
        MySqlConnection.ClearPool(connectionString)
    End Sub

    Private Sub purok1()
        Dim cmd As MySqlDataAdapter
        cmd = New MySqlDataAdapter("SELECT purok FROM purok ORDER BY purok ASC", connectionString)
        Dim dt As New DataTable()
        cmd.Fill(dt)
        ComboBox3.DataSource = dt
        ComboBox3.ValueMember = "purok"
        ComboBox3.DisplayMember = "purok"

        Dim distinctValues = From row In dt Select row.Field(Of String)(0)
        Dim distinctValuesList = distinctValues.Distinct.ToList()
        ComboBox3.DataSource = distinctValuesList

        connectionString.Close()
        MySqlConnection.ClearPool(connectionString)
    End Sub
    Private Sub selectprec()


        Dim cmd As MySqlDataAdapter

        ' The precincts depend only on the barangay text, and the purok choice plays no part in
        ' this query.
        cmd = New MySqlDataAdapter("SELECT precinct_number FROM full_data WHERE barangay = @barangay ORDER BY precinct_number ASC", connectionString)
        ' Only rows of exactly the chosen barangay are matched.
        cmd.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        Dim dt As New DataTable()
        cmd.Fill(dt)
        ComboBox2.DataSource = dt
        ComboBox2.ValueMember = "precinct_number"
        ComboBox2.DisplayMember = "precinct_number"

        Dim distinctValues = From row In dt Select row.Field(Of String)(0)
        Dim distinctValuesList = distinctValues.Distinct.ToList()
        ComboBox2.DataSource = distinctValuesList

        connectionString.Close()
        MySqlConnection.ClearPool(connectionString)
    End Sub


    ''' <summary>
    ''' A change in either box reruns the same precinct query, so a purok change alone gives the
    ''' same list.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged, ComboBox1.SelectedIndexChanged
        selectprec()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' The arguments are passed in the order precinct, barangay, purok, all taken from the
        ' combo box text.
        Me.full_dataTableAdapter.FillByPurokPrecint(Me.caragavotersdbDataSet.full_data, ComboBox2.Text, ComboBox1.Text, ComboBox3.Text)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
