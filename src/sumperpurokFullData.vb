' Counts how many full_data records share each address listed in the first column of databypurok's
' DataGridView1, within the barangay typed in databypurok.barangay, and shows each count in a
' numbered label t1 through t18. The work is one chain: fillistT1full reads grid row 0 and then
' calls fillistT2full, which reads row 1, and so on until fillistT18full reads row 17 and stops.
' Every step opens its own connection through conns into the shared conn field and disposes it in
' its Finally before calling the next step. Calling a later step directly refreshes only that
' label and the ones after it.
Imports MySql.Data.MySqlClient

Public Module sumperpurokFullData
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Private scrollVal As Integer
    Private sRecord_Count As Integer
    Dim dr As MySqlDataReader
    Private pagingAdapter As New MySqlDataAdapter
    Private pagingDS As New DataSet, pagingDS2 As New DataSet
    ''' <summary>
    ''' The one connection every step queries through; conns overwrites it, so it only refers to a
    ''' live connection between a step's call to conns and that step's Finally.
    ''' </summary>
    Private conn As New MySqlConnection
    Private cmd As New MySqlCommand
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)
    ''' <summary>
    ''' Builds a new connection from the saved connection string and opens it, replacing whatever
    ''' conn held without closing it, so each caller's Finally is what disposes it. conn is assigned
    ''' before Open runs, so if Open throws, the caller's Catch swallows the error and its Dispose
    ''' acts on this new, unopened object.
    ''' </summary>
    Private Sub conns()
        conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
        conn.Open()
    End Sub

    ''' <summary>
    ''' First step, for grid row 0 and label t1. Any exception inside Try is caught and discarded,
    ''' leaving t1 with its previous text, whether it comes from a grid with no rows, a failed
    ''' connection or a failed query. The call to fillistT2full sits after End Try, so the chain
    ''' continues either way.
    ''' </summary>
    Public Sub fillistT1full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            ' The address is bound as a parameter rather than spliced into the SQL, and the
            ' barangay comes from the same text box in every step, so all eighteen counts share
            ' one barangay filter.
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(0).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                ' Selecting the first column and then counting gives the number of rows Fill
                ' returned, including rows whose name is null, because Select does not filter.
                ' Example: three full_data rows with this address and barangay give a three-row
                ' table, so count is 3 and t1 shows "3"; no match gives 0. The Integer reaches
                ' Text through implicit conversion to string.
                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t1.Text = count

            End If
        Catch EX As Exception
        Finally
            ' Disposing here, before the next step runs conns, keeps at most one of this
            ' module's connections open at a time during a run.
            conn.Dispose()
        End Try

        ' Runs only after the Finally, so the next step starts once this connection is disposed.
        ' Because the calls are nested, fillistT1full returns only when fillistT18full has
        ' finished, and the whole chain runs synchronously in the caller's thread.
        fillistT2full()

    End Sub


    ''' <summary>
    ''' Second step: grid row 1 into t2, then fillistT3full. With a short grid, say five rows, steps
    ''' 1 to 5 query normally. From step 6 on, Rows(index) throws before the query runs, the
    ''' exception is swallowed, and t6 to t18 keep whatever text they held before.
    ''' </summary>
    Public Sub fillistT2full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            ' The grid row is read only after conns has opened the connection, so a missing row
            ' still leaves an open connection for the Finally below to dispose.
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(1).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t2.Text = count

            End If
        Catch EX As Exception
        Finally
            ' Runs on success and on failure alike, so no step's connection outlives the step,
            ' even when the grid lookup throws.
            conn.Dispose()
        End Try

        fillistT3full()

    End Sub


    ''' <summary>
    ''' Third step: grid row 2 into t3, then fillistT4full. Each step's row index is one less than
    ''' its label number.
    ''' </summary>
    Public Sub fillistT3full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(2).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t3.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT4full()

    End Sub


    ''' <summary>
    ''' Fourth step: grid row 3 into t4, then fillistT5full.
    ''' </summary>
    Public Sub fillistT4full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(3).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            ' conn is already open here, so Fill leaves it open. Fill runs the SELECT and adds one
            ' DataRow to dt for each matching record.
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t4.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT5full()

    End Sub


    ''' <summary>
    ''' Fifth step: grid row 4 into t5, then fillistT6full.
    ''' </summary>
    Public Sub fillistT5full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(4).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            ' The count is written whenever Fill completes, including when it is 0, so a label for
            ' an address with no records shows "0" rather than keeping its old text.
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t5.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT6full()

    End Sub


    ''' <summary>
    ''' Sixth step: grid row 5 into t6, then fillistT7full.
    ''' </summary>
    Public Sub fillistT6full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(5).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t6.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT7full()

    End Sub


    ''' <summary>
    ''' Seventh step: grid row 6 into t7, then fillistT8full.
    ''' </summary>
    Public Sub fillistT7full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(6).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t7.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT8full()

    End Sub


    ''' <summary>
    ''' Eighth step: grid row 7 into t8, then fillistT9full.
    ''' </summary>
    Public Sub fillistT8full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(7).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t8.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT9full()

    End Sub


    ''' <summary>
    ''' Ninth step: grid row 8 into t9, then fillistT10full.
    ''' </summary>
    Public Sub fillistT9full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(8).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t9.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT10full()

    End Sub


    ''' <summary>
    ''' Tenth step: grid row 9 into t10, then fillistT11full.
    ''' </summary>
    Public Sub fillistT10full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(9).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t10.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT11full()

    End Sub


    ''' <summary>
    ''' Eleventh step: grid row 10 into t11, then fillistT12full.
    ''' </summary>
    Public Sub fillistT11full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(10).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t11.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT12full()

    End Sub


    ''' <summary>
    ''' Twelfth step: grid row 11 into t12, then fillistT13full.
    ''' </summary>
    Public Sub fillistT12full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(11).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t12.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT13full()

    End Sub


    ''' <summary>
    ''' Thirteenth step: grid row 12 into t13, then fillistT14full.
    ''' </summary>
    Public Sub fillistT13full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(12).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t13.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT14full()

    End Sub


    ''' <summary>
    ''' Fourteenth step: grid row 13 into t14, then fillistT15full.
    ''' </summary>
    Public Sub fillistT14full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(13).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t14.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT15full()

    End Sub


    ''' <summary>
    ''' Fifteenth step: grid row 14 into t15, then fillistT16full.
    ''' </summary>
    Public Sub fillistT15full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(14).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t15.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT16full()

    End Sub


    ''' <summary>
    ''' Sixteenth step: grid row 15 into t16, then fillistT17full.
    ''' </summary>
    Public Sub fillistT16full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(15).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t16.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT17full()

    End Sub


    ''' <summary>
    ''' Seventeenth step: grid row 16 into t17, then fillistT18full.
    ''' </summary>
    Public Sub fillistT17full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(16).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t17.Text = count

            End If
        Catch EX As Exception
        Finally
            conn.Dispose()
        End Try

        fillistT18full()

    End Sub


    ''' <summary>
    ''' Last step: grid row 17 into t18. It calls no further step, so control unwinds from here back
    ''' through the seventeen earlier steps to whoever called fillistT1full. Grid rows past index 17
    ''' never get a count.
    ''' </summary>
    Public Sub fillistT18full()
        Try
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            Call conns()
            da = New MySqlDataAdapter("SELECT name FROM full_data where address = @address AND barangay = @barangay", conn)
            da.SelectCommand.Parameters.AddWithValue("@address", Convert.ToString(databypurok.DataGridView1.Rows(17).Cells(0).Value))
            da.SelectCommand.Parameters.AddWithValue("@barangay", databypurok.barangay.Text)
            da.Fill(dt)
            If databypurok.DataGridView1.RowCount > -1 Then

                Dim count As Integer = dt.AsEnumerable().[Select](Function(row) row.Field(Of String)(0)).Count()
                databypurok.t18.Text = count

            End If
        Catch EX As Exception
        Finally
            ' Disposes the final connection of the chain. conn then holds a disposed object until
            ' the next call to conns replaces it.
            conn.Dispose()
        End Try

    End Sub

End Module
