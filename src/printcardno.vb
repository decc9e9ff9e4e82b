''' <summary>
''' Loads four tables of the shared dataset through their table adapters when the form opens, then
''' refreshes the report viewer.
''' </summary>
Public Class printcardno

    Private Sub printcardno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.bccdetailsTableAdapter.Fillbybccdetails(Me.caragavotersdbDataSet.bccdetails)
        Me.pccdetailsTableAdapter.Fillpccdetails(Me.caragavotersdbDataSet.pccdetails)
        Me.hlldetailsTableAdapter.Fillhhldetails(Me.caragavotersdbDataSet.hlldetails)
        Me.full_data_entryTableAdapter.Fill(Me.caragavotersdbDataSet.full_data_entry)

        ' Called after every Fill, so the report renders from the tables just loaded.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
