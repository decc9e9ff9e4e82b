' Adjusts running totals in the r-numbered text controls by counting pco or bcc records. A record
' counts when its purok equals a grid row's first cell and its barangay equals the barangay text
' box. Each method opens conn1 through connsel.conns() and fills a DataTable with the matching
' names. It then adds the row count to its control when CheckBox1 is checked, or subtracts it when
' unchecked. The bcc methods run as a chain from r1bcc, grid row 0 into r1, through r12bcc, grid
' row 11 into r12, which then calls r13bcc.
Imports MySql.Data.MySqlClient
Partial Public Class databypurok
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts pco records for the purok in grid row 17 and folds the count into r18. It calls
    ''' nothing afterwards, so it sits outside the bcc chain.
    ''' </summary>
    Private Sub r18pco()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            ' The adapter is built on conn1 right after this call, and conn1 is closed and
            ' disposed before the method ends, so connsel.conns() has to come first.
            connsel.conns()

            ' Purok and barangay are bound as parameters rather than joined into the SQL text, so
            ' quotes or other symbols in either value cannot change the query.
            adapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
            ' Rows(17) is the eighteenth grid row. If the grid is shorter, the indexer throws, the
            ' empty Catch absorbs it and r18 keeps its old value. Convert.ToString turns a Nothing
            ' or DBNull cell into an empty string, which then matches only records with an empty
            ' purok.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(17).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            ' If conn1 is closed when Fill runs, Fill opens it for the query and closes it again
            ' afterwards.
            adapter.Fill(dt)
            ' RowCount is never below zero, so this block runs whenever Fill returns without
            ' throwing.
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                ' Projecting the names column and counting it gives the number of returned rows,
                ' the same as dt.Rows.Count. A row whose names is NULL still counts, because
                ' Field(Of String) yields Nothing for it rather than throwing.
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                ' Example: r18 shows "5" and 3 rows match. Checked gives 8 and unchecked gives 2,
                ' written back as text. If r18 holds text that is not a number, CDbl throws, the
                ' Catch absorbs it and the total stays as it was.
                If CheckBox1.Checked = True Then
                    r18.Text = CDbl(r18.Text) + numbers
                Else
                    r18.Text = CDbl(r18.Text) - numbers
                End If
            End If
            ' These lines sit inside the Try, so they run only when every earlier step succeeded.
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Starts the bcc chain by counting bcc records for grid row 0 into r1 and then calling r2bcc.
    ''' One call to r1bcc therefore updates r1 through r12 in order and then runs r13bcc.
    ''' </summary>
    Sub r1bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row 0 feeds r1, and every later link reads row n-1 for control rn. For example,
            ' r2bcc reads row 1 and r12bcc reads row 11.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                ' A purok with no bcc records gives a count of 0, so the total is written back
                ' unchanged in value.
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                ' Running the chain once checked and once unchecked, with the same grid, barangay
                ' and table contents, returns every total to its starting value.
                If CheckBox1.Checked = True Then
                    r1.Text = CDbl(r1.Text) + numbers
                Else
                    r1.Text = CDbl(r1.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        ' The call sits after End Try so that r2bcc still runs when this step throws, for instance
        ' when the grid has no row 0.
        r2bcc()
    End Sub
    ''' <summary>
    ''' Second link: counts bcc records for grid row 1 into r2, then hands on to r3bcc.
    ''' </summary>
    Private Sub r2bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' With a one-row grid, Rows(1) throws and r2 is left alone. Every later link then
            ' fails the same way while still calling its successor, so the chain reaches r13bcc
            ' with r2 to r12 untouched.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(1).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r2.Text = CDbl(r2.Text) + numbers
                Else
                    r2.Text = CDbl(r2.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        ' Runs regardless of whether r2 was updated, which keeps the chain moving through every
        ' control.
        r3bcc()
    End Sub
    ''' <summary>
    ''' Third link: grid row 2 into r3, then r4bcc.
    ''' </summary>
    Private Sub r3bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row 2 feeds r3. If two rows hold the same purok, the controls for both rows each
            ' receive the same count.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(2).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r3.Text = CDbl(r3.Text) + numbers
                Else
                    r3.Text = CDbl(r3.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r4bcc()
    End Sub
    ''' <summary>
    ''' Fourth link: grid row 3 into r4, then r5bcc.
    ''' </summary>
    Private Sub r4bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row 3 feeds r4.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(3).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r4.Text = CDbl(r4.Text) + numbers
                Else
                    r4.Text = CDbl(r4.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r5bcc()
    End Sub
    ''' <summary>
    ''' Fifth link: grid row 4 into r5, then r6bcc.
    ''' </summary>
    Private Sub r5bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(4).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r5.Text = CDbl(r5.Text) + numbers
                Else
                    r5.Text = CDbl(r5.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r6bcc()
    End Sub
    ''' <summary>
    ''' Sixth link: grid row 5 into r6, then r7bcc.
    ''' </summary>
    Private Sub r6bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(5).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r6.Text = CDbl(r6.Text) + numbers
                Else
                    r6.Text = CDbl(r6.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r7bcc()
    End Sub
    ''' <summary>
    ''' Seventh link: grid row 6 into r7, then r8bcc.
    ''' </summary>
    Private Sub r7bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(6).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r7.Text = CDbl(r7.Text) + numbers
                Else
                    r7.Text = CDbl(r7.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r8bcc()
    End Sub
    ''' <summary>
    ''' Eighth link: grid row 7 into r8, then r9bcc.
    ''' </summary>
    Private Sub r8bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(7).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r8.Text = CDbl(r8.Text) + numbers
                Else
                    r8.Text = CDbl(r8.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r9bcc()
    End Sub
    ''' <summary>
    ''' Ninth link: grid row 8 into r9, then r10bcc.
    ''' </summary>
    Private Sub r9bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(8).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r9.Text = CDbl(r9.Text) + numbers
                Else
                    r9.Text = CDbl(r9.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r10bcc()
    End Sub
    ''' <summary>
    ''' Tenth link: grid row 9 into r10, then r11bcc.
    ''' </summary>
    Private Sub r10bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(9).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r10.Text = CDbl(r10.Text) + numbers
                Else
                    r10.Text = CDbl(r10.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r11bcc()
    End Sub
    ''' <summary>
    ''' Eleventh link: grid row 10 into r11, then r12bcc.
    ''' </summary>
    Private Sub r11bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row 10 feeds r11. The barangay filter is read again from barangay.Text at this point
            ' rather than captured at the start, so every link uses whatever the box holds when
            ' that link runs.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(10).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    r11.Text = CDbl(r11.Text) + numbers
                Else
                    r11.Text = CDbl(r11.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        r12bcc()
    End Sub
    ''' <summary>
    ''' Twelfth link: grid row 11 into r12. It ends by calling r13bcc, which continues the chain
    ''' beyond this set of methods.
    ''' </summary>
    Private Sub r12bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim dt As DataTable


            dt = New DataTable
            connsel.conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row 11 feeds r12, the last grid row this set of methods reads.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(11).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)

            adapter.Fill(dt)
            If DataGridView1.RowCount > -1 Then

                Dim matchCount As Integer
                matchCount = (From row In dt Select row.Field(Of String)("names")).Count()
                Dim numbers As Double = matchCount

                If CheckBox1.Checked = True Then
                    ' Each addition or subtraction is made on the value currently shown, so
                    ' repeated runs in the same direction keep accumulating. For example, two
                    ' checked runs with 4 matches raise r12 by 8.
                    r12.Text = CDbl(r12.Text) + numbers
                Else
                    r12.Text = CDbl(r12.Text) - numbers
                End If
            End If
            conn1.Close()
            conn1.Dispose()

        Catch ex As Exception

        End Try
        ' Like the earlier links, this call sits after End Try, so r13bcc runs even when r12 could
        ' not be updated.
        r13bcc()
    End Sub

End Class
