''' <summary>
''' On load, fills full_data from the duplicated-masterlist query, then refreshes the report viewer
''' to show those rows.
''' </summary>
Public Class printduplicatedmaster

    Private Sub printdetails_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' With constraints off, loaded rows that break the dataset's keys or relations do not make
        ' the fill throw.
        Me.caragavotersdbDataSet.EnforceConstraints = False
        Me.full_dataTableAdapter.FillByDuplicatedMasterlist(Me.caragavotersdbDataSet.full_data)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
