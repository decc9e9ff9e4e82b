Public Class printdetails

    Private Sub printdetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These tables feed the report's byrec, bcc, pcc and LANSANIA data sources.
        Me.bccdetailsTableAdapter.Fillbybccdetails(Me.caragavotersdbDataSet.bccdetails)
        Me.pccdetailsTableAdapter.Fillpccdetails(Me.caragavotersdbDataSet.pccdetails)
        Me.hlldetailsTableAdapter.Fillhhldetails(Me.caragavotersdbDataSet.hlldetails)
        Me.full_data_entryTableAdapter.Fill(Me.caragavotersdbDataSet.full_data_entry)

        ' Render only after all four fills, or the report shows empty tables.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
