''' <summary>
''' On load, fills DataTable3 with Fillbyallwithmasterlist, then refreshes ReportViewer1 so the
''' report shows those rows.
''' </summary>
Public Class printtotalbybrgy

    Private Sub printtotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DataTable3TableAdapter.Fillbyallwithmasterlist(Me.caragavotersdbDataSet.DataTable3)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
