''' <summary>
''' Member entry: enters recruited members into full_data_entry, each taken from the master list
''' (full_data) of the chosen barangay and purok and tied to a LANSANIA leader of that barangay.
''' The purok of a member is its master-list address.
''' </summary>
Public Class DataEntry

    Private Sub DataEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        barangay.DataSource = rows("SELECT DISTINCT barangay FROM purok ORDER BY barangay ASC")
    End Sub

    Private Sub barangay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles barangay.SelectedIndexChanged
        hhl.DataSource = rows("SELECT names FROM lansania where barangay LIKE @p0 ORDER BY names ASC", "%" & barangay.Text & "%")
        purok.DataSource = rows("SELECT DISTINCT purok FROM purok WHERE barangay LIKE @p0 ORDER BY purok ASC", "%" & barangay.Text & "%")
    End Sub

    Private Sub purok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles purok.SelectedIndexChanged
        names.DataSource = rows("SELECT * FROM full_data where barangay LIKE @p0 AND address LIKE @p1 ORDER BY name ASC", "%" & barangay.Text & "%", "%" & purok.Text & "%")
        fillist()
    End Sub

    'the members of the chosen barangay and purok
    Private Sub fillist()
        DataGridView1.DataSource = rows("SELECT * FROM full_data_entry where barangay LIKE @p0 AND address LIKE @p1 ORDER BY id DESC", "%" & barangay.Text & "%", "%" & purok.Text & "%")
    End Sub

    ''' <summary>
    ''' Refused, as in hhldata, when the name is empty, is contained in a name of lansania, pco,
    ''' full_data_entry or bcc, or is not in the master list; otherwise the master-list row is copied
    ''' with the status, the leader (pco) and the card number.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If names.Text = "" Then
            MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim tables() As String = {"lansania", "pco", "full_data_entry", "bcc"}
        Dim role() As String = {"LANSANIA", "PCC", "Data Entry", "BCC"}
        For i = 0 To 3
            If rows("SELECT * FROM " & tables(i) & " where " & If(i = 2, "name", "names") & " LIKE @p0", "%" & names.Text & "%").Rows.Count > 0 Then
                MessageBox.Show("NAME ALREADY IN " & role(i), "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next
        conns()
        Dim cmd As New MySqlCommand("INSERT INTO full_data_entry (number,name,address,birthday,Gender,precinct_number,barangay,municipality,province,statusv,pco,cardno) SELECT number,name,address,birthday,Gender,precinct_number,barangay,municipality,province,@statusv,@pco,@cardno FROM full_data where name = @name LIMIT 1", conn1)
        cmd.Parameters.AddWithValue("@statusv", votemj.Text)
        cmd.Parameters.AddWithValue("@pco", hhl.Text)
        cmd.Parameters.AddWithValue("@cardno", cardno.Text)
        cmd.Parameters.AddWithValue("@name", names.Text)
        If cmd.ExecuteNonQuery() = 1 Then
            MsgBox("Successfully Saved", vbInformation, "Save")
        Else
            MessageBox.Show("Name Not in Master List", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        conclos()
        fillist()
        Dashboard.counters()
    End Sub

    'the report of the members, for the barangay and purok chosen here
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        PrintData.Show()
    End Sub
End Class
