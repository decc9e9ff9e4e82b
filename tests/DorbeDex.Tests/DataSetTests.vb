Public Class DataSetTests

    <Fact>
    Public Sub DataTable5FillsJoinRecruitsToTheirLeaders()
        Run(Sub()
                Sql("INSERT INTO bcc (names, purok, barangay, precint) VALUES ('BCC ONE', 'P9', 'B9', '0009')")
                Sql("INSERT INTO pco (names, purok, barangay, bcc, precint) VALUES ('PCC ONE', 'P8', 'B8', 'BCC ONE', '0008')")
                Sql("INSERT INTO lansania (names, purok, barangay, pcc) VALUES ('HHL ONE', 'P1', 'B1', 'PCC ONE')")
                Sql("INSERT INTO full_data_entry (name, barangay, pco) VALUES ('MEM ONE', 'B1', 'HHL ONE'), ('MEM TWO', 'B2', 'NOBODY')")
                Dim ds As New caragavotersdbDataSet()
                Dim t = ds.DataTable5
                Dim ta As New DataTable5TableAdapter()
                Assert.Equal(2, ta.FillbyAllRecruits(t))
                Dim one = t.Select("name = 'MEM ONE'").Single()
                Assert.Equal({"HHL ONE", "PCC ONE", "BCC ONE", "B9", "B1"}, {one("names"), one("Expr1"), one("Expr3"), one("bccbrgy"), one("Expr7")})
                For Each leader In {"HHL ONE", "PCC ONE", "BCC ONE", "MEM ONE"}
                    ta.FillByHllPccBccMember(t, leader)
                    Assert.Equal("MEM ONE", t.Rows.Cast(Of DataRow)().Single()("name"))
                Next
                ta.FillBybarangay(t, "B2")
                Assert.Equal("MEM TWO", t.Rows.Cast(Of DataRow)().Single()("name"))
                ta.FillByHHLbrgyandpurok(t, "B1", "P1")
                Assert.Equal("MEM ONE", t.Rows.Cast(Of DataRow)().Single()("name"))
                Assert.Equal(0, ta.FillByHHLbrgyandpurok(t, "B1", "P2"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CardFillsFindByNameAndByCardNumber()
        Run(Sub()
                Sql("INSERT INTO bcc (names) VALUES ('BCC DELA CRUZ'), ('BCC OTHER')")
                Sql("INSERT INTO pco (names) VALUES ('PCC DELA CRUZ'), ('PCC OTHER')")
                Sql("INSERT INTO lansania (names) VALUES ('HHL DELA CRUZ'), ('HHL OTHER')")
                Sql("INSERT INTO full_data_entry (name) VALUES ('MEM DELA CRUZ'), ('MEM OTHER')")
                Sql("INSERT INTO idcardrecor (cardno, bccidno) VALUES ('B1', 1), ('B2', 2)")
                Sql("INSERT INTO idcardrecor (cardno, pccidno) VALUES ('P1', 1), ('P2', 2)")
                Sql("INSERT INTO idcardrecor (cardno, hhlidno) VALUES ('H1', 1), ('H2', 2)")
                Sql("INSERT INTO idcardrecor (cardno, memidno) VALUES ('M1', 1), ('M2', 2)")
                Dim ds As New caragavotersdbDataSet()
                Dim bcc As New BCCcardTableAdapter(), pcc As New PCCcardTableAdapter()
                Dim hhl As New HHLcardTableAdapter(), mem As New MEMcardTableAdapter()
                Dim only = Function(t As DataTable, col As String) t.Rows.Cast(Of DataRow)().Single()(col)
                bcc.FillByName(ds.BCCcard, "DELA")
                pcc.FillByName(ds.PCCcard, "DELA")
                hhl.FillByName(ds.HHLcard, "DELA")
                mem.FillByName(ds.MEMcard, "DELA")
                Assert.Equal({"B1", "P1", "H1", "M1"}, {only(ds.BCCcard, "cardno"), only(ds.PCCcard, "cardno"), only(ds.HHLcard, "cardno"), only(ds.MEMcard, "cardno")})
                bcc.FillByCardno(ds.BCCcard, "B2")
                pcc.FillByCardNo(ds.PCCcard, "P2")
                hhl.FillByCardNo(ds.HHLcard, "H2")
                mem.FillByCardNo(ds.MEMcard, "M2")
                Assert.Equal({"BCC OTHER", "PCC OTHER", "HHL OTHER", "MEM OTHER"}, {only(ds.BCCcard, "names"), only(ds.PCCcard, "names"), only(ds.HHLcard, "names"), only(ds.MEMcard, "name")})
            End Sub)
    End Sub

    <Fact>
    Public Sub HlldetailsFillsReadLansaniaPrecinct()
        Run(Sub()
                Sql("INSERT INTO full_data (name, birthday) VALUES ('HHL ONE', '1990'), ('HHL TWO', '1991')")
                Sql("INSERT INTO lansania (names, barangay, precint, status, cardno) VALUES ('HHL ONE', 'B1', '0001A', 'ACTIVE', 'C1'), ('HHL TWO', 'B2', '0002A', 'OUT', 'C2')")
                Dim ds As New caragavotersdbDataSet() With {.EnforceConstraints = False}
                Dim ta As New hlldetailsTableAdapter()
                Dim t = ds.hlldetails
                Assert.Equal(2, ta.Fillhhldetails(t))
                Assert.Equal("0001A", t.Select("names = 'HHL ONE'").Single()("precint"))
                ta.FillByStatus(t, "OUT")
                Assert.Equal("0002A", t.Rows.Cast(Of DataRow)().Single()("precint"))
                ta.FillByprecintBrgy(t, "0001A", "B1")
                Assert.Equal("C1", t.Rows.Cast(Of DataRow)().Single()("cardno"))
            End Sub)
    End Sub
End Class
