' Keeps running per-zone tallies on the form by counting rows in the lansania and pco tables for
' each zone listed in the first column of DataGridView1, within the barangay typed in the barangay
' box. Each method runs one parameterized COUNT query on its own connection built from connStrr.
' It then adds the count to a numbered label, or subtracts it when CheckBox1 is cleared, and calls
' the next method. The lansania methods form one chain ending in remm1, and the pco methods form
' another starting at alvarpco, so a single call fills a run of labels in row order. Grid row N
' always feeds label r(N+1); for example, row 11 feeds r12.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class databypurok
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts lansania records for the zone in grid row 11 of the chosen barangay, folds the count into
    ''' r12, then hands on to r13hhl. Each lansania method does the same for the next row, through r18hhl
    ''' on row 17, so one call walks rows 11 to 17 in order.
    ''' </summary>
    Private Sub r12hhl()
        ' The outer Try has an empty Catch, so errors raised outside the inner handler are dropped
        ' without a message, such as reading row 11 when the grid holds fewer rows. Either way
        ' control falls through to r13hhl, so one bad row never stops the chain.
        Try
            ' The zone and barangay travel as parameters rather than being pasted into the text,
            ' so quotes in either name cannot change the shape of the query.
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            ' A fresh connection is opened inside the inner Try and closed when this Using block
            ' disposes it, whether the query succeeds or throws.
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        ' Column 0 of grid row 11 holds the zone name, and Convert.ToString turns
                        ' the cell's object value into the string compared with the purok column.
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(11).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        ' COUNT(*) comes back as a 64-bit number. Convert.ToInt16 narrows it and
                        ' throws an OverflowException above 32767, which the inner Catch reports
                        ' in a message box, leaving r12 unchanged.
                        count = Convert.ToInt16(comm.ExecuteScalar())
                        ' The label is never reset here, so running the chain twice with the box
                        ' checked adds each count twice. Running it again with the box cleared
                        ' takes one copy back out.
                        If CheckBox1.Checked = True Then
                            ' With a numeric operand, VB's + converts the label text to a number
                            ' and adds rather than concatenating, and the sum is stored back as
                            ' text. For example, r12 showing 10 with a count of 4 becomes 14 when
                            ' checked, or 6 through the minus branch. Label text that is not a
                            ' number makes this conversion throw, and the inner Catch reports it.
                            r12.Text = (r12.Text + count)
                        Else
                            r12.Text = (r12.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        ' Errors from opening the connection, running the query or updating the
                        ' label are shown to the user and then swallowed, so the next method in
                        ' the chain still runs.
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' The call sits after both Try blocks, so row 12 is counted whether or not row 11
        ' succeeded.
        r13hhl()
    End Sub

    ''' <summary>
    ''' Same steps as r12hhl, but for grid row 12 and label r13, then hands on to r14hhl.
    ''' </summary>
    Private Sub r13hhl()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(12).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())

                        If CheckBox1.Checked = True Then
                            r13.Text = (r13.Text + count)
                        Else
                            r13.Text = (r13.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        r14hhl()
    End Sub
    ''' <summary>
    ''' Counts lansania records for the zone in grid row 13 into r14, then continues to r15hhl.
    ''' </summary>
    Private Sub r14hhl()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(13).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())

                        If CheckBox1.Checked = True Then
                            r14.Text = (r14.Text + count)
                        Else
                            r14.Text = (r14.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        r15hhl()
    End Sub

    ''' <summary>
    ''' Counts lansania records for the zone in grid row 14 into r15, then continues to r16hhl.
    ''' </summary>
    Private Sub r15hhl()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(14).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())

                        If CheckBox1.Checked = True Then
                            r15.Text = (r15.Text + count)
                        Else
                            r15.Text = (r15.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        r16hhl()
    End Sub

    ''' <summary>
    ''' Counts lansania records for the zone in grid row 15 into r16, then continues to r17hhl.
    ''' </summary>
    Private Sub r16hhl()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(15).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())

                        If CheckBox1.Checked = True Then
                            r16.Text = (r16.Text + count)
                        Else
                            r16.Text = (r16.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        r17hhl()
    End Sub

    ''' <summary>
    ''' Counts lansania records for the zone in grid row 16 into r17, then continues to r18hhl.
    ''' </summary>
    Private Sub r17hhl()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(16).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())

                        If CheckBox1.Checked = True Then
                            r17.Text = (r17.Text + count)
                        Else
                            r17.Text = (r17.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        r18hhl()
    End Sub

    ''' <summary>
    ''' Final lansania step, counting the zone in grid row 17 into r18 with the same add-or-subtract
    ''' rule and error handling as the earlier steps.
    ''' </summary>
    Private Sub r18hhl()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM lansania where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(17).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())

                        If CheckBox1.Checked = True Then
                            r18.Text = (r18.Text + count)
                        Else
                            r18.Text = (r18.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' This is the last step of the lansania chain, so remm1 runs after row 17 has been handled,
        ' whether or not it succeeded.
        remm1()
    End Sub
    ''' <summary>
    ''' Starts the pco chain by counting pco records for the zone in grid row 0 within the chosen
    ''' barangay and adjusting r1. It then calls r2pco, which walks through rows 1 to 3 into r2 to
    ''' r4 and hands on to r5pco. Unlike the other methods here it has no Private modifier, so code
    ''' outside this class can start the chain.
    ''' </summary>
    Sub alvarpco()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM pco where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        ' Row 0 is the first zone in the grid, which is why the pco tallies begin
                        ' at r1 while the lansania chain shown here begins at r12.
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        ' As with lansania, a count beyond the Int16 range throws here before r1
                        ' is touched, and the inner Catch reports it.
                        count = Convert.ToInt16(comm.ExecuteScalar())
                        ' Same add-or-subtract rule as the lansania counts, applied to the pco table.
                        If CheckBox1.Checked = True Then
                            r1.Text = (r1.Text + count)
                        Else
                            r1.Text = (r1.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' Runs after the outer Try, so a failure on row 0, including one swallowed silently there,
        ' still lets rows 1 onward be counted.
        r2pco()
    End Sub

    ''' <summary>
    ''' Counts pco records for the zone in grid row 1 into r2, then continues to r3pco.
    ''' </summary>
    Private Sub r2pco()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM pco where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(1).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())
                        If CheckBox1.Checked = True Then
                            r2.Text = (r2.Text + count)
                        Else
                            r2.Text = (r2.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' Reached even when row 1 failed, keeping the row order intact for the rest of the chain.
        r3pco()
    End Sub


    ''' <summary>
    ''' Counts pco records for the zone in grid row 2 into r3, then continues to r4pco.
    ''' </summary>
    Private Sub r3pco()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM pco where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(2).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())
                        If CheckBox1.Checked = True Then
                            r3.Text = (r3.Text + count)
                        Else
                            r3.Text = (r3.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' Reached even when row 2 failed, so row 3 is still counted.
        r4pco()
    End Sub

    ''' <summary>
    ''' Counts pco records for the zone in grid row 3 into r4, then continues to r5pco.
    ''' </summary>
    Private Sub r4pco()
        Try
            Dim sql As String = "SELECT COUNT(*) FROM pco where purok = @purok AND barangay = @barangay"
            Using conn As New MySqlConnection(connStrr)
                Using comm As New MySqlCommand()
                    With comm
                        .Connection = conn
                        .CommandText = sql
                        .CommandType = CommandType.Text
                        .Parameters.AddWithValue("@purok", Convert.ToString(DataGridView1.Rows(3).Cells(0).Value))
                        .Parameters.AddWithValue("@barangay", barangay.Text)
                    End With
                    Try
                        conn.Open()
                        Dim count As Int16
                        count = Convert.ToInt16(comm.ExecuteScalar())
                        If CheckBox1.Checked = True Then
                            r4.Text = (r4.Text + count)
                        Else
                            r4.Text = (r4.Text - count)
                        End If
                        connsel.conn1.Close()
                    Catch myerror As Exception
                        MsgBox(myerror.Message)
                    End Try
                End Using
            End Using
        Catch ex As Exception
        End Try
        ' As in every step, the hand-off happens even when this row's count failed or was skipped
        ' by the empty outer Catch.
        r5pco()
    End Sub

End Class
