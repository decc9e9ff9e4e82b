' Builds a two-step picker for a per-precinct report. On load, ComboBox1 gets the distinct
' barangay names from purok, and choosing one fills ComboBox2 with that barangay's distinct
' precincts from lansania. Choosing a precinct fills four dataset tables filtered by both
' selections and then refreshes ReportViewer1. Both lookups share one connection field.
Imports MySql.Data.MySqlClient

Public Class printperprecint
    ''' <summary>
    ''' One connection, built from the stored settings string, is handed to both lookup adapters.
    ''' </summary>
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    Private Sub printperprecint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        selectbargy2()
    End Sub
    Private Sub selectbargy2()
        Dim da As New MySqlDataAdapter("SELECT barangay FROM purok ORDER BY barangay ASC", connectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        ComboBox1.DataSource = dt
        ComboBox1.ValueMember = "barangay"
        ComboBox1.DisplayMember = "barangay"
        Dim uniqueItems1 As List(Of String)
        ' This replaces the table just bound with its barangay column reduced to distinct values,
        ' so rows A, A, B list as A, B. Assigning the list selects its first item, which raises
        ' SelectedIndexChanged and so fills the precinct list.
        uniqueItems1 = dt.AsEnumerable.Select(Function(row) row.Field(Of String)(0)).Distinct().ToList()
        ComboBox1.DataSource = uniqueItems1

        connectionString.Close()
        connectionString.Dispose()
        MySqlConnection.ClearPool(connectionString)


    End Sub

    Private Sub selectprec()
        Dim da As New MySqlDataAdapter("SELECT precint FROM lansania WHERE barangay = @barangay ORDER BY precint ASC", connectionString)
        ' Only rows of exactly the chosen barangay are matched.
        da.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        Dim dt As New DataTable
        da.Fill(dt)
        ComboBox2.DataSource = dt
        ComboBox2.ValueMember = "precint"
        ComboBox2.DisplayMember = "precint"
        Dim uniqueItems1 As List(Of String)
        ' Precincts repeated across lansania rows are shown once, in the same way as the barangay
        ' list.
        uniqueItems1 = dt.AsEnumerable.Select(Function(row) row.Field(Of String)(0)).Distinct().ToList()
        ComboBox2.DataSource = uniqueItems1

        connectionString.Close()
        connectionString.Dispose()
        MySqlConnection.ClearPool(connectionString)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' The precinct list is rebuilt from ComboBox1.Text on each barangay change.
        selectprec()

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' Arguments go precinct first, then barangay. These four tables back the report
            ' sources byrec, LANSANIA, pcc and bcc, so refresh only after all are filled.
            Me.caragavotersdbDataSet.EnforceConstraints = False
            ' Both filter values are read from the combo boxes' Text at this moment.
            full_data_entryTableAdapter.FillByprecintBrgy(Me.caragavotersdbDataSet.full_data_entry, ComboBox2.Text, ComboBox1.Text)
            hlldetailsTableAdapter.FillByprecintBrgy(Me.caragavotersdbDataSet.hlldetails, ComboBox2.Text, ComboBox1.Text)
            pccdetailsTableAdapter.FillByprecintBrgy(Me.caragavotersdbDataSet.pccdetails, ComboBox2.Text, ComboBox1.Text)
            bccdetailsTableAdapter.FillByprecintBrgy(Me.caragavotersdbDataSet.bccdetails, ComboBox2.Text, ComboBox1.Text)

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' A failure in any fill or in the refresh is shown to the user here instead of
            ' escaping the handler.
            MessageBox.Show("Unable to load report data: " & ex.Message, "Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try



    End Sub


End Class
