Public Class PcoTests
    Inherits LeaderScreenTests

    ''' <summary>Seeds the barangays, the master list and the BCC DINA of B1, then opens the screen.</summary>
    Private Shared Function Open(Optional user As String = "") As pco
        Seed(user)
        Sql("INSERT INTO bcc (names, purok, barangay) VALUES ('DINA', 'P1', 'B1')")
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button3.PerformClick()
        Dim f = MyProject.Forms.pco
        Return f
    End Function

    ''' <summary>The PCC ANA of B1 (id 1, card C-9) with its BCC DINA and its LANSANIA BEN.</summary>
    Private Shared Function OpenWithAna() As pco
        Sql("INSERT INTO pco (names, purok, barangay, bcc, precint, cardno) VALUES ('ANA', 'P1', 'B1', 'DINA', '1A', 'C-9')")
        Sql("INSERT INTO bccofpcc (pccidno, bccname, bccbrgy, bccpurok) VALUES ('1', 'DINA', 'B1', 'P1')")
        Sql("INSERT INTO lansania (names, barangay, pcc) VALUES ('BEN', 'B1', 'ANA')")
        Dim f = Open()
        Click(f.DataGridView1, 0)
        Return f
    End Function

    Private Shared Function Pccs() As Object
        Return Sql("SELECT GROUP_CONCAT(CONCAT_WS('/', names, purok, barangay, bcc, precint, cardno)) FROM pco")
    End Function

    <Fact>
    Public Sub ListsFollowTheBarangay()
        Run(Sub()
                Sql("INSERT INTO pco (names, barangay) VALUES ('ANA', 'B1'), ('DAN', 'B2')")
                Dim f = Open()
                Assert.Equal({"B1,B2", "P1,P2", "ANA,BEN,CARL,EVA", "ANA"}, {Items(f.barangay), Items(f.purok), Items(f.names), Cells(f.DataGridView1, "names")})
                f.barangay.SelectedIndex = 1
                Assert.Equal({"Q1", "DAN", "DAN"}, {Items(f.purok), Items(f.names), Cells(f.DataGridView1, "names")})
            End Sub)
    End Sub

    <Fact>
    Public Sub EncoderAGetsOnlyPoblacion()
        Run(Sub()
                Sql("INSERT INTO purok (purok, barangay) VALUES ('PX', 'POBLACION')")
                Dim f = Open("encoderA")
                Assert.Equal({"POBLACION", "PX"}, {Items(f.barangay), Items(f.purok)})
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAddsThePccWithTheTypedBccLinkedToItsId()
        Run(Sub()
                Dim f = Open()
                f.names.Text = "ANA"
                f.bcc.Text = "DINA"
                f.cardno.Text = "C-1"
                f.Button1.PerformClick()
                Assert.Equal({"Successfully Saved"}, Messages)
                Assert.Equal("ANA/P1/B1/DINA/1A/C-1", Pccs())
                Assert.Equal({"ANA", "1"}, {Cells(f.DataGridView1, "names"), f.Label5.Text})
                Click(f.DataGridView1, 0)
                Assert.Equal({"DINA", "1"}, {Cells(f.DataGridView2, "bccname"), Cells(f.DataGridView2, "pccidno")})
            End Sub)
    End Sub

    <Theory>
    <InlineData("INSERT INTO lansania (names) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN LANSANIA")>
    <InlineData("INSERT INTO pco (names) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN PCC")>
    <InlineData("INSERT INTO full_data_entry (name) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN Data Entry")>
    <InlineData("INSERT INTO bcc (names) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN BCC")>
    <InlineData("", "ZOE", "", "NAME Not in Master List")>
    <InlineData("", "", "", "Please Check Input")>
    <InlineData("", "ANA", "purok", "Please Check Input")>
    <InlineData("", "ANA", "barangay", "Please Check Input")>
    Public Sub SaveRefuses(setup As String, name As String, blank As String, message As String)
        Run(Sub()
                If setup <> "" Then Sql(setup)
                Dim f = Open()
                f.names.Text = name
                If blank <> "" Then CType(f.Controls.Find(blank, True)(0), ComboBox).SelectedIndex = -1
                f.Button1.PerformClick()
                Assert.Equal({message}, Messages)
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM pco WHERE barangay = 'B1'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickLoadsTheRowAndItsBccsAndUpdateRenamesItsLansania()
        Run(Sub()
                Dim f = OpenWithAna()
                Assert.Equal({"ANA", "1A", "C-9", "DINA", "DINA"}, {f.names.Text, f.precint.Text, f.cardno.Text, Cells(f.DataGridView2, "bccname"), Items(f.bcc)})
                f.names.Text = "EVA"
                f.Button2.PerformClick()
                Assert.Contains("Successfully Updated", Messages)
                Assert.Equal("EVA/P1/B1/DINA/4A/C-9", Pccs())
                Assert.Equal("EVA", Sql("SELECT pcc FROM lansania"))
                Assert.Equal("EVA", Cells(f.DataGridView1, "names"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteBlanksTheLansaniaPccAndRemovesTheRowAndItsBccs()
        Run(Sub()
                Dim f = OpenWithAna()
                f.Button3.PerformClick()
                Assert.Equal(2, Messages.Where(Function(m) m = "Are you sure do you want to delete?").Count())
                Assert.Equal({0L, 0L}, {Sql("SELECT COUNT(*) FROM pco"), Sql("SELECT COUNT(*) FROM bccofpcc")})
                Assert.Equal("", Sql("SELECT pcc FROM lansania"))
                Assert.Equal(0, f.DataGridView1.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddBccLinksTheChosenBccToThePcc()
        Run(Sub()
                Dim f = OpenWithAna()
                Sql("DELETE FROM bccofpcc")
                f.bcc.SelectedIndex = 0
                f.Button7.PerformClick()
                Assert.Equal({"Successfully updated"}, Messages)
                Assert.Equal("1/DINA/B1/P1", Sql("SELECT CONCAT_WS('/', pccidno, bccname, bccbrgy, bccpurok) FROM bccofpcc"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteBccRemovesTheClickedBcc()
        Run(Sub()
                Dim f = OpenWithAna()
                Click(f.DataGridView2, 0)
                f.Button8.PerformClick()
                Assert.Contains("Successfully Deleted", Messages)
                Assert.Equal({0L, 0}, {Sql("SELECT COUNT(*) FROM bccofpcc"), f.DataGridView2.Rows.Count})
            End Sub)
    End Sub

    <Fact>
    Public Sub PagesByTenAndRefreshReloads()
        Run(Sub()
                For i = 1 To 15
                    Sql("INSERT INTO pco (names, barangay) VALUES (@p0, 'B1')", "K" & i)
                Next
                Dim f = Open()
                Assert.Equal(10, f.DataGridView1.Rows.Count)
                Click(f.DataGridView1, 0)
                f.Button6.PerformClick()
                Assert.Equal("K5,K4,K3,K2,K1", Cells(f.DataGridView1, "names"))
                f.Button5.PerformClick()
                Assert.Equal(10, f.DataGridView1.Rows.Count)
                Sql("INSERT INTO pco (names, barangay) VALUES ('K16', 'B1')")
                f.Button4.PerformClick()
                Assert.Equal({"K16", "16"}, {f.DataGridView1.Rows(0).Cells("names").Value, f.Label5.Text})
            End Sub)
    End Sub

    <Theory>
    <InlineData("adminB", 1)>
    <InlineData("", 0)>
    Public Sub SaveBacksUpForTheNamedUsers(user As String, dumps As Integer)
        Run(Sub()
                Dim f = Open(user)
                f.names.Text = "ANA"
                Assert.Equal(dumps, DumpsWritten(Sub() f.Button1.PerformClick()))
            End Sub)
    End Sub
End Class
