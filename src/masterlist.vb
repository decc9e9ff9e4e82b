''' <summary>
''' Master list 1 of selectmasterlist: the voters' master list (full_data).
''' </summary>
Public Class masterlist

    Private Sub masterlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = rows("SELECT number,name,address,birthday,Gender,precinct_number,barangay,legend FROM full_data ORDER BY barangay ASC, name ASC")
        DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
    End Sub
End Class
