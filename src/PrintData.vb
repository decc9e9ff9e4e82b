' Shows a report of records from the typed dataset table DataTable5 and lets the user filter it by
' a category chosen in ComboBox2 and a value typed or picked in ComboBox1, with ComboBox3 adding a
' purok choice. Changing ComboBox2 reloads ComboBox1's choices from the matching MySQL table
' through one of the name lookup methods. Picking a value in ComboBox1 then refills DataTable5
' with a filtered query and refreshes the report. Clearing ComboBox1 or choosing ALL restores the
' unfiltered load. Every refill first turns off dataset constraint checking, and all lookups share
' one connection field that they close when finished.
Imports DorbeDex.caragavotersdbDataSetTableAdapters
Public Class PrintData
    Public sCon As New MySql.Data.MySqlClient.MySqlConnection
    Public sComand As New MySql.Data.MySqlClient.MySqlDataAdapter
    Public ds As New DataSet

#Region "Declarations"
    Dim scrollVal As Integer
    Dim pagingAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
    Dim pagingDS, pagingDS2 As DataSet
    Private conn As MySql.Data.MySqlClient.MySqlConnection
    Private cmd As MySql.Data.MySqlClient.MySqlCommand
    Private dr As MySql.Data.MySqlClient.MySqlDataReader
    ''' <summary>
    ''' One connection object shared by all six lookup methods below, each of which closes it in its
    ''' Finally block.
    ''' </summary>
    Private connectionString As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.caragavotersdbConnectionString)
