' Shows card records in a report viewer and lets the user narrow them. On load, four card tables
' in the typed dataset are filled in full, the report is refreshed, and ComboBox1 is filled with
' barangay names from the purok table. Each filter handler refills all four tables through their
' table adapters and then refreshes the report. Every refill replaces the table's previous
' contents, so the report shows only the most recent filter.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Public Class printlistcard2
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Dim scrollVal As Integer

    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS As DataSet
    Dim pagingDS2 As DataSet
    Dim conn As MySqlConnection
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Despite its name this is a connection object. namebgy closes and disposes it, so any later
    ''' query needs a new connection.
    ''' </summary>
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    Private Sub printdetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All four card tables are filled unfiltered before the report refresh, because the report
        ' reads them through the bcc, pcc, LANSANIA and MEMBER sources.
        Me.MEMcardTableAdapter.FillMemCard(Me.caragavotersdbDataSet.MEMcard)
        Me.HHLcardTableAdapter.FillHHLcard(Me.caragavotersdbDataSet.HHLcard)
        Me.BCCcardTableAdapter.FillBccCard(Me.caragavotersdbDataSet.BCCcard)
        Me.PCCcardTableAdapter.FillPccCard(Me.caragavotersdbDataSet.PCCcard)

        Me.ReportViewer1.RefreshReport()


        ' Binding ComboBox1 inside namebgy can raise its SelectedIndexChanged, which refills the
        ' tables for the selected barangay.
        namebgy()


    End Sub
    Private Sub namebgy()
        Try
            ' Fill opens the closed connection for the query and closes it again.
            Dim adapter As New MySqlDataAdapter("SELECT barangay FROM purok order by barangay ASC", connectionString)
            Dim table As New DataTable()
            adapter.Fill(table)

            With ComboBox1
                .DataSource = table
                .DisplayMember = "barangay"
                .ValueMember = "barangay"
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems
                ' Barangay values can repeat across purok rows. Distinct keeps each one once, in
                ' the sorted order, so A, A, B becomes A, B. The string list then replaces the
                ' table as the combo box source.
                Dim uniqueItems As List(Of String) = table.AsEnumerable.Select(Function(row) row.Field(Of String)(0)).Distinct.ToList()
                ComboBox1.DataSource = uniqueItems

            End With
        Catch ex As Exception
            ' On failure the message is shown and the combo box keeps whatever source it had.
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
            connectionString.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Text is used rather than SelectedValue, so a typed name that is not in the list still runs
    ''' the queries.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me.HHLcardTableAdapter.FillByBarangay(Me.caragavotersdbDataSet.HHLcard, ComboBox1.Text)
        Me.BCCcardTableAdapter.FillByBarangay(Me.caragavotersdbDataSet.BCCcard, ComboBox1.Text)
        Me.PCCcardTableAdapter.FillByBarangay(Me.caragavotersdbDataSet.PCCcard, ComboBox1.Text)
        Me.MEMcardTableAdapter.FillByBarangay(Me.caragavotersdbDataSet.MEMcard, ComboBox1.Text)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' "NotY" and "Y" filter by printed status within the barangay in ComboBox1. Any other text
        ' reloads all four tables unfiltered and ignores the barangay.
        If ComboBox2.Text = "NotY" Then
            Me.HHLcardTableAdapter.FillByBrgyNotPrinted(Me.caragavotersdbDataSet.HHLcard, ComboBox1.Text)
            Me.BCCcardTableAdapter.FillByBrgyNotPrinted(Me.caragavotersdbDataSet.BCCcard, ComboBox1.Text)
            Me.PCCcardTableAdapter.FillByBrgyNotPrinted(Me.caragavotersdbDataSet.PCCcard, ComboBox1.Text)
            Me.MEMcardTableAdapter.FillByBrgyNotPrinted(Me.caragavotersdbDataSet.MEMcard, ComboBox1.Text)

            Me.ReportViewer1.RefreshReport()

        ElseIf ComboBox2.Text = "Y" Then
            Me.HHLcardTableAdapter.FillByBrgyPrinted(Me.caragavotersdbDataSet.HHLcard, ComboBox1.Text)
            Me.BCCcardTableAdapter.FillByBrgyPrinted(Me.caragavotersdbDataSet.BCCcard, ComboBox1.Text)
            Me.PCCcardTableAdapter.FillByBrgyPrinted(Me.caragavotersdbDataSet.PCCcard, ComboBox1.Text)
            Me.MEMcardTableAdapter.FillByBrgyPrinted(Me.caragavotersdbDataSet.MEMcard, ComboBox1.Text)

            Me.ReportViewer1.RefreshReport()

        Else
            Me.HHLcardTableAdapter.FillHHLcard(Me.caragavotersdbDataSet.HHLcard)
            Me.BCCcardTableAdapter.FillBccCard(Me.caragavotersdbDataSet.BCCcard)
            Me.PCCcardTableAdapter.FillPccCard(Me.caragavotersdbDataSet.PCCcard)
            Me.MEMcardTableAdapter.FillMemCard(Me.caragavotersdbDataSet.MEMcard)

            Me.ReportViewer1.RefreshReport()


        End If
    End Sub

    ''' <summary>
    ''' This runs on every keystroke. Typing "123" sends three rounds of four queries, and clearing
    ''' the box queries with an empty card number.
    ''' </summary>
    Private Sub tcardno_TextChanged(sender As Object, e As EventArgs) Handles tcardno.TextChanged
        Me.HHLcardTableAdapter.FillByCardNo(Me.caragavotersdbDataSet.HHLcard, tcardno.Text)
        Me.BCCcardTableAdapter.FillByCardno(Me.caragavotersdbDataSet.BCCcard, tcardno.Text)
        Me.PCCcardTableAdapter.FillByCardNo(Me.caragavotersdbDataSet.PCCcard, tcardno.Text)
        Me.MEMcardTableAdapter.FillByCardNo(Me.caragavotersdbDataSet.MEMcard, tcardno.Text)

        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Like the card number filter, this requeries all four tables on each change of text.
    ''' </summary>
    Private Sub ComboBox3_TextChanged(sender As Object, e As EventArgs) Handles ComboBox3.TextChanged
        Me.HHLcardTableAdapter.FillByName(Me.caragavotersdbDataSet.HHLcard, ComboBox3.Text)
        Me.BCCcardTableAdapter.FillByName(Me.caragavotersdbDataSet.BCCcard, ComboBox3.Text)
        Me.PCCcardTableAdapter.FillByName(Me.caragavotersdbDataSet.PCCcard, ComboBox3.Text)
        Me.MEMcardTableAdapter.FillByName(Me.caragavotersdbDataSet.MEMcard, ComboBox3.Text)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
