''' <summary>Data and steps the leader screens' tests share.</summary>
Public MustInherit Class LeaderScreenTests

    ''' <summary>Barangay B1 (puroks P1, P2; voters ANA, BEN, CARL, EVA in P1) and B2 (Q1; DAN).</summary>
    Protected Shared Sub Seed(user As String)
        Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'B1'), ('P2', 'B1'), ('Q1', 'B2')")
        Sql("INSERT INTO full_data (name, address, barangay, precinct_number) VALUES ('ANA', 'P1', 'B1', '1A'), ('BEN', 'P1', 'B1', '2A'), ('CARL', 'P1', 'B1', '3A'), ('EVA', 'P1', 'B1', '4A'), ('DAN', 'Q1', 'B2', '5A')")
        MyProject.Forms.Dashboard.Label17.Text = user
    End Sub

    ''' <summary>Clicks a cell of the grid's row as the user does.</summary>
    Protected Shared Sub Click(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    Protected Shared Function Items(box As ComboBox) As String
        Return String.Join(",", box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)))
    End Function

    Protected Shared Function Cells(grid As DataGridView, column As String) As String
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(column).Value.ToString()))
    End Function

    ''' <summary>Runs the action with the backup pointed at a new folder; gives the number of dumps written.</summary>
    Protected Shared Function DumpsWritten(action As Action) As Integer
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "dorbedex_backup_" & Guid.NewGuid().ToString("N"))
        DorbeDex.My.MySettings.Default("backupFolder") = folder
        action()
        Dim n = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder).Length, 0)
        If n > 0 Then IO.Directory.Delete(folder, True)
        Return n
    End Function
End Class

