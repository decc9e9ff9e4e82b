' Lets the user move voters between puroks and maintain the purok list for one barangay, using a
' MySQL database. Picking a barangay in ComboBox1 fills DataGridView2 with that barangay's puroks
' and fills ComboBox2 with the distinct addresses recorded for it. Picking an address lists its
' voters in DataGridView1. Clicking a purok in DataGridView2 puts its name in Label1, and Button1,
' a double-click on that grid, or Enter in ComboBox2 then writes that purok into the address of
' every listed voter. The load, update and delete methods share the conn and cmd fields; each
' reopens conn through conns first and closes it afterwards.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Data

Public Class MasterlistandOldList
    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    Dim scrollVal As Integer
    Private pagingAdapter As MySqlDataAdapter
    Private pagingDS As DataSet
    Private pagingDS2 As DataSet
    Dim sRecord_Count As Integer
    ''' <summary>
    ''' Shared connection. conns replaces it each time it runs, and the caller is expected to close
    ''' it.
    ''' </summary>
    Dim conn As MySqlConnection
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' Never opened directly. It serves as a template that selectbrgy and selectpurokfromnew clone,
    ''' so each query gets its own connection.
    ''' </summary>
    Private connectionString As New MySqlConnection(My.Settings.caragavotersdbConnectionString)

    ''' <summary>
    ''' If opening fails, the message is shown and End stops the whole application, so callers never
    ''' continue with a closed conn.
    ''' </summary>
    Private Sub conns()


        Try
            conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)

            conn.Open()
        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again. Or contact the programmer", "lansania no connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try

    End Sub

    Private Sub MasterlistandOldList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        selectbrgy()

    End Sub

    ''' <summary>
    ''' The adapter opens and closes the cloned connection by itself during Fill. The Finally block
    ''' only releases the clone.
    ''' </summary>
    Private Sub selectbrgy()
        Dim sCn As MySqlConnection = connectionString.Clone()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT barangay FROM purok ORDER BY barangay ASC", sCn)
            Dim table As New DataTable
            adapter.Fill(table)
            ComboBox1.DataSource = table
            ComboBox1.ValueMember = "barangay"
            ComboBox1.DisplayMember = "barangay"
            ' The purok table can hold one row per purok, so one barangay can appear many times.
            ' Rebinding to the distinct first-column strings shows each barangay only once.
            Dim distinctBarangays = (From row In table Select row.Field(Of String)(0)).Distinct.ToList()
            ComboBox1.DataSource = distinctBarangays

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly)
        Finally
            sCn.Close()
            sCn.Dispose()

        End Try
    End Sub
    Private Sub selectpurokfromnew()
        Dim sCn As MySqlConnection = connectionString.Clone()
        Try
            Dim adapter As New MySqlDataAdapter("SELECT address FROM full_data where barangay LIKE  @barangay ORDER BY address ASC", sCn)
            ' The wildcards make this a substring match. For example, "San" matches both "San
            ' Jose" and "Santa Ana", and empty text matches every row.
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox1.Text & "%")
            Dim table As New DataTable
            adapter.Fill(table)
            ComboBox2.DataSource = table
            ComboBox2.ValueMember = "address"
            ComboBox2.DisplayMember = "address"
            Dim distinctBarangays = (From row In table Select row.Field(Of String)(0)).Distinct.ToList()
            ComboBox2.DataSource = distinctBarangays

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly)
        Finally
            sCn.Close()
            sCn.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' The SELECT column order fixes the grid indexes used below: 0 is name, 1 is precinct, 2 is
    ''' barangay and 3 is address. Button1_Click reads the name from index 0.
    ''' </summary>
    Private Sub fillistnewlist()
        Dim table As New DataTable
        Try
            conns()
            Dim adapter As New MySqlDataAdapter("SELECT name,precinct_number,barangay,address FROM full_data where barangay LIKE  @barangay AND address LIKE @address  ORDER BY name ASC", conn)
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox1.Text & "%")
            adapter.SelectCommand.Parameters.AddWithValue("@address", "%" & ComboBox2.Text & "%")
            adapter.Fill(table)
            DataGridView1.DataSource = table
            With DataGridView1
                .Columns(0).HeaderCell.Value = "Name"
                .Columns(1).HeaderCell.Value = "Precinct"
                .Columns(2).HeaderCell.Value = "Barangay"
                ' The address column is labelled Purok because Button1_Click stores purok names in
                ' it.
                .Columns(3).HeaderCell.Value = "Purok"
            End With
            DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub
    Private Sub fillistpurokbyBrgy()

        Dim table As New DataTable
        Try
            conns()
            ' Column 1 of this result is the purok, which is the cell DataGridView2_CellClick
            ' copies into Label1.
            Dim adapter As New MySqlDataAdapter("SELECT barangay,purok  FROM purok where barangay LIKE  @barangay  ORDER BY purok ASC", conn)
            adapter.SelectCommand.Parameters.AddWithValue("@barangay", "%" & ComboBox1.Text & "%")
            adapter.Fill(table)
            DataGridView2.DataSource = table
            With DataGridView2
                .Columns(0).HeaderCell.Value = "Barangay"
                .Columns(1).HeaderCell.Value = "Purok"
            End With
            DataGridView2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridView2.DefaultCellStyle.Font = New Font("arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Refreshes both the purok grid and the address list whenever the barangay changes. A purok
    ''' left in Label1 from an earlier barangay stays until another cell is clicked.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        fillistpurokbyBrgy()
        selectpurokfromnew()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' "Purok Name" is treated as the unselected placeholder text of Label1.
        If Label1.Text = "" Or Label1.Text = "Purok Name" Then
            MessageBox.Show("Please Select Purok", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' This path has no Try block. A failed UPDATE leaves conn open, and the rows already
        ' updated stay changed.
        conns()

        ' Each listed row runs its own UPDATE, matched on the exact name.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            cmd = New MySqlCommand("Update full_data set address = @address where name = @name", conn)
            cmd.Parameters.AddWithValue("@address", Label1.Text)
            cmd.Parameters.AddWithValue("@name", DataGridView1.Rows(i).Cells(0).Value)
            cmd.ExecuteNonQuery()
        Next
        conn.Close()
        MsgBox("Successfully Updated", vbInformation, "Update")
        ' Reloads the address list, which now includes the new purok value, and then reloads the
        ' voter grid using whatever text ComboBox2 holds after that rebinding.
        selectpurokfromnew()
        fillistnewlist()

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        fillistnewlist()
    End Sub

    ''' <summary>
    ''' A header click has RowIndex -1 and is ignored. The purok name is read from the current row,
    ''' not from e.RowIndex.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            With DataGridView2
                Dim cel As Integer
                If e.RowIndex >= 0 Then
                    cel = .CurrentRow.Index
                    Label1.Text = .Rows(cel).Cells(1).Value.ToString

                End If
            End With

        Catch ex As Exception
            ' If reading the cell fails, this tears down the shared connection and the template
            ' connection and empties the connection pools.
            conn.Close()
            conn.Dispose()

            connectionString.Close()
            connectionString.Dispose()
            MySqlConnection.ClearAllPools()
        End Try
    End Sub

    ''' <summary>
    ''' This depends on the CellClick handler having already set Label1 from the same row, so a
    ''' double-click selects a purok and applies it at once.
    ''' </summary>
    Private Sub DataGridView2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        Button1.PerformClick()

    End Sub

    ''' <summary>
    ''' Pressing Enter in the address box runs the same update as Button1, using the purok currently
    ''' shown in Label1.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()

        Else

        End If
    End Sub
    ''' <summary>
    ''' The new purok name is taken from ComboBox2, which is the address text, and it is stored
    ''' under the exact ComboBox1 barangay rather than a LIKE match.
    ''' </summary>
    Private Sub Savepurok()
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            MessageBox.Show("Please Select Barangay", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        conns()
        cmd = New MySqlCommand("Insert into purok (purok, barangay) Values (@purok, @barangay)", conn)
        cmd.Parameters.AddWithValue("@purok", ComboBox2.Text)
        cmd.Parameters.AddWithValue("@barangay", ComboBox1.Text)
        cmd.ExecuteNonQuery()
        conn.Close()
        MsgBox("Purok Successfully Saved", vbInformation, "Save")
        ' Only the purok grid is refreshed. ComboBox2 keeps its current list.
        fillistpurokbyBrgy()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Savepurok()
    End Sub
    Private Sub delpurok()
        ' Label3 must also be non-empty, in addition to the barangay, the address and a selected
        ' purok.
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or Label3.Text = "" Or Label1.Text = "" Or Label1.Text = "Purok Name" Then
            MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim result As DialogResult = MsgBox("Are you sure do you want to delete?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Delete")
        If result = DialogResult.Yes Then
            conns()
            ' Both values are compared exactly. If DataGridView2 shows a row from "Santa Ana"
            ' because it matched "San", but ComboBox1 says "San", this deletes nothing from that
            ' row.
            cmd = New MySqlCommand("Delete from purok where purok = @purok and barangay = @barangay", conn)
            cmd.Parameters.AddWithValue("@purok", Label1.Text)
            cmd.Parameters.AddWithValue("@barangay", ComboBox1.Text)
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("Successfully Deleted", vbInformation, "Deleted")
            fillistpurokbyBrgy()
        Else

        End If

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        delpurok()
    End Sub
End Class
