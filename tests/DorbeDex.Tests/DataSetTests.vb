Imports DorbeDex
Imports DorbeDex.caragavotersdbDataSetTableAdapters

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
End Class
