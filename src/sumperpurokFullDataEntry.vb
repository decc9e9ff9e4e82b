' Counts, for each of the first eighteen rows of the databypurok grid, how many full_data_entry
' records share that row's address (taken from the row's first cell) within the village typed in
' databypurok.barangay. Each count is shown in the matching label, r1 through r18. Calling
' fillistR1full runs the whole sequence, because each sub calls the next one after its Try block
' ends, and fillistR18full ends it. Every sub opens a fresh connection into the shared conn field
' through conns, then closes and disposes it in its Finally block before the next sub starts, so
' only one connection is open at a time. Errors in any step are swallowed, and the sequence still
' moves on to the next row.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports MySql.Data.MySqlClient.MySqlConnection
Module sumperpurokFullDataEntry
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Private pagingAdapter As New MySqlDataAdapter
    Private pagingDS As New DataSet
    Private pagingDS2 As New DataSet
    Private scrollVal, sRecord_Count As Integer
    ''' <summary>
    ''' Shared by every fillist sub: conns replaces it with a new open connection, and the calling
    ''' sub's Finally closes and disposes it. Each sub calls the next only after its Finally has
    ''' run, so a new connection never overwrites one that is still open.
    ''' </summary>
    Private conn As New MySqlConnection
    Private cmd As New MySqlCommand
    Private dr As MySqlDataReader
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    ''' <summary>
    ''' Builds and opens a connection from the saved connection string. If Open throws, the
    ''' exception reaches the calling sub's Catch, which swallows it, and that sub's label is left
    ''' unchanged.
    ''' </summary>
    Private Sub conns()
        conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
        conn.Open()
    End Sub
    ''' <summary>
    ''' First link in the chain: it reads row index 0 and writes label r1. A caller that wants all
    ''' eighteen labels refreshed only needs to call this sub.
    ''' </summary>
    Public Sub fillistR1full()
        Try
            Dim dt As New DataTable
            ' The connection is opened before the grid is read, so even a sub whose row is missing
            ' opens and closes one connection before its Rows lookup throws. With a five-row grid,
            ' the subs for r6 through r18 each do this and leave their labels untouched.
            Call conns()
            ' Only the number of returned rows is used; the name values themselves are never read.
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            ' Address and village name are passed as parameters, not placed in the SQL text, so
            ' quotes in either value cannot change the query. Convert.ToString turns an empty cell
            ' (Nothing or DBNull) into an empty string, so the query then counts rows whose
            ' address is an empty string. If the grid has no row at this index, Rows throws. The
            ' Catch below handles it silently, so the label keeps the 0 that databypurok sets
            ' before the chain runs.
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(0).Cells(0).Value))
            ' An empty barangay box matches only records whose barangay equals an empty string, so
            ' the counts then cover those records alone.
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            ' Fill uses the connection that conns already opened and leaves it open, so the
            ' Finally block is what closes it.
            da.Fill(dt)
            ' RowCount is never negative, so this test passes whenever it is reached; a missing
            ' row has already thrown at the Rows lookup above.
            If databypurok.DataGridView1.RowCount > -1 Then
                ' Projecting each row's first column and counting gives the same number as
                ' dt.Rows.Count, and a NULL name still counts because Field(Of String) yields
                ' Nothing for it. Example: three records with address X in that village give 3.
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                ' The count is an Integer, and assigning it to Text relies on implicit conversion,
                ' so 3 shows as "3".
                databypurok.r1.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        ' The next sub is called outside Try, so a failure on row index 0 still lets indexes 1 to
        ' 17 be counted. The calls nest, so this sub stays on the stack until fillistR18full
        ' returns, eighteen frames deep.
        fillistR2full()

    End Sub
    ''' <summary>
    ''' Row index 1, label r2, then fillistR3full. Two grid rows with the same address get the same
    ''' count, since each query depends only on the address and the village.
    ''' </summary>
    Public Sub fillistR2full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(1).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r2.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR3full()

    End Sub
    ''' <summary>
    ''' Row index 2, label r3, then fillistR4full.
    ''' </summary>
    Public Sub fillistR3full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(2).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r3.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR4full()

    End Sub
    ''' <summary>
    ''' Row index 3, label r4, then fillistR5full.
    ''' </summary>
    Public Sub fillistR4full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(3).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r4.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR5full()

    End Sub
    ''' <summary>
    ''' Row index 4, label r5, then fillistR6full.
    ''' </summary>
    Public Sub fillistR5full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(4).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r5.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR6full()

    End Sub
    ''' <summary>
    ''' Row index 5, label r6, then fillistR7full.
    ''' </summary>
    Public Sub fillistR6full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(5).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r6.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR7full()

    End Sub
    ''' <summary>
    ''' Row index 6, label r7, then fillistR8full.
    ''' </summary>
    Public Sub fillistR7full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(6).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r7.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR8full()

    End Sub
    ''' <summary>
    ''' Row index 7, label r8, then fillistR9full.
    ''' </summary>
    Public Sub fillistR8full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(7).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r8.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR9full()

    End Sub
    ''' <summary>
    ''' Row index 8, label r9, then fillistR10full. As in every link, the label is written only
    ''' after Fill succeeds, so a database error leaves its previous value showing.
    ''' </summary>
    Public Sub fillistR9full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(8).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r9.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR10full()

    End Sub
    ''' <summary>
    ''' Row index 9, label r10, then fillistR11full; the row index is always one less than the label
    ''' number.
    ''' </summary>
    Public Sub fillistR10full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(9).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r10.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR11full()

    End Sub
    ''' <summary>
    ''' Row index 10, label r11, then fillistR12full.
    ''' </summary>
    Public Sub fillistR11full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(10).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r11.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR12full()

    End Sub
    ''' <summary>
    ''' Row index 11, label r12, then fillistR13full.
    ''' </summary>
    Public Sub fillistR12full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(11).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r12.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR13full()

    End Sub
    ''' <summary>
    ''' Row index 12, label r13, then fillistR14full.
    ''' </summary>
    Public Sub fillistR13full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(12).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r13.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR14full()

    End Sub
    ''' <summary>
    ''' Row index 13, label r14, then fillistR15full.
    ''' </summary>
    Public Sub fillistR14full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(13).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r14.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR15full()

    End Sub
    ''' <summary>
    ''' Row index 14, label r15, then fillistR16full.
    ''' </summary>
    Public Sub fillistR15full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(14).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r15.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR16full()

    End Sub
    ''' <summary>
    ''' Row index 15, label r16, then fillistR17full.
    ''' </summary>
    Public Sub fillistR16full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(15).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r16.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR17full()

    End Sub
    ''' <summary>
    ''' Row index 16, label r17, then fillistR18full.
    ''' </summary>
    Public Sub fillistR17full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(16).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r17.Text = read
            End If
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        fillistR18full()

    End Sub
    ''' <summary>
    ''' Last link: row index 17, label r18. It calls nothing after its Try block, so grid rows past
    ''' index 17 are never counted, however many the grid holds.
    ''' </summary>
    Public Sub fillistR18full()
        Try
            Dim dt As New DataTable
            Call conns()
            Dim da As New MySqlDataAdapter("SELECT name FROM full_data_entry where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(17).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            ' If this Fill fails, the Catch below leaves r18 as it was and the sequence simply
            ' ends here.
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then
                Dim read = (From row As DataRow In dt Select (row.Field(Of String)(0))).Count
                databypurok.r18.Text = read
            End If
            ' Close and Dispose sit in the Finally block, so they run whether or not every step
            ' before them succeeded.
        Catch ex As Exception
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub
End Module
