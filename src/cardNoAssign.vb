''' <summary>
''' Gives a card number to a leader or member: a row of idcardrecor with the holder's id in the
''' column of its kind, which the card report (printlistcard2) reads.
''' </summary>
Public Class cardNoAssign
    'by ComboBox1's index: LANSANIA, PCC, BCC, MEMBER
    Dim tables() As String = {"lansania", "pco", "bcc", "full_data_entry"}
    Dim idcols() As String = {"hhlidno", "pccidno", "bccidno", "memidno"}

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        DataGridView1.DataSource = rows("SELECT * FROM " & tables(ComboBox1.SelectedIndex))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or DataGridView1.CurrentRow Is Nothing Then
            MessageBox.Show("Please Check Input", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        conns()
        Dim cmd As New MySqlCommand("INSERT INTO idcardrecor (cardno, " & idcols(ComboBox1.SelectedIndex) & ") VALUES (@cardno, @id)", conn1)
        cmd.Parameters.AddWithValue("@cardno", TextBox1.Text)
        cmd.Parameters.AddWithValue("@id", DataGridView1.CurrentRow.Cells(0).Value)
        cmd.ExecuteNonQuery()
        conclos()
        MsgBox("Card No. Successfully Saved", vbInformation, "Save")
    End Sub
End Class
