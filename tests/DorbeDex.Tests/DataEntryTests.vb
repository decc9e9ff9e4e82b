Public Class DataEntryTests

    'a barangay B1 with purok P1, its voter JUAN, its LANSANIA LEO and an entered member MARIA
    Private Shared Function Open() As DorbeDex.DataEntry
        Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'B1')")
        Sql("INSERT INTO full_data (number, name, address, birthday, Gender, precinct_number, barangay, municipality, province) VALUES (7, 'JUAN', 'P1', '1990-01-02', 'M', '0001A', 'B1', 'TOWN', 'PROV')")
        Sql("INSERT INTO lansania (names, barangay) VALUES ('LEO', 'B1')")
        Sql("INSERT INTO full_data_entry (name, barangay, address) VALUES ('MARIA', 'B1', 'P1')")
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button1.PerformClick()
        Dim f = MyProject.Forms.DataEntry
        Return f
    End Function

    <Fact>
    Public Sub SaveAddsTheMasterListRowWithItsLeader()
        Run(Sub()
                Dim f = Open()
                f.names.Text = "JUAN"
                f.votemj.SelectedIndex = 0
                f.cardno.Text = "C1"
                f.Button1.PerformClick()
                Assert.Equal("7|JUAN|P1|1990-01-02|M|0001A|B1|TOWN|PROV|SOLID|LEO|C1", Sql("SELECT CONCAT_WS('|', number, name, address, birthday, Gender, precinct_number, barangay, municipality, province, statusv, pco, cardno) FROM full_data_entry WHERE name = 'JUAN'"))
                Assert.Equal(2, f.DataGridView1.Rows.Count)
                Assert.Equal("2", MyProject.Forms.Dashboard.Label2.Text)
            End Sub)
    End Sub

    <Theory>
    <InlineData("", "Please Check Input")>
    <InlineData("MARIA", "NAME ALREADY IN Data Entry")>
    <InlineData("PEDRO", "Name Not in Master List")>
    Public Sub SaveIsRefused(name As String, message As String)
        Run(Sub()
                Dim f = Open()
                f.names.Text = name
                f.Button1.PerformClick()
                Assert.Equal({message}, Messages)
                Assert.Equal(1L, Sql("SELECT COUNT(*) FROM full_data_entry"))
            End Sub)
    End Sub

    'LEO leads MARIA (B1, P1) under PCC PAT and BCC BOB; CARL (B2) has no leader
    <Theory>
    <InlineData("LANSANIA", "MARIA")>
    <InlineData("PCC", "MARIA")>
    <InlineData("BCC", "MARIA")>
    <InlineData("RECRUITES", "MARIA")>
    <InlineData("BARANGAY", "MARIA")>
    <InlineData("PUROK", "MARIA")>
    Public Sub PrintShowsTheChosenBarangayAndPurokAndEachModeRefillsTheReport(mode As String, expected As String)
        Run(Sub()
                Dim e = Open()
                Sql("UPDATE lansania SET purok = 'P1', pcc = 'PAT'")
                Sql("UPDATE full_data_entry SET pco = 'LEO'")
                Sql("INSERT INTO pco (names, bcc) VALUES ('PAT', 'BOB')")
                Sql("INSERT INTO bcc (names) VALUES ('BOB')")
                Sql("INSERT INTO full_data_entry (name, barangay) VALUES ('CARL', 'B2')")
                e.Button7.PerformClick()
                Dim f = MyProject.Forms.PrintData
                Dim shown = f.ReportViewer1.Controls.OfType(Of Label).Select(Function(l) l.Text)
                Assert.Contains("barangay: B1", shown)
                Assert.Contains("purok: P1", shown)
                Dim report = Function() String.Join(" ", f.caragavotersdbDataSet.DataTable5.AsEnumerable().Select(Function(r) r.Field(Of String)("name")).OrderBy(Function(n) n))
                f.ComboBox2.SelectedItem = mode
                Assert.Equal(expected, report())
                f.ComboBox2.SelectedItem = "ALL"
                Assert.Equal("CARL MARIA", report())
            End Sub)
    End Sub
End Class
