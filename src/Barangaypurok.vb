Imports MySql.Data.MySqlClient
''' <summary>
''' Screen over the purok table. Columns are read by index: 0 is id, 1 is purok and 2 is barangay,
''' matching the grid headers set in fillist.
''' </summary>
Public Class barangaypurok
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    ''' <summary>
    ''' Row offset of the page shown in the grid, moved in steps of 20. For example, the third page
    ''' starts at row 40.
    ''' </summary>
    Dim scrollVal As Integer
    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS As DataSet, pagingDS2 As DataSet
    Dim sRecord_Count As Integer
    Dim conn As MySqlConnection
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader
    Dim connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    Private Sub barangaypurok_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
        conn.Dispose()
        connectionString.Close()
        connectionString.Dispose()
        MySqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Setting the combo texts to "" fires TextChanged, which runs fillist again with empty
    ''' filters. An empty filter becomes LIKE '%%', which matches every non-null value.
    ''' </summary>
    Private Sub barangaypurok_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        conns()
        selectbargy()
        selectpurok()
        countbrgy()
        countpurok()
        fillist()
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ' Label3 holds the id of the clicked row for Update and Delete, so it stays hidden.
        Label3.Visible = False
        conn.Close()
        conn.Dispose()
        connectionString.Close()
        connectionString.Dispose()
        MySqlConnection.ClearAllPools()
    End Sub
    Private Sub selectbargy()
        Dim updts As New MySqlDataAdapter("SELECT * FROM purok WHERE barangay LIKE CONCAT('%', @barangay, '%')  ORDER BY barangay ASC", connectionString)
        updts.SelectCommand.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        Dim Dt5 As New DataTable
        updts.Fill(Dt5)
        ComboBox1.DataSource = Dt5
        ComboBox1.ValueMember = "barangay"
        ComboBox1.DisplayMember = "barangay"
        ' Rebinds to the distinct barangay names so each name is listed once. Five rows under one
        ' barangay give one entry.
        Dim uniqueCities As List(Of String) = Dt5.AsEnumerable().Select(Function(row) row.Field(Of String)(2)).Distinct().ToList()
        ComboBox1.DataSource = uniqueCities

    End Sub
    Private Sub selectpurok()
        Dim updts As New MySqlDataAdapter("SELECT * FROM purok WHERE purok LIKE CONCAT('%', @purok, '%')  ORDER BY purok ASC", connectionString)
        updts.SelectCommand.Parameters.AddWithValue("@purok", ComboBox2.Text)
        Dim Dt5 As New DataTable
        updts.Fill(Dt5)
        ComboBox2.DataSource = Dt5
        ComboBox2.ValueMember = "purok"
        ComboBox2.DisplayMember = "purok"
        ' Same as selectbargy, but uses column 1 (purok).
        Dim uniqueCities As List(Of String) = Dt5.AsEnumerable().Select(Function(row) row.Field(Of String)(1)).Distinct().ToList()
        ComboBox2.DataSource = uniqueCities

    End Sub


    Private Sub conns()
        Try
            conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
            conn.Open()
        Catch ex As Exception
            ' End stops the whole program at once.
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again. Or contact the programmer", "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub
    ''' <summary>
    ''' Loads rows matching both combo filters, newest id first. pagingDS2 gets the full result, and
    ''' pagingDS gets 20 rows from scrollVal. With scrollVal = 40, that is rows 41 to 60.
    ''' </summary>
    Private Sub fillist()
        conns()
        cmd = New MySqlCommand("SELECT * FROM purok where barangay LIKE  CONCAT('%', @barangay, '%') AND purok LIKE  CONCAT('%', @purok, '%')  ORDER BY id DESC", conn)
        cmd.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@purok", ComboBox2.Text)
        cmd.ExecuteNonQuery()
        conn.Close()
        ' Previous and Next reuse whichever adapter last went into pagingAdapter. countbrgy and
        ' countpurok also replace it.
        pagingAdapter = New MySqlDataAdapter(cmd)
        pagingDS = New DataSet
        pagingDS2 = New DataSet
        conn.Open()
        pagingAdapter.Fill(pagingDS2, "purok_table")
        pagingAdapter.Fill(pagingDS, scrollVal, 20, "purok_table")
        conn.Close()
        DataGridView1.DataSource = pagingDS
        DataGridView1.DataMember = "purok_table"
        Dim Dt11 As New DataTable
        pagingAdapter.Fill(Dt11)
        Dim uniquepurok As Integer = Dt11.AsEnumerable().Select(Function(row) row.Field(Of String)(1)).Distinct().Count()
        Label5.Text = uniquepurok

        With DataGridView1
            .Columns(0).HeaderCell.Value = "ID No."
            .Columns(2).HeaderCell.Value = "Barangay"
            .Columns(1).HeaderCell.Value = "Purok"
        End With
        DataGridView1.Columns("purok").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DataGridView1.Columns("barangay").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ' The id column stays in the grid, only hidden, because the cell click reads it by name.
        DataGridView1.Columns("id").Visible = False
        DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
        Dashboard.counters()
    End Sub
    Private Sub ComboBox1_Click(sender As Object, e As EventArgs) Handles ComboBox1.Click

    End Sub
    Private Sub ComboBox2_Click(sender As Object, e As EventArgs) Handles ComboBox2.Click

    End Sub

    Private Sub clear()
        countbrgy()
        countpurok()
        ' fillist runs after the two count methods, so paging follows the filtered query and not
        ' the count queries.
        fillist()
        ' This runs after fillist, so the grid just loaded keeps the old offset. The next Previous
        ' or Next counts from 0.
        scrollVal = "0"
        ' Each Text change fires TextChanged and reloads the grid.
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        Label3.Text = ""

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        clear()
    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        fillist()
    End Sub

    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2.TextChanged
        fillist()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            scrollVal -= 20

            ' From the first page, 0 - 20 = -20 is clamped to 0, so the first page loads again.
            If scrollVal > 0 Then
            Else
                scrollVal = 0
            End If
            ' Clear first, or Fill appends the new page to the rows already shown.
            pagingDS.Clear()
            pagingAdapter.Fill(pagingDS, scrollVal, 20, "purok_table")
        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again.", "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' There is no upper limit. Past the last row the page comes back empty.
            scrollVal += 20

            If scrollVal < 0 Then
            Else
            End If
            pagingDS.Clear()
            pagingAdapter.Fill(pagingDS, scrollVal, 20, "purok_table")
        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again.", "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub
    Private Sub SaveData()
        ' Only empty text is rejected. Whitespace passes.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        conns()
        cmd = New MySqlCommand("Insert into purok (purok, barangay) Values (@purok, @barangay)", conn)
        cmd.Parameters.AddWithValue("@purok", ComboBox2.Text)
        cmd.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        cmd.ExecuteNonQuery()
        conn.Close()
        MsgBox("Successfully Saved", MsgBoxStyle.Information, "Save")
        fillist()
        clear()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveData()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Label3 is "" until a grid row is clicked, and clear resets it.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or Label3.Text = "" Then
            MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Only Yes deletes.
        If MsgBox("Are you sure do you want to delete?", CType(MsgBoxStyle.Exclamation + vbYesNo, MsgBoxStyle), "Delete") = MsgBoxResult.Yes Then
            conns()
            cmd = New MySqlCommand("Delete from purok where id = @id", conn)
            cmd.Parameters.AddWithValue("@id", Label3.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Successfully Deleted", MsgBoxStyle.Information, "Deleted")
            fillist()
            clear()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or Label3.Text = "" Then
            MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        conns()
        cmd = New MySqlCommand("Update purok set purok = @purok, barangay = @barangay where id = @id", conn)
        cmd.Parameters.AddWithValue("@purok", ComboBox2.Text)
        cmd.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@id", Label3.Text)
        cmd.ExecuteNonQuery()
        conn.Close()
        MsgBox("Successfully Updated", MsgBoxStyle.Information, "Update")
        fillist()
        clear()
    End Sub

    ''' <summary>
    ''' Wired to CellClick. A header click gives RowIndex -1 and is ignored. Any error is swallowed.
    ''' Setting each combo text fires TextChanged, which refilters the grid, so the barangay is read
    ''' before the first one is set.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                If e.RowIndex >= 0 Then
                    Dim selectedRowIndex As Integer = .CurrentRow.Index
                    Label3.Text = .Rows(selectedRowIndex).Cells("id").Value.ToString
                    Dim barangay As String = .Rows(selectedRowIndex).Cells("barangay").Value.ToString
                    ComboBox2.Text = .Rows(selectedRowIndex).Cells("purok").Value.ToString
                    ComboBox1.Text = barangay
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Label7 gets the number of distinct barangay names in the whole table. Rows (A,X), (B,X),
    ''' (C,Y) give 2.
    ''' </summary>
    Private Sub countbrgy()
        conns()
        cmd = New MySqlCommand("SELECT * FROM purok ORDER BY barangay ASC", conn)
        cmd.ExecuteNonQuery()
        conn.Close()
        pagingAdapter = New MySqlDataAdapter(cmd)
        pagingDS2 = New DataSet
        conn.Open()
        pagingAdapter.Fill(pagingDS2, "barangay_table")
        conn.Close()
        sRecord_Count = pagingDS2.Tables(0).Rows.Count

        Dim Dt11 As New DataTable
        pagingAdapter.Fill(Dt11)
        Dim uniquebrgy As Integer = Dt11.AsEnumerable().Select(Function(row) row.Field(Of String)(2)).Distinct().Count()
        Label7.Text = uniquebrgy
    End Sub
    Private Sub countpurok()
        conns()
        cmd = New MySqlCommand("SELECT * FROM purok ORDER BY purok ASC", conn)
        cmd.ExecuteNonQuery()
        conn.Close()
        pagingAdapter = New MySqlDataAdapter(cmd)
        pagingDS2 = New DataSet
        conn.Open()
        pagingAdapter.Fill(pagingDS2, "purok_table")
        conn.Close()
        sRecord_Count = pagingDS2.Tables(0).Rows.Count


        Dim Dt11 As New DataTable
        pagingAdapter.Fill(Dt11)
        Dim uniquepurok As Integer = Dt11.AsEnumerable().Select(Function(row) row.Field(Of String)(1)).Distinct().Count()
        ' This is the raw row count, not distinct purok names. The rows above give 3.
        Label5.Text = sRecord_Count
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub
End Class
