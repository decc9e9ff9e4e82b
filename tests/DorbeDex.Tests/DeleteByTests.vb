Public Class DeleteByTests
    Inherits LeaderScreenTests

    ''' <summary>BCC ZED over PCC CARL over LANSANIA ANA (members M1, M2) and AMY (M3); PCC CORA over ELY (M4).</summary>
    Private Shared Function Open(Optional user As String = "") As DeleteBy
        Sql("INSERT INTO bcc (names) VALUES ('ZED')")
        Sql("INSERT INTO pco (names, bcc) VALUES ('CARL', 'ZED'), ('CORA', '')")
        Sql("INSERT INTO lansania (names, pcc) VALUES ('ANA', 'CARL'), ('AMY', 'CARL'), ('ELY', 'CORA')")
        Sql("INSERT INTO full_data_entry (name, pco) VALUES ('M1', 'ANA'), ('M2', 'ANA'), ('M3', 'AMY'), ('M4', 'ELY')")
        MyProject.Forms.Dashboard.Label17.Text = user
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button7.PerformClick()
        Dim f = MyProject.Forms.DeleteBy
        Return f
    End Function

    Private Shared Sub Choose(f As DeleteBy, kind As String, name As String)
        f.ComboBox1.Text = kind
        f.ComboBox2.SelectedIndex = -1
        f.ComboBox2.Text = "NAME"
        f.ComboBox3.Text = name
    End Sub

    Private Shared Function Left() As String
        Return String.Join(" ", {"SELECT GROUP_CONCAT(names) FROM pco", "SELECT GROUP_CONCAT(names) FROM lansania", "SELECT GROUP_CONCAT(name) FROM full_data_entry"}.Select(Function(q) Sql(q).ToString()))
    End Function

    <Fact>
    Public Sub LansaniaNameShowsItsMembersAndDeletesThem()
        Run(Sub()
                Dim f = Open()
                Choose(f, "LANSANIA", "ANA")
                Assert.Equal("M1,M2", Cells(f.DataGridView1, "name"))
                Assert.Equal("AMY,ANA,ELY", Items(f.ComboBox3))
                f.Button1.PerformClick()
                Assert.Contains("Successfully Deleted", Messages)
                Assert.Equal("CARL,CORA AMY,ELY M3,M4", Left())
            End Sub)
    End Sub

    <Fact>
    Public Sub PccNameShowsItsLansaniaAndMembersAndDeletesThem()
        Run(Sub()
                'CARLOS, whose name holds CARL, keeps its LANSANIA BEN and member M5
                Sql("INSERT INTO pco (names) VALUES ('CARLOS')")
                Sql("INSERT INTO lansania (names, pcc) VALUES ('BEN', 'CARLOS')")
                Sql("INSERT INTO full_data_entry (name, pco) VALUES ('M5', 'BEN')")
                Dim f = Open()
                Choose(f, "PCC", "CARL")
                Assert.Equal({"AMY,ANA", "M3,M1,M2"}, {Cells(f.DataGridView2, "names"), Cells(f.DataGridView1, "name")})
                f.Button1.PerformClick()
                Assert.Contains("'CARL' Successfully Deleted from PCC  ", Messages)
                Assert.Equal("CARLOS,CORA BEN,ELY M5,M4", Left())
            End Sub)
    End Sub

    <Fact>
    Public Sub BccNameShowsItsPccsLansaniaAndMembersAfterAnotherChoice()
        Run(Sub()
                Dim f = Open()
                Choose(f, "LANSANIA", "ANA")
                Choose(f, "BCC", "ZED")
                Assert.Equal({"CARL", "AMY,ANA", "M3,M1,M2"}, {Cells(f.DataGridView3, "names"), Cells(f.DataGridView2, "names"), Cells(f.DataGridView1, "name")})
            End Sub)
    End Sub

    <Fact>
    Public Sub BccNameDeletesTheLansaniaUnderItsPccs()
        Run(Sub()
                'ZEDA, whose name holds ZED, keeps the LANSANIA DAN of its PCC CRIS
                Sql("INSERT INTO pco (names, bcc) VALUES ('CRIS', 'ZEDA')")
                Sql("INSERT INTO lansania (names, pcc) VALUES ('DAN', 'CRIS')")
                Dim f = Open()
                Choose(f, "BCC", "ZED")
                f.Button1.PerformClick()
                Assert.Equal({"LANSANIA List under PCC List of BCC:'ZED' Successfully Deleted"}, Messages)
                Assert.Equal("CRIS,CARL,CORA DAN,ELY M1,M2,M3,M4", Left())
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteWithoutANameIsRefused()
        Run(Sub()
                Dim f = Open()
                Sql("DELETE FROM bcc")
                Choose(f, "BCC", "")
                f.Button1.PerformClick()
                Assert.Equal({"Please Check Input"}, Messages)
                Assert.Equal("CARL,CORA ANA,AMY,ELY M1,M2,M3,M4", Left())
            End Sub)
    End Sub

    <Theory>
    <InlineData("operator1", 1)>
    <InlineData("", 0)>
    Public Sub DeleteBacksUpForTheNamedUsers(user As String, dumps As Integer)
        Run(Sub()
                Dim f = Open(user)
                Choose(f, "LANSANIA", "ANA")
                Assert.Equal(dumps, DumpsWritten(Sub() f.Button1.PerformClick()))
                Assert.Equal("CARL,CORA AMY,ELY M3,M4", Left())
            End Sub)
    End Sub
End Class
