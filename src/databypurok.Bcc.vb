' Keeps six per-purok totals, the Text of r13 through r18, in step with the bcc table through a
' chain of calls: r13bcc does its work and then calls r14bcc, and each step calls the next until
' r18bcc ends the chain. Each step reads a purok name from column 0 of one DataGridView1 row and
' counts the bcc rows that match that purok and the barangay text box. It then adds that count to
' its control's number when CheckBox1 is checked, or subtracts it when CheckBox1 is not checked.
' STAFEbcc stands outside the chain and applies the same add-or-subtract to r17 using one
' barangay's whole count. Every step calls Connsel.Conns() before using conn1, and closes and
' disposes conn1 after the query.
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms
Imports System.Linq
Imports System.Data.DataTableExtensions

Partial Public Class databypurok
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry point of the chain. An exception from the query, or from CDbl on a non-numeric
    ''' r13.Text, is caught and ignored, so r13 keeps its old text and r14bcc is still called.
    ''' </summary>
    Private Sub r13bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            ' Each step makes this call again before touching conn1, because the step before it
            ' closed and disposed conn1.
            Connsel.Conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row index 12 is the thirteenth grid row and pairs with r13. Purok and barangay are
            ' bound as parameters, so any quotes in them are sent as data and not as SQL text.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(12).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            ' Fill opens the adapter's connection itself if it is closed, and returns it to the
            ' state it found it in. The Close below is what ends a conn1 that was already open.
            adapter.Fill(data)
            If DataGridView1.RowCount > -1 Then
                ' The count is the number of rows returned, one per matching bcc record. Rows
                ' whose names column is NULL still count, because Count tallies rows and not
                ' non-null values.
                Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
                Dim count = readedNames.Count()
                values = count
                ' Worked example: with r13.Text = "10" and 4 matching rows, checked gives 14 and
                ' unchecked gives 6. The Double is turned back into text on assignment, so a total
                ' such as -2 can appear after repeated unchecked runs.
                If CheckBox1.Checked = True Then
                    r13.Text = CDbl(r13.Text) + values

                Else
                    r13.Text = CDbl(r13.Text) - values

                End If
            End If
            ' These run only when nothing above threw. After an exception control jumps to Catch
            ' and skips them.
            conn1.Close()
            conn1.Dispose()


        Catch ex As Exception

        Finally

        End Try
        ' This call sits after End Try, so the next purok is processed whether or not this one
        ' succeeded.
        r14bcc()
    End Sub
    Private Sub r14bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            Connsel.Conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            ' Row index 13 feeds r14. The offset of one between grid index and control number
            ' holds for every step of the chain.
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(13).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            adapter.Fill(data)
            If DataGridView1.RowCount > -1 Then
                Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
                Dim count = readedNames.Count()
                values = count
                If CheckBox1.Checked = True Then
                    r14.Text = CDbl(r14.Text) + values

                Else
                    r14.Text = CDbl(r14.Text) - values

                End If
            End If
            conn1.Close()
            conn1.Dispose()


        Catch ex As Exception

        Finally

        End Try
        ' Passes on to r15bcc, which repeats the pattern for grid row index 14.
        r15bcc()
    End Sub
    Private Sub r15bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            Connsel.Conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(14).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            adapter.Fill(data)
            If DataGridView1.RowCount > -1 Then
                Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
                Dim count = readedNames.Count()
                values = count
                If CheckBox1.Checked = True Then
                    r15.Text = CDbl(r15.Text) + values

                Else
                    r15.Text = CDbl(r15.Text) - values

                End If
            End If
            conn1.Close()
            conn1.Dispose()


        Catch ex As Exception

        Finally

        End Try
        ' Continues with r16bcc's successor, which uses grid row index 16.
        r16bcc()
    End Sub
    Private Sub r16bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            Connsel.Conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(15).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            adapter.Fill(data)
            If DataGridView1.RowCount > -1 Then
                Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
                Dim count = readedNames.Count()
                values = count
                If CheckBox1.Checked = True Then
                    r16.Text = CDbl(r16.Text) + values

                Else
                    r16.Text = CDbl(r16.Text) - values

                End If
            End If
            conn1.Close()
            conn1.Dispose()


        Catch ex As Exception

        Finally

        End Try
        ' Continues with r18bcc, the final step.
        r17bcc()
    End Sub
    Private Sub r17bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            Connsel.Conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(16).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            adapter.Fill(data)
            If DataGridView1.RowCount > -1 Then
                Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
                Dim count = readedNames.Count()
                values = count
                If CheckBox1.Checked = True Then
                    r17.Text = CDbl(r17.Text) + values

                Else
                    r17.Text = CDbl(r17.Text) - values

                End If
            End If
            conn1.Close()
            conn1.Dispose()


        Catch ex As Exception

        Finally

        End Try
        r18bcc()
    End Sub
    ''' <summary>
    ''' Last link of the chain: it reads grid row index 17 into r18 and calls no further step.
    ''' </summary>
    Private Sub r18bcc()
        Try

            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            Connsel.Conns()

            adapter = New MySqlDataAdapter("SELECT names FROM bcc where purok = @purok AND barangay = @barangay", conn1)
            adapter.SelectCommand.Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(17).Cells(0).Value))
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", barangay.Text)
            adapter.Fill(data)
            If DataGridView1.RowCount > -1 Then
                Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
                Dim count = readedNames.Count()
                values = count
                If CheckBox1.Checked = True Then
                    r18.Text = CDbl(r18.Text) + values

                Else
                    r18.Text = CDbl(r18.Text) - values

                End If
            End If
            conn1.Close()
            conn1.Dispose()


        Catch ex As Exception

        Finally

        End Try


    End Sub
    ''' <summary>
    ''' Adjusts r17 by the number of bcc rows in one barangay across all of its puroks, using
    ''' neither the grid nor the barangay text box. If this and r17bcc both run, r17 receives both
    ''' counts.
    ''' </summary>
    Private Sub STAFEbcc()
        Try
            Dim adapter As MySqlDataAdapter
            Dim data As New DataTable
            Dim values As Double
            Connsel.Conns()
            ' With no wildcard characters, LIKE here compares against the literal 'STA. FE',
            ' subject to the column's collation. No parameters are bound.
            adapter = New MySqlDataAdapter("SELECT names FROM bcc where barangay LIKE  'STA. FE' ", conn1)
            adapter.Fill(data)
            Dim readedNames = data.AsEnumerable().Select(Function(row) row.Field(Of String)(0))
            Dim count = readedNames.Count()
            values = count
            If CheckBox1.Checked = True Then
                r17.Text = CDbl(r17.Text) + values

            Else
                r17.Text = CDbl(r17.Text) - values
            End If
            conn1.Close()
            conn1.Dispose()
        Catch ex As Exception
            ' Unlike the chained steps, a failure here is shown to the user instead of being
            ' ignored.
            MsgBox(ex.Message)
        Finally

        End Try


    End Sub

End Class
