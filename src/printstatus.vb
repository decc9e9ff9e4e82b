''' <summary>
''' A form that fills the dataset table for the category in ComboBox2 with rows whose status matches
''' ComboBox1, then refreshes ReportViewer1.
''' </summary>
Public Class printstatus

    Private Sub printcardno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' A category other than these four fills no table, but the report is still refreshed
        ' below.
        If ComboBox2.Text = "RECRUITES" Then
            full_data_entryTableAdapter.FillByStatus(Me.caragavotersdbDataSet.full_data_entry, ComboBox1.Text)

        ElseIf ComboBox2.Text = "LANSANIA" Then
            hlldetailsTableAdapter.FillByStatus(Me.caragavotersdbDataSet.hlldetails, ComboBox1.Text)
        ElseIf ComboBox2.Text = "PCC" Then
            pccdetailsTableAdapter.FillByStatus(Me.caragavotersdbDataSet.pccdetails, ComboBox1.Text)
        ElseIf ComboBox2.Text = "BCC" Then
            bccdetailsTableAdapter.FillByStatus(Me.caragavotersdbDataSet.bccdetails, ComboBox1.Text)
        End If

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
