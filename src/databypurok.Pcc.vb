' Tallies residents per purok for one barangay from the MySQL table pco and folds each tally into
' a running total shown in a form control, r5 through r17. r5pco starts a fixed chain: each method
' reads the purok name from column 0 of one DataGridView1 row, counts the matching pco rows,
' updates its own control, and then calls the next method. r5 uses row 4, r6 uses row 5, and so on
' up to r17 with row 16. CheckBox1 decides whether each tally is added to or subtracted from the
' value already shown. All methods share barangay.Text as the second filter, and r6pco onward
' share the form-level connection conn1.
Imports MySql.Data.MySqlClient
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Partial Public Class databypurok
    Inherits System.Windows.Forms.Form

#Region "PCO"
    ''' <summary>
    ''' First step of the chain. It asks the server for a COUNT(*) of pco rows matching the purok in
    ''' grid row 4 and the current barangay, then adjusts r5.Text by that count.
    ''' </summary>
    Private Sub r5pco()
        Try
            ' COUNT(*) counts matching rows, including any with null columns. With no match it
            ' returns 0, so the total in r5 stays unchanged.
            Dim strCount As String = "SELECT COUNT(*) FROM pco where purok = @purok AND barangay = @barangay"
            Using conPasdaPlot As New MySqlConnection(connStrr)
                Using cmdPasda2 As New MySqlCommand
                    With cmdPasda2
                        .Connection = conPasdaPlot
                        .CommandText = strCount
                        .CommandType = CommandType.Text
                        ' If DataGridView1 has fewer than five rows, Rows(4) throws here. That
                        ' happens before the inner Try, so the outer empty Catch drops the error
                        ' silently, and the chain still goes on to r6pco.
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(4).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conPasdaPlot.Open()
                        ' ExecuteScalar returns the COUNT as a boxed integer, and it is narrowed
                        ' to Int16. A count above 32767 would throw OverflowException, which the
                        ' inner Catch reports.
                        Dim count As Int16 = Convert.ToInt16(cmdPasda2.ExecuteScalar())
                        ' Text is a string and count is a number, so VB late binding parses the
                        ' text as a number before adding or subtracting. For example, r5.Text "10"
                        ' with count 3 becomes "13" when checked and "7" when unchecked. Text that
                        ' is not numeric throws InvalidCastException, which the inner Catch shows
                        ' in a message box.
                        If CheckBox1.Checked = True Then
                            r5.Text = r5.Text + count
                        Else
                            r5.Text = r5.Text - count
                        End If
                        ' This closes the shared conn1, not conPasdaPlot. conPasdaPlot is closed
                        ' and disposed when its Using block ends.
                        conn1.Close()
                    Catch ex As Exception
                        ' Errors from opening the connection, running the query or doing the
                        ' arithmetic are shown to the user. Execution then continues after the
                        ' Using blocks.
                        MsgBox(ex.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' This call sits outside both Try blocks, so r6pco runs whether or not this step
        ' succeeded.
        r6pco()
    End Sub

#Region "PCO RESIDENTS"
    ''' <summary>
    ''' Same tally as r5pco, but for grid row 5 into r6. It fills a DataTable with the matching
    ''' names and counts the rows on the client instead of with COUNT(*).
    ''' </summary>
    Private Sub r6pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                ' conns() is called before conn1 is used because the previous step, or this one on
                ' a later run, closes and disposes conn1.
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 5 supplies the purok. A missing row throws here, and the empty Catch below
                ' swallows it without any message.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(5).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                ' If conn1 is closed, Fill opens it for the query and then returns it to its
                ' earlier closed state.
                adptr7.Fill(dt7)
                ' RowCount is never negative, so this test always passes and the update always
                ' runs.
                If DataGridView1.RowCount > -1 Then
                    ' The query projects each row's names value and counts the results. Rows whose
                    ' names is null are still counted, so x equals dt7.Rows.Count.
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        ' This uses the same late-bound arithmetic as r5. For example, r6.Text "4"
                        ' with cnt 2.0 gives "6" when checked and "2" when unchecked.
                        r6.Text = r6.Text + cnt
                    Else
                        r6.Text = r6.Text - cnt
                    End If
                End If


                ' conn1 is closed and disposed after every successful step. If an earlier line
                ' throws, these two lines are skipped and conn1 is left as it was.
                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        ' The next step is called outside the Try, so a failure in r6pco, which produces no
        ' message, never stops the chain.
        r7pco()

    End Sub
#End Region
#Region "PCO CHIL"
    ''' <summary>
    ''' Same pattern as r6pco, using grid row 6 for the purok and r7 as the running total.
    ''' </summary>
    Private Sub r7pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 6 of DataGridView1 supplies the purok for r7.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(6).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r7.Text = r7.Text + cnt
                    Else
                        r7.Text = r7.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        ' Passes control to r8pco whatever the outcome above.
        r8pco()

    End Sub
#End Region
#Region "PCO TEENS"
    ''' <summary>
    ''' Same pattern, using grid row 7 and total r8.
    ''' </summary>
    Private Sub r8pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 7 supplies the purok. The barangay filter is the same text box used by every
                ' step.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(7).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r8.Text = r8.Text + cnt
                    Else
                        r8.Text = r8.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        ' Continues the chain with r9pco.
        r9pco()

    End Sub
#End Region


#Region "PCO ADULT"
    ''' <summary>
    ''' Same pattern, using grid row 8 and total r9.
    ''' </summary>
    Private Sub r9pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 8 supplies the purok for r9.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(8).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r9.Text = r9.Text + cnt
                    Else
                        r9.Text = r9.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r10pco()

    End Sub
#End Region

#Region "PCO SENIOR"
    ''' <summary>
    ''' Same pattern, using grid row 9 and total r10.
    ''' </summary>
    Private Sub r10pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 9 supplies the purok for r10.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(9).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r10.Text = r10.Text + cnt
                    Else
                        r10.Text = r10.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r11pco()

    End Sub
#End Region

#Region "PCO PWD"
    ''' <summary>
    ''' Same pattern, using grid row 10 and total r11.
    ''' </summary>
    Private Sub r11pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 10 supplies the purok for r11.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(10).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r11.Text = r11.Text + cnt
                    Else
                        r11.Text = r11.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r12pco()

    End Sub
#End Region

#Region "PCO SOLO"
    ''' <summary>
    ''' Same pattern, using grid row 11 and total r12.
    ''' </summary>
    Private Sub r12pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 11 supplies the purok for r12.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(11).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r12.Text = r12.Text + cnt
                    Else
                        r12.Text = r12.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r13pco()

    End Sub
#End Region

#Region "PCO SOLO PARENT"
    ''' <summary>
    ''' Same pattern, using grid row 12 and total r13.
    ''' </summary>
    Private Sub r13pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 12 supplies the purok for r13.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(12).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r13.Text = r13.Text + cnt
                    Else
                        r13.Text = r13.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r14pco()

    End Sub
#End Region

#Region "PCO PREGNANT"
    ''' <summary>
    ''' Same pattern, using grid row 13 and total r14.
    ''' </summary>
    Private Sub r14pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 13 supplies the purok for r14.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(13).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r14.Text = r14.Text + cnt
                    Else
                        r14.Text = r14.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r15pco()

    End Sub
#End Region

#Region "PCO ABANDONED"
    ''' <summary>
    ''' Same pattern, using grid row 14 and total r15.
    ''' </summary>
    Private Sub r15pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 14 supplies the purok for r15.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(14).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r15.Text = r15.Text + cnt
                    Else
                        r15.Text = r15.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r16pco()

    End Sub
#End Region

#Region "PCO ANOTHER"
    ''' <summary>
    ''' Same pattern, using grid row 15 and total r16.
    ''' </summary>
    Private Sub r16pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 15 supplies the purok for r16.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(15).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        r16.Text = r16.Text + cnt
                    Else
                        r16.Text = r16.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        r17pco()

    End Sub
#End Region

#Region "PCO DISABLED"
    ''' <summary>
    ''' Last step in this file, using grid row 16 and total r17. Like the others, it runs even if
    ''' every earlier step failed.
    ''' </summary>
    Private Sub r17pco()
        Try
            Try

                Dim dt7 As DataTable = New DataTable
                conns()
                Dim adptr7 As MySqlDataAdapter = New MySqlDataAdapter("SELECT names FROM pco where purok = @purok AND barangay = @barangay", conn1)
                ' Row 16 supplies the purok for r17.
                adptr7.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(16).Cells(0).Value))
                adptr7.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
                adptr7.Fill(dt7)
                If DataGridView1.RowCount > -1 Then
                    Dim x As Integer = (From row As DataRow In dt7.AsEnumerable() Select row.Field(Of String)("names")).Count()
                    Dim cnt As Double = x
                    If CheckBox1.Checked = True Then
                        ' Running the whole chain once with CheckBox1 checked and once unchecked,
                        ' against unchanged data, returns every total to its starting value.
                        r17.Text = r17.Text + cnt
                    Else
                        r17.Text = r17.Text - cnt
                    End If
                End If


                conn1.Close()
                conn1.Dispose()

            Catch ex As Exception

            End Try
        Finally

        End Try
        ' Hands off to r18pco, again regardless of whether this step succeeded.
        r18pco()

    End Sub
#End Region


#End Region

End Class