#End Region


    Private Sub PrintData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With constraints off, rows that break the typed dataset's keys or non-null columns do
        ' not make Fill throw a ConstraintException.
        Me.caragavotersdbDataSet.EnforceConstraints = False
        Me.DataTable5TableAdapter.FillbyAllRecruits(Me.caragavotersdbDataSet.DataTable5)
        ' Report parameters take the current text of the barangay and purok controls on the
        ' DataEntry form, and each SetParameters call passes one parameter.
        Dim pp As New Microsoft.Reporting.WinForms.ReportParameter("barangay", DataEntry.barangay.Text)
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pp})

        Dim pu As New Microsoft.Reporting.WinForms.ReportParameter("purok", DataEntry.purok.Text)
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pu})

        ReportViewer1.RefreshReport()

        ' If ComboBox1 held text, clearing it raises TextChanged, which reloads all recruits a
        ' second time through alldata.
        ComboBox1.Text = ""
        ComboBox3.Visible = False
    End Sub

    ''' <summary>
    ''' Loads ComboBox1's choices from the names column of lansania, keeping only names that contain
    ''' the current ComboBox1 text. Empty text gives the pattern %% and so returns every non-null
    ''' name. The text ana becomes %ana%, which matches Joana and Anabel, subject to the column's
    ''' collation.
    ''' </summary>
    Private Sub namehhl()
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter

        Try
            ' Fill opens the connection when it is closed. The Close in Finally keeps the shared
            ' connection closed for the next lookup even after an error.
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT names FROM lansania where names LIKE @filter", connectionString)
            sda.SelectCommand.Parameters.AddWithValue("@filter", "%" & ComboBox1.Text & "%")
            Dim dbDataSet As New DataTable
            sda.Fill(dbDataSet)


            With ComboBox1
                .DisplayMember = "names"
                .ValueMember = "names"
                ' Binding a new DataSource can raise ComboBox1_SelectedIndexChanged, which runs
                ' the report filter for the current ComboBox2 mode against the first item.
                .DataSource = dbDataSet
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as namehhl, reading the name column of full_data_entry. It is used in RECRUITES
    ''' mode.
    ''' </summary>
    Private Sub namemember()
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter

        Try
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT name FROM full_data_entry where name LIKE @filter", connectionString)
            sda.SelectCommand.Parameters.AddWithValue("@filter", "%" & ComboBox1.Text & "%")
            Dim dbDataSet As New DataTable
            sda.Fill(dbDataSet)


            With ComboBox1
                .DisplayMember = "name"
                .ValueMember = "name"
                .DataSource = dbDataSet
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as namehhl, reading the names column of pco. It is used in PCC mode.
    ''' </summary>
    Private Sub namepcc()
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter

        Try
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT names FROM pco where names LIKE @filter", connectionString)
            sda.SelectCommand.Parameters.AddWithValue("@filter", "%" & ComboBox1.Text & "%")
            Dim dbDataSet As New DataTable
            sda.Fill(dbDataSet)


            With ComboBox1
                .DisplayMember = "names"
                .ValueMember = "names"
                .DataSource = dbDataSet
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Same pattern as namehhl, reading the names column of bcc. It is used in BCC mode.
    ''' </summary>
    Private Sub namebcc()
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter

        Try
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT names FROM bcc where names LIKE @filter", connectionString)
            sda.SelectCommand.Parameters.AddWithValue("@filter", "%" & ComboBox1.Text & "%")
            Dim dbDataSet As New DataTable
            sda.Fill(dbDataSet)


            With ComboBox1
                .DisplayMember = "names"
                .ValueMember = "names"
                .DataSource = dbDataSet
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every barangay from the purok table with no text filter, so the typed text does not
    ''' narrow this list.
    ''' </summary>
    Private Sub namebgy()
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter

        Try
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT barangay FROM purok", connectionString)
            Dim dbDataSet As New DataTable
            sda.Fill(dbDataSet)


            With ComboBox1
                .DataSource = dbDataSet
                .DisplayMember = "barangay"
                .ValueMember = "barangay"
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems


                ' The table binding is replaced by a de-duplicated list of strings, so a barangay
                ' that appears on many purok rows is shown once. Rows A, A, B give the list A, B,
                ' and null barangays collapse into a single Nothing entry.
                Dim list = dbDataSet.AsEnumerable().[Select](Function(row) _
        row.Field(Of String)(0)).Distinct().ToList()

                ComboBox1.DataSource = list

            End With


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills ComboBox3 with the distinct puroks of the barangay in ComboBox1. It is the same
    ''' de-duplication as namebgy, applied to the purok column.
    ''' </summary>
    Private Sub namepurok()
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
        Try
            ' The wildcards on both sides let a partial barangay text match several barangays.
            ' Their puroks are then merged into one list.
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter("SELECT purok FROM purok where barangay LIKE  @filter", connectionString)
            sda.SelectCommand.Parameters.AddWithValue("@filter", "%" & ComboBox1.Text & "%")
            Dim dbDataSet As New DataTable
            sda.Fill(dbDataSet)

            With ComboBox3
                .DataSource = dbDataSet
                .DisplayMember = "purok"
                .ValueMember = "purok"
                .DropDownStyle = ComboBoxStyle.DropDown
                .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                .AutoCompleteSource = AutoCompleteSource.ListItems

                Dim list = dbDataSet.AsEnumerable().[Select](Function(row) _
        row.Field(Of String)(0)).Distinct().ToList()

                ' Rebinding ComboBox3 can raise ComboBox3_SelectedIndexChanged, which in PUROK
                ' mode refilters the report by the first purok.
                ComboBox3.DataSource = list
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            connectionString.Close()
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Empty text is skipped here because the TextChanged handler reloads the unfiltered data
        ' in that case.
        If ComboBox1.Text = "" Then Exit Sub


        ' LANSANIA, PCC, BCC and RECRUITES all run the same query, which filters by the selected name.
        If ComboBox2.Text = "LANSANIA" Then
            Me.caragavotersdbDataSet.EnforceConstraints = False
            Me.DataTable5TableAdapter.FillByHllPccBccMember(Me.caragavotersdbDataSet.DataTable5, ComboBox1.Text)
            ReportViewer1.RefreshReport()
        ElseIf ComboBox2.Text = "PCC" Then
            Me.caragavotersdbDataSet.EnforceConstraints = False
            Me.DataTable5TableAdapter.FillByHllPccBccMember(Me.caragavotersdbDataSet.DataTable5, ComboBox1.Text)
            ReportViewer1.RefreshReport()

        ElseIf ComboBox2.Text = "BCC" Then
            Me.caragavotersdbDataSet.EnforceConstraints = False
            Me.DataTable5TableAdapter.FillByHllPccBccMember(Me.caragavotersdbDataSet.DataTable5, ComboBox1.Text)
            ReportViewer1.RefreshReport()
        ElseIf ComboBox2.Text = "BARANGAY" Then
            Me.caragavotersdbDataSet.EnforceConstraints = False
            ' Barangay mode uses its own query, passing the selected barangay text in place of a
            ' name.
            Me.DataTable5TableAdapter.FillBybarangay(Me.caragavotersdbDataSet.DataTable5, ComboBox1.Text)
            ReportViewer1.RefreshReport()
        ElseIf ComboBox2.Text = "RECRUITES" Then

            Me.caragavotersdbDataSet.EnforceConstraints = False
            Me.DataTable5TableAdapter.FillByHllPccBccMember(Me.caragavotersdbDataSet.DataTable5, ComboBox1.Text)
            ReportViewer1.RefreshReport()
        ElseIf ComboBox2.Text = "PUROK" Then
            ' In PUROK mode a barangay pick leaves the report alone and only rebuilds the purok
            ' list. The report changes once ComboBox3's selection changes.
            namepurok()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Reloads the unfiltered recruit set the same way the form load does, but does not reset the
    ''' report parameters.
    ''' </summary>
    Private Sub alldata()
        Me.caragavotersdbDataSet.EnforceConstraints = False
        Me.DataTable5TableAdapter.FillbyAllRecruits(Me.caragavotersdbDataSet.DataTable5)
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Clearing the text restores the full recruit list. Any exception raised by the reload is
    ''' shown to the user.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        Try
            If ComboBox1.Text = "" Then
                alldata()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each mode unbinds ComboBox1 and clears its member names before the lookup rebinds it, so the
    ''' previous table's column names are not carried over. ComboBox3 is shown only in PUROK mode.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "LANSANIA" Then
            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = False
            namehhl()
        ElseIf ComboBox2.Text = "RECRUITES" Then

            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = False
            namemember()

        ElseIf ComboBox2.Text = "PCC" Then
            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = False
            namepcc()


        ElseIf ComboBox2.Text = "BCC" Then
            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = False
            namebcc()
        ElseIf ComboBox2.Text = "BARANGAY" Then
            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = False
            namebgy()
        ElseIf ComboBox2.Text = "PUROK" Then
            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = True
            ' namebgy runs first so that ComboBox1 holds a barangay by the time namepurok reads
            ' its text to filter the puroks.
            namebgy()
            namepurok()


        ElseIf ComboBox2.Text = "ALL" Then

            ' ALL reloads the full report first and then unbinds ComboBox1, which leaves ComboBox1
            ' with no choices in this mode.
            alldata()
            ComboBox1.DataSource = Nothing
            ComboBox1.DisplayMember = ""
            ComboBox1.ValueMember = ""
            ComboBox3.Visible = False
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Outside PUROK mode, changes to ComboBox3 do not touch the report.
        If ComboBox2.Text = "PUROK" Then
            Me.caragavotersdbDataSet.EnforceConstraints = False
            ' Filters by both the barangay text in ComboBox1 and the purok in ComboBox3, so a
            ' partial barangay text is passed to the query as typed.
            Me.DataTable5TableAdapter.FillByHHLbrgyandpurok(Me.caragavotersdbDataSet.DataTable5, ComboBox1.Text, ComboBox3.Text)
            ReportViewer1.RefreshReport()
        End If
    End Sub
End Class
