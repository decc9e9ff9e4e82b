''' <summary>
''' On load, fills several tables of one typed dataset through their table adapters, then renders
''' the report viewer.
''' </summary>
Public Class printtotal

    Private Sub printtotal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable4TableAdapter.Fillbyallfrommasterlist(Me.caragavotersdbDataSet.DataTable4)
        Me.DataTable3TableAdapter.Fillbyallwithmasterlist(Me.caragavotersdbDataSet.DataTable3)
        Me.full_dataTableAdapter.FillBy(Me.caragavotersdbDataSet.full_data)
        Me.pcoTableAdapter.Fill(Me.caragavotersdbDataSet.pco)
        Me.lansaniaTableAdapter.Fill(Me.caragavotersdbDataSet.lansania)
        Me.full_data_entryTableAdapter.Fill(Me.caragavotersdbDataSet.full_data_entry)
        Me.bccTableAdapter.Fill(Me.caragavotersdbDataSet.bcc)
        ' Constraint checks are switched off only after the earlier fills, so the DataTable1 fill
        ' below can load rows without the dataset raising constraint errors.
        Me.caragavotersdbDataSet.EnforceConstraints = False
        Me.DataTable1TableAdapter.Fillbydatahhlmember(Me.caragavotersdbDataSet.DataTable1)
        ' Called last so the report renders only after every table has been filled.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
