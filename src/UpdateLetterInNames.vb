' Lets a user pick a barangay, compare voter rows from two name tables, then copy numbers back
' into pco. Picking a barangay in ComboBox3 fills DataGridView1 from pco and DataGridView2 from
' full_data_nametes1. Button1 instead searches full_data_nametes1 and masterlist2_test1 for names
' containing ComboBox1's text. Button2 writes each DataGridView2 row's number into pco, matched on
' name and the chosen barangay. Button3 loads a pipe-separated text file into an in-memory table
' shown in DataGridView1. Each query calls connsel.conns() first, and conn1 is closed afterwards.
Imports MySql.Data.MySqlClient
Imports System.IO
Public Class UpdateLetterInNames
    Dim sCon As New MySqlConnection
    Dim sComand As New MySqlDataAdapter
    Dim ds As New DataSet
    Dim scrollVal As Integer
    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS, pagingDS2 As DataSet
    Dim sRecord_Count As Integer

    ''' <summary>
    ''' Holds imported text-file rows. Its columns are added once at load and its rows are never
    ''' cleared, so a second import appends to the first.
    ''' </summary>
    Dim table As New DataTable
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader
    Dim connStrr As String = My.Settings.caragavotersdbConnectionString
    ''' <summary>
    ''' Used only by selecbrgy, which closes and disposes it in its Finally block.
    ''' </summary>
    Dim connectionString As MySqlConnection = New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    ''' <summary>
    ''' Runs once when the form loads: it resets the count label, builds the import table's columns,
    ''' then fills the barangay list.
    ''' </summary>
    Private Sub UpdateLetterInNames_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "0"
        ' the import (Button3) adds the fields of each line of a names export, in the columns
        ' updatemasterlist's import gives the same files
        For Each col In {"No.", "Name", "Address", "Birthday", "Gender", "Precinct"}
            table.Columns.Add(col)
        Next
        ' Binding the barangay list can raise ComboBox3's SelectedIndexChanged, which loads both
        ' grids for the first barangay in the list.
        selecbrgy()
    End Sub

    ''' <summary>
    ''' Runs the name search against both tables, one grid each.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        findletters()

    End Sub

    ''' <summary>
    ''' Reads every purok row, takes the distinct values of its third column, and binds that list of
    ''' strings as ComboBox3's items. For example, rows whose third column holds A, A, B give the
    ''' list A, B, kept in the order the barangay sort returned them.
    ''' </summary>
    Private Sub selecbrgy()
        Try
            Dim cmdd As New MySqlDataAdapter("SELECT * FROM purok ORDER BY barangay ASC", connectionString)
            Dim idList As List(Of String)
            Dim dtt As New DataTable
            cmdd.Fill(dtt)
            ComboBox3.DataSource = dtt
            ComboBox3.ValueMember = "barangay"
            ComboBox3.DisplayMember = "barangay"

            ' Field(Of String)(2) reads by position, so this depends on purok's column order. A
            ' DBNull there becomes Nothing in the list.
            idList = (From row In dtt Select row.Field(Of String)(2)).Distinct.ToList

            ComboBox3.DataSource = idList


        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            connectionString.Close()
            connectionString.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Searches full_data_nametes1 for names containing ComboBox1's text within the selected
    ''' barangay and shows the hits in DataGridView1. It then runs the same search on
    ''' masterlist2_test1 for DataGridView2, so both tables' matches show side by side.
    ''' </summary>
    Private Sub findletters()
        Dim dt As New DataTable
        Dim da As MySqlDataAdapter
        Try
            connsel.conns()
            da = New MySqlDataAdapter("SELECT name,birthday,precinct_number,Gender,barangay,address,number FROM full_data_nametes1 where name LIKE @name AND barangay = @barangay ORDER BY barangay ASC", conn1)
            ' The wildcards make this a contains match. The text ANA becomes %ANA% and matches any
            ' name with ANA anywhere in it. An empty ComboBox1 becomes %% and matches every name
            ' in the barangay.
            da.SelectCommand.Parameters.AddWithValue("@name", "%" & ComboBox1.Text & "%")
            da.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox3.Text)

            da.Fill(dt)
            DataGridView1.DataSource = dt
            ' Headers are set by position, so they must follow the SELECT's column order: address
            ' shows as Purok and number shows as VN.
            With DataGridView1
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "Birthday"
                .Columns(2).HeaderCell.Value = "Precinct"
                .Columns(3).HeaderCell.Value = "Gender"
                .Columns(4).HeaderCell.Value = "Barangay"
                .Columns(5).HeaderCell.Value = "Purok"
                .Columns(6).HeaderCell.Value = "VN"
            End With
            DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
        connsel.conn1.Close()
        connsel.conn1.Dispose()

        ' This call sits outside the Try, so DataGridView2 is still refreshed when the first
        ' search fails.
        findletters2()
    End Sub

    Private Sub findletters2()
        Dim dt As New DataTable
        Dim da As MySqlDataAdapter
        Try
            connsel.conns()
            da = New MySqlDataAdapter("SELECT name,birthday,precinct_number,Gender,barangay,address,number FROM masterlist2_test1 where name LIKE @name AND barangay = @barangay ORDER BY barangay ASC", conn1)
            da.SelectCommand.Parameters.AddWithValue("@name", "%" & ComboBox1.Text & "%")
            da.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox3.Text)
            da.Fill(dt)
            DataGridView2.DataSource = dt
            ' Same layout as DataGridView1: Name is at index 0 and number (VN) at index 6. These
            ' are the two cells updater2 reads.
            With DataGridView2
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "Birthday"
                .Columns(2).HeaderCell.Value = "Precinct"
                .Columns(3).HeaderCell.Value = "Gender"
                .Columns(4).HeaderCell.Value = "Barangay"
                .Columns(5).HeaderCell.Value = "Purok"
                .Columns(6).HeaderCell.Value = "VN"
            End With
            DataGridView2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
        connsel.conn1.Close()
        connsel.conn1.Dispose()

    End Sub

    ''' <summary>
    ''' Shows the pco names and numbers for the chosen barangay in DataGridView1, ordered by purok
    ''' then name, then fills DataGridView2 through fillbyBarangay2.
    ''' </summary>
    Private Sub fillbyBarangay()
        Dim dt As New DataTable
        Dim da As MySqlDataAdapter
        Try
            connsel.conns()

            da = New MySqlDataAdapter("SELECT names,number FROM pco where  barangay = @barangay ORDER BY purok ASC, names ASC", conn1)
            da.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox3.Text)
            da.Fill(dt)
            DataGridView1.DataSource = dt

            With DataGridView1


                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "number"
            End With


            DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
        connsel.conn1.Close()
        connsel.conn1.Dispose()

        fillbyBarangay2()

    End Sub

    ''' <summary>
    ''' Lists every full_data_nametes1 row of the barangay in DataGridView2, ordered by address then
    ''' name. These rows, with number in column 6, are what Button2 later writes into pco.
    ''' </summary>
    Private Sub fillbyBarangay2()
        Dim dt As New DataTable
        Dim da As MySqlDataAdapter
        Try
            connsel.conns()

            da = New MySqlDataAdapter("SELECT name,birthday,precinct_number,Gender,barangay,address,number FROM full_data_nametes1 where  barangay = @barangay ORDER BY address ASC, name ASC", conn1)
            da.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox3.Text)

            da.Fill(dt)
            DataGridView2.DataSource = dt

            With DataGridView2
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "Birthday"
                .Columns(2).HeaderCell.Value = "Precinct"
                .Columns(3).HeaderCell.Value = "Gender"
                .Columns(4).HeaderCell.Value = "Barangay"
                .Columns(5).HeaderCell.Value = "Purok"
                .Columns(6).HeaderCell.Value = "VN"
            End With
            DataGridView2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

            DataGridView2.DefaultCellStyle.Font = New Font("arial", 12)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
        connsel.conn1.Close()
        connsel.conn1.Dispose()

    End Sub

    Private Sub counall()
        Dim dt As DataTable
        DataGridView1.DataSource = dt
        Label1.Text = dt.Rows.Count.ToString
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call updater2()
    End Sub

    ''' <summary>
    ''' For each DataGridView2 row, sets pco.number to the row's VN cell wherever pco.names equals
    ''' the row's Name cell exactly and barangay is ComboBox3's text. For example, a row with Name X
    ''' and VN 12 sets number to 12 on each pco row named X in that barangay. A row with no matching
    ''' name changes nothing and raises no error.
    ''' </summary>
    Private Sub updater2()
        Dim i As Integer
        Try
            For i = 0 To DataGridView2.Rows.Count - 1
                ' The connection is opened and closed once per row, with no transaction. An error
                ' on row 5 leaves rows 0 to 4 updated, skips the rest, and suppresses the success
                ' message.
                connsel.conns()
                Dim sCommand As New MySqlCommand(My.Settings.caragavotersdbConnectionString, conn1)
                sCommand.CommandText = "update pco SET number = @number WHERE names = @names AND barangay = @barangay"
                sCommand.Parameters.AddWithValue("@number", DataGridView2.Rows(i).Cells(6).Value)
                sCommand.Parameters.AddWithValue("@names", DataGridView2.Rows(i).Cells(0).Value)
                sCommand.Parameters.AddWithValue("@barangay", ComboBox3.Text)
                sCommand.ExecuteNonQuery()
                connsel.conclos()

            Next
            MsgBox("Successfully Updated", MsgBoxStyle.Information, "Update")
        Catch ex As Exception
            ' Called here because the throw skipped the conclos call inside the loop.
            connsel.conclos()
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub updater1()
        ' Alert message
        If ComboBox1.Text = "" Then
            MessageBox.Show("Please Select Purok", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 'stop the Method
        End If
        ' opening of Connection
        connsel.conns()
        Dim i As Integer
        For i = 0 To DataGridView2.Rows.Count - 1

            cmd = New MySqlCommand("Update full_data_nametes1 SET  name = '" & DataGridView2.Rows(i).Cells(0).Value & "' WHERE name = '" & DataGridView2.Rows(i).Cells(0).Value & "' AND barangay = '" & DataGridView2.Rows(i).Cells(4).Value & "')", conn1)

        Next
        connsel.conclos()
        MsgBox("Successfully Updated", MsgBoxStyle.Information, "Update")
    End Sub
    Private Sub updatecardno()
        ' Alert message
        If ComboBox3.Text = "" Then
            MessageBox.Show("Please Select Purok", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 'stop the Method
        End If
        ' opening of Connection
        connsel.conns()
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1

            cmd = New MySqlCommand("Update full_data_nametes1 SET  name = '" & DataGridView1.Rows(i).Cells(0).Value & "' WHERE name = '" & DataGridView1.Rows(i).Cells(0).Value & "' AND barangay = '" & DataGridView1.Rows(i).Cells(4).Value & "')", conn1)

        Next
        connsel.conclos()
        MsgBox("Successfully Updated", MsgBoxStyle.Information, "Update")
    End Sub

    ''' <summary>
    ''' Binds DataGridView1 to the import table before reading, so the rows added below appear in
    ''' the grid.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DataGridView1.DataSource = table
        Try

            OpenFileDialog1.Title = "Please select a  file"
            OpenFileDialog1.InitialDirectory = "C:\Users\Administrator\Documents\2025 caraga\caraga-list of voters\2025\names export"
            OpenFileDialog1.Filter = "txt|*.txt"

            ' If the dialog is cancelled, TextBox3 keeps its earlier path and that file is read
            ' again. An empty path throws, and only the message box is shown.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                TextBox3.Text = OpenFileDialog1.FileName
            End If

            ' The whole file is read as UTF-8 text, one array entry per line, so a blank line
            ' becomes a row with one empty value.
            Dim lines() As String = System.IO.File.ReadAllLines("" & TextBox3.Text & "", System.Text.Encoding.UTF8)
            For i = 0 To lines.Length - 1
                Dim ln As String = lines(i).ToString
                Dim sNames() As String = ln.Split("|")
                Dim datas(sNames.Length - 1) As String

                For n = 0 To sNames.Length - 1
                    datas(n) = sNames(n).Trim()

                Next

                table.Rows.Add(datas)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any change of barangay reloads both grids with new tables, replacing whatever they showed,
    ''' including imported rows and any edits not yet written with Button2.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        fillbyBarangay()
    End Sub
End Class