Public Class HhldataTests
    Inherits LeaderScreenTests

    ''' <summary>Seeds the barangays, the master list and the PCC CARL of B1, then opens the screen.</summary>
    Private Shared Function Open(Optional user As String = "") As hhldata
        Seed(user)
        Sql("INSERT INTO pco (names, purok, barangay) VALUES ('CARL', 'P1', 'B1')")
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button2.PerformClick()
        Dim f = MyProject.Forms.hhldata
        Return f
    End Function

    Private Shared Function Leaders() As Object
        Return Sql("SELECT GROUP_CONCAT(CONCAT_WS('/', names, purok, barangay, pcc, precint, cardno)) FROM lansania")
    End Function

    <Fact>
    Public Sub ListsFollowTheBarangay()
        Run(Sub()
                Dim f = Open()
                Assert.Equal({"B1,B2", "P1,P2", "ANA,BEN,CARL,EVA", "CARL"}, {Items(f.barangay), Items(f.purok), Items(f.names), Items(f.bcc)})
                f.barangay.SelectedIndex = 1
                Assert.Equal({"Q1", "DAN", ""}, {Items(f.purok), Items(f.names), Items(f.bcc)})
            End Sub)
    End Sub

    <Fact>
    Public Sub OperatorAGetsOnlyPoblacion()
        Run(Sub()
                Sql("INSERT INTO purok (purok, barangay) VALUES ('PX', 'POBLACION')")
                Dim f = Open("operator_a")
                Assert.Equal({"POBLACION", "PX"}, {Items(f.barangay), Items(f.purok)})
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAddsTheLeader()
        Run(Sub()
                Dim f = Open()
                f.names.Text = "ANA"
                f.bcc.Text = "CARL"
                f.cardno.Text = "C-1"
                f.Button1.PerformClick()
                Assert.Equal({"Successfully Saved"}, Messages)
                Assert.Equal("ANA/P1/B1/CARL/1A/C-1", Leaders())
                Assert.Equal("ANA", Cells(f.DataGridView1, "names"))
                Assert.Equal("1", f.Label5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAfterNextShowsTheFirstPage()
        Run(Sub()
                Dim f = Open()
                f.Button6.PerformClick()
                f.names.Text = "ANA"
                f.bcc.Text = "CARL"
                f.Button1.PerformClick()
                Assert.Equal("ANA", f.DataGridView1.Rows(0).Cells("names").Value)
            End Sub)
    End Sub

    <Theory>
    <InlineData("INSERT INTO lansania (names) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN LANSANIA")>
    <InlineData("INSERT INTO pco (names) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN PCC")>
    <InlineData("INSERT INTO full_data_entry (name) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN Data Entry")>
    <InlineData("INSERT INTO bcc (names) VALUES ('ANA')", "ANA", "", "NAME ALREADY IN BCC")>
    <InlineData("", "ZOE", "", "Name Not in Master List")>
    <InlineData("", "", "", "Please Check Input")>
    <InlineData("", "ANA", "purok", "Please Check Input")>
    <InlineData("", "ANA", "barangay", "Please Check Input")>
    Public Sub SaveRefuses(setup As String, name As String, blank As String, message As String)
        Run(Sub()
                If setup <> "" Then Sql(setup)
                Dim f = Open()
                f.names.Text = name
                If blank <> "" Then f.Controls.Find(blank, True)(0).Text = ""
                f.Button1.PerformClick()
                Assert.Equal({message}, Messages)
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM lansania WHERE pcc = 'CARL'"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickLoadsTheRowAndUpdateMovesItsMembers()
        Run(Sub()
                Sql("INSERT INTO lansania (names, purok, barangay, pcc, precint, cardno) VALUES ('ANA', 'P1', 'B1', 'CARL', '1A', 'C-9')")
                Sql("INSERT INTO full_data_entry (name, barangay, pco) VALUES ('BEN', 'B1', 'ANA')")
                Dim f = Open()
                Click(f.DataGridView1, 0)
                Assert.Equal({"ANA", "CARL", "1A", "C-9"}, {f.names.Text, f.bcc.Text, f.precint.Text, f.cardno.Text})
                f.names.Text = "EVA"
                f.Button2.PerformClick()
                Assert.Contains("Successfully Updated", Messages)
                Assert.Equal("EVA/P1/B1/CARL/4A/C-9", Leaders())
                Assert.Equal("EVA", Sql("SELECT pco FROM full_data_entry"))
                Assert.Equal("EVA", Cells(f.DataGridView1, "names"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteBlanksTheMembersLeaderAndRemovesTheRow()
        Run(Sub()
                Sql("INSERT INTO lansania (names, purok, barangay, pcc) VALUES ('ANA', 'P1', 'B1', 'CARL')")
                Sql("INSERT INTO full_data_entry (name, barangay, pco) VALUES ('BEN', 'B1', 'ANA')")
                Dim f = Open()
                Click(f.DataGridView1, 0)
                f.Button3.PerformClick()
                Assert.Contains("Successfully Deleted", Messages)
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM lansania"))
                Assert.Equal("", Sql("SELECT pco FROM full_data_entry"))
                Assert.Equal({0, "0"}, {f.DataGridView1.Rows.Count, f.Label5.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub PagesByTwentyAndRefreshReloads()
        Run(Sub()
                For i = 1 To 25
                    Sql("INSERT INTO lansania (names, purok, barangay) VALUES (@p0, 'P1', 'B1')", "L" & i)
                Next
                Dim f = Open()
                Assert.Equal(20, f.DataGridView1.Rows.Count)
                f.Button6.PerformClick()
                Assert.Equal("L5,L4,L3,L2,L1", Cells(f.DataGridView1, "names"))
                f.Button5.PerformClick()
                Assert.Equal(20, f.DataGridView1.Rows.Count)
                Sql("INSERT INTO lansania (names, purok, barangay) VALUES ('L26', 'P1', 'B1')")
                f.Button4.PerformClick()
                Assert.Equal({"L26", "26"}, {f.DataGridView1.Rows(0).Cells("names").Value, f.Label5.Text})
            End Sub)
    End Sub

    <Theory>
    <InlineData("operator_b", 1)>
    <InlineData("", 0)>
    Public Sub SaveBacksUpForTheNamedUsers(user As String, dumps As Integer)
        Run(Sub()
                Dim f = Open(user)
                f.names.Text = "ANA"
                Assert.Equal(dumps, DumpsWritten(Sub() f.Button1.PerformClick()))
            End Sub)
    End Sub
End Class
