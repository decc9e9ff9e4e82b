''' <summary>Each report screen as the Dashboard opens it, on one recruit (ANA) under the chain LEO (LANSANIA), PAT (PCC), BOB (BCC).</summary>
Public Class ReportTests

    Private Shared Sub People()
        Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'B1'), ('P2', 'B1')")
        Sql("INSERT INTO full_data (name, birthday, address, barangay, precinct_number) VALUES ('ANA', 'X', 'P1', 'B1', '0001'), ('ANA', 'X', 'P1', 'B1', '0001'), ('LEO', 'X', 'P1', 'B1', '0001'), ('PAT', 'X', 'P1', 'B1', '0001'), ('BOB', 'X', 'P1', 'B1', '0001'), ('BEN', 'X', 'P2', 'B1', '0002')")
        Sql("INSERT INTO bcc (names, purok, barangay, precint, status) VALUES ('BOB', 'P1', 'B1', '0001', 'SOLID')")
        Sql("INSERT INTO pco (names, purok, barangay, precint, bcc, status) VALUES ('PAT', 'P1', 'B1', '0001', 'BOB', 'SOLID')")
        Sql("INSERT INTO lansania (names, purok, barangay, precint, pcc, status) VALUES ('LEO', 'P1', 'B1', '0001', 'PAT', 'SOLID')")
        Sql("INSERT INTO full_data_entry (name, address, barangay, precinct_number, pco, statusv) VALUES ('ANA', 'P1', 'B1', '0001', 'LEO', 'SOLID')")
    End Sub

    ''' <summary>Clicks the Dashboard's button and returns the screen it opened.</summary>
    Private Shared Function Open(button As Integer) As Form
        Dim d = MyProject.Forms.Dashboard
        d.Show()
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        CType(d.Controls("Button" & button), Button).PerformClick()
        Return Application.OpenForms.Cast(Of Form).Except(before).Single()
    End Function

    ''' <summary>The values of one column of the rows the viewer's grid shows for one of the report's data sets (none before RefreshReport).</summary>
    Private Shared Function Shown(f As Form, dataSet As String, column As String) As String
        Dim v = CType(f.Controls("ReportViewer1"), ReportViewer)
        Dim source = v.LocalReport.DataSources.Single(Function(s) s.Name = dataSet).Value
        Dim grid = v.Controls.OfType(Of DataGridView).Single(Function(g) g.DataSource Is source)
        Return String.Join(" ", CType(grid.DataSource, BindingSource).Cast(Of DataRowView).Where(Function(r) Not r.IsNew).Select(Function(r) r(column)))
    End Function

    Private Shared Function Grid(f As Form) As String
        Dim g = CType(f.Controls("DataGridView1"), DataGridView)
        Return String.Join(" ", CType(g.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Function

    <Theory>
    <InlineData(4, "DataSetcountfrommasterlist", "name", "ANA ANA LEO PAT BOB BEN")>
    <InlineData(5, "LANSANIA", "names", "LEO")>
    <InlineData(13, "bcc", "Expr2bccnames", "BOB")>
    <InlineData(17, "notrecruited", "name", "BEN")>
    <InlineData(18, "masterlist", "name", "ANA")>
    <InlineData(19, "DataSetbyhhlmember", "Expr2pconames", "PAT")>
    Public Sub OpeningShowsTheReport(button As Integer, dataSet As String, column As String, expected As String)
        Run(Sub()
                People()
                Assert.Equal(expected, Shown(Open(button), dataSet, column))
            End Sub)
    End Sub

    <Fact>
    Public Sub PerPrecinctShowsTheChosenPrecinct()
        Run(Sub()
                People()
                Dim f = CType(Open(6), printperprecint)
                f.ComboBox1.SelectedItem = "B1"
                f.ComboBox2.SelectedItem = "0001"
                Assert.Equal({"ANA", "LEO", "PAT", "BOB"}, {Shown(f, "byrec", "name"), Shown(f, "LANSANIA", "names"), Shown(f, "pcc", "names"), Shown(f, "bcc", "Expr2bccnames")})
            End Sub)
    End Sub

    <Fact>
    Public Sub StatusShowsTheChosenListsRows()
        Run(Sub()
                People()
                Dim f = CType(Open(11), printstatus)
                f.ComboBox2.SelectedItem = "LANSANIA"
                f.ComboBox1.SelectedItem = "SOLID"
                Assert.Equal("LEO", Shown(f, "LANSANIA", "names"))
                Assert.Equal("", Shown(f, "byrec", "name"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LeadersNoMembersListsTheLeadersWithoutMembers()
        Run(Sub()
                People()
                Sql("INSERT INTO lansania (names, barangay) VALUES ('LIA', 'B1')")
                Dim f = CType(Open(15), printLeadersnoMem)
                f.ComboBox1.SelectedItem = "LANSANIA"
                Assert.Equal("LIA", Grid(f))
                f.ComboBox2.SelectedItem = "LANSANIA"
                Assert.Equal("LIA", Grid(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub NotRecruitsListsTheVotersOnNoList()
        Run(Sub()
                People()
                Sql("INSERT INTO lansania (names) VALUES (NULL)")
                Dim f = CType(Open(16), printNotRecruits)
                f.ComboBox1.SelectedItem = "VIEW"
                Assert.Equal("BEN", Grid(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub PerPrecinctMasterShowsTheChosenPrecinct()
        Run(Sub()
                People()
                Dim f = CType(Open(20), printperprecintmaster)
                f.ComboBox1.SelectedItem = "B1"
                f.ComboBox2.SelectedItem = "0002"
                Assert.Equal("BEN", Shown(f, "Masterlist", "name"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PerPrecinctAndPurokMasterShowsTheChosenPurok()
        Run(Sub()
                People()
                Dim f = CType(Open(21), printperprecinpuroktmaster)
                f.ComboBox1.SelectedItem = "B1"
                f.ComboBox3.SelectedItem = "P1"
                f.ComboBox2.SelectedItem = "0001"
                Assert.Equal("ANA ANA BOB LEO PAT", Shown(f, "Masterlist", "name"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PurokSumCountsThePurok()
        Run(Sub()
                People()
                Dim f = CType(Open(22), printperpuroksum)
                f.ComboBox1.SelectedItem = "B1"
                f.ComboBox2.SelectedItem = "P1"
                Assert.Equal({"5", "1"}, {Shown(f, "Masterlist", "Expr1"), Shown(f, "dataentry", "Expr1")})
            End Sub)
    End Sub

    <Fact>
    Public Sub CardListFiltersByPrintedCardNumberAndName()
        Run(Sub()
                People()
                Sql("INSERT INTO idcardrecor (cardno, hhlidno, pccidno, memidno, printed) VALUES ('C1', 1, NULL, NULL, 'Y'), ('C2', NULL, 1, NULL, ''), ('C3', NULL, NULL, 1, '')")
                Dim f = CType(Open(23), printlistcard2)
                f.ComboBox2.SelectedItem = "NotY"
                Assert.Equal({"", "PAT", "ANA"}, {Shown(f, "LANSANIA", "names"), Shown(f, "pcc", "names"), Shown(f, "MEMBER", "name")})
                f.tcardno.Text = "C1"
                Assert.Equal({"LEO", "", ""}, {Shown(f, "LANSANIA", "names"), Shown(f, "pcc", "names"), Shown(f, "MEMBER", "name")})
                f.ComboBox3.Text = "AN"
                Assert.Equal({"", "", "ANA"}, {Shown(f, "LANSANIA", "names"), Shown(f, "pcc", "names"), Shown(f, "MEMBER", "name")})
            End Sub)
    End Sub
End Class
