''' <summary>
''' The master list (full_data) entries whose legend holds an X.
''' </summary>
Public Class List_of_X

    Private Sub List_of_X_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = rows("SELECT number,name,address,precinct_number,barangay,legend FROM full_data WHERE legend LIKE '%X%' ORDER BY barangay ASC, name ASC")
        DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
    End Sub
End Class
