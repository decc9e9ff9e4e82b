''' <summary>
''' Master list 2 of selectmasterlist: the list of table masterlist2.
''' </summary>
Public Class masterlist2

    Private Sub masterlist2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = rows("SELECT vno,vlegend,vname,vaddress,vbarangay,vprecintno FROM masterlist2 ORDER BY vbarangay ASC, vname ASC")
        DataGridView1.DefaultCellStyle.Font = New Font("arial", 12)
    End Sub
End Class
