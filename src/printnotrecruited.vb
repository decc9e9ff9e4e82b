''' <summary>
''' On load, fills the NotRecruited table, then refreshes the report viewer to display it.
''' </summary>
Public Class printnotrecruited

    Private Sub printdetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.NotRecruitedTableAdapter.FillbyNotRecruited(Me.caragavotersdbDataSet.NotRecruited)
        ReportViewer1.RefreshReport()
    End Sub

End Class
