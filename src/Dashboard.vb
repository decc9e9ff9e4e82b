Public Class Dashboard

    Private Sub Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        counters()
    End Sub

    'current totals of the master list, the members and the leaders
    Public Sub counters()
        Dim tables() As String = {"full_data", "full_data_entry", "lansania", "pco", "bcc"}
        Dim labels() As Label = {Label1, Label2, Label3, Label4, Label5}
        conns()
        For i = 0 To tables.Length - 1
            labels(i).Text = New MySqlCommand("SELECT COUNT(*) FROM " & tables(i), conn1).ExecuteScalar().ToString()
        Next
        conclos()
    End Sub

    Private Sub Dashboard_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        LoginForm1.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        hhldata.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        pco.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        DeleteBy.Show()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        barangaypurok.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        updatemasterlist.Show()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        selectmasterlist.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        databybrgy.Show()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        databypurok.Show()
    End Sub
End Class
