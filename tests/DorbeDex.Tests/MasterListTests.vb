Public Class MasterListTests

    'raises a control's protected On<Event>, as the user's click or double click would
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    'answers Cancel to each file dialog, so the screen reads the path already in its text box
    Private Shared Sub CancelFileDialogs()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "DialogForm").ToArray()
                                   f.Close()
                               Next
                           End Sub
        t.Start()
    End Sub

    Private Shared Function TempFile(ParamArray lines() As String) As String
        Dim file = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    Private Shared Function Cells(g As DataGridView) As String
        Return String.Join(";", g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))))
    End Function

    'the Dashboard's master list update screen (Button8), its barangay box filled from purok
    Private Shared Function UpdateScreen() As updatemasterlist
        Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'BRGY A'), ('P2', 'BRGY A')")
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button8.PerformClick()
        Return MyProject.Forms.updatemasterlist
    End Function

    Private Shared Sub ImportText(f As updatemasterlist, ParamArray lines() As String)
        f.TextBox3.Text = TempFile(lines)
        CancelFileDialogs()
        Raise(f.TextBox3, "OnDoubleClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub ImportTextFileFillsTheGrid()
        Run(Sub()
                Dim f = UpdateScreen()
                ImportText(f, " 1 | DELA CRUZ, JUAN | PUROK 1 ", "2|SANTOS, ANA|P2|1990-01-02|F|0001A")
                Assert.Equal("1,DELA CRUZ, JUAN,PUROK 1,,,;2,SANTOS, ANA,P2,1990-01-02,F,0001A", Cells(f.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAddsTheRowsToTheMasterList()
        Run(Sub()
                Dim f = UpdateScreen()
                ImportText(f, "7|REYES, LEA|P1|1990-01-02|F|0001A")
                f.Button1.PerformClick()
                Assert.Contains("Rows saved successfully", Messages)
                Assert.Equal("7,REYES, LEA,P1,1990-01-02,F,0001A,BRGY A", Sql("SELECT GROUP_CONCAT(CONCAT_WS(',', number, name, address, birthday, Gender, precinct_number, barangay)) FROM full_data"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateSetsTheListedVotersDetails()
        Run(Sub()
                Sql("INSERT INTO full_data (name, address) VALUES ('REYES, LEA', 'OLD'), ('ANA MARIE', 'OLD')")
                Dim f = UpdateScreen()
                ImportText(f, "8|ANA|P1|1991-03-04|F|0001A", "7|REYES, LEA|P2|1990-01-02|F|0002B")
                f.Button4.PerformClick()
                Assert.Contains("Rows updated successfully", Messages)
                Assert.Equal("REYES, LEA,P2,1990-01-02,F,0002B;ANA MARIE,OLD,,,;ANA,P1,1991-03-04,F,0001A", Sql("SELECT GROUP_CONCAT(CONCAT_WS(',', name, address, birthday, Gender, precinct_number) ORDER BY id SEPARATOR ';') FROM full_data"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportFromTableListsThePccs()
        Run(Sub()
                Sql("INSERT INTO pco (names, purok, barangay, bcc) VALUES ('PEREZ', 'P1', 'BRGY A', 'BCC ONE')")
                Dim f = UpdateScreen()
                f.Button2.PerformClick()
                Assert.Equal("Name", f.DataGridView1.Columns(1).HeaderText)
                Assert.StartsWith("1,PEREZ,P1,BRGY A,BCC ONE", Cells(f.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub Save2AddsEachPccsBcc()
        Run(Sub()
                Sql("INSERT INTO pco (names, bcc) VALUES ('PEREZ', 'BCC ONE')")
                Dim f = UpdateScreen()
                f.Button2.PerformClick()
                f.Button8.PerformClick()
                Assert.Contains("Rows saved successfully", Messages)
                Assert.Equal("1,BCC ONE", Sql("SELECT GROUP_CONCAT(CONCAT_WS(',', pccidno, bccname)) FROM bccofpcc"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Update2SetsTheBccsBarangayAndPurok()
        Run(Sub()
                Sql("INSERT INTO pco (names, purok, barangay, bcc) VALUES ('PEREZ', 'P2', 'BRGY A', 'BCC ONE')")
                Sql("INSERT INTO bccofpcc (pccidno, bccname) VALUES ('1', 'BCC ONE')")
                Dim f = UpdateScreen()
                f.Button2.PerformClick()
                f.Button9.PerformClick()
                Assert.Contains("Successfully Updated", Messages)
                Assert.Equal("BRGY A,P2", Sql("SELECT CONCAT_WS(',', bccbrgy, bccpurok) FROM bccofpcc"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGrid()
        Run(Sub()
                Dim f = UpdateScreen()
                ImportText(f, "1|PEÑA+CRUZ|P1|x|M|0001A")
                f.Button3.PerformClick()
                Assert.Contains("Data Exported", Messages)
                Dim lines = IO.File.ReadAllLines(IO.Path.Combine(MySettings.Default.backupFolder, "BACKUPmasterlist1.txt"))
                Assert.Equal({vbTab & String.Join(vbTab & "|" & vbTab, {"1", "PEÑA+CRUZ", "P1", "x", "M", "0001A"})}, lines)
            End Sub)
    End Sub

    <Fact>
    Public Sub RefreshEmptiesTheGrid()
        Run(Sub()
                Dim f = UpdateScreen()
                ImportText(f, "1|CRUZ|P1")
                f.Button6.PerformClick()
                Assert.Equal("", Cells(f.DataGridView1))
            End Sub)
    End Sub
    'updatemasterlist's "new_vs_old" screen (Button5) for BRGY A's puroks P1, P2 and three voters
    Private Shared Function PurokScreen() As MasterlistandOldList
        Sql("INSERT INTO full_data (name, address, barangay) VALUES ('CRUZ', 'OLD', 'BRGY A'), ('LIM', 'OLD', 'BRGY A'), ('TAN', 'OTHER', 'BRGY A')")
        UpdateScreen().Button5.PerformClick()
        Return MyProject.Forms.MasterlistandOldList
    End Function

    Private Shared Sub ClickPurok(f As MasterlistandOldList, row As Integer)
        f.DataGridView2.CurrentCell = f.DataGridView2.Rows(row).Cells(1)
        Raise(f.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(1, row))
    End Sub

    <Fact>
    Public Sub PurokScreenMovesTheListedVotersToTheClickedPurok()
        Run(Sub()
                'LIMA, whose name holds LIM, is not listed and stays
                Sql("INSERT INTO full_data (name, address, barangay) VALUES ('LIMA', 'OTHER', 'BRGY A')")
                Dim f = PurokScreen()
                Assert.Equal("BRGY A,P1;BRGY A,P2", Cells(f.DataGridView2))
                f.ComboBox2.SelectedItem = "OLD"
                Assert.Equal("CRUZ,,BRGY A,OLD;LIM,,BRGY A,OLD", Cells(f.DataGridView1))
                ClickPurok(f, 1)
                f.Button1.PerformClick()
                Assert.Contains("Successfully Updated", Messages)
                Assert.Equal("CRUZ P2,LIM P2,LIMA OTHER,TAN OTHER", Sql("SELECT GROUP_CONCAT(name, ' ', address ORDER BY name) FROM full_data"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PurokScreenAddsAndDeletesAPurok()
        Run(Sub()
                Dim f = PurokScreen()
                f.ComboBox2.Text = "P3"
                f.Button2.PerformClick()
                Assert.Equal("BRGY A,P1;BRGY A,P2;BRGY A,P3", Cells(f.DataGridView2))
                ClickPurok(f, 2)
                Answer = DialogResult.No
                f.Button3.PerformClick()
                Assert.Equal(3L, Sql("SELECT COUNT(*) FROM purok"))
                Answer = DialogResult.Yes
                f.Button3.PerformClick()
                Assert.Equal({"Purok Successfully Saved", "Are you sure do you want to delete?", "Are you sure do you want to delete?", "Successfully Deleted"}, Messages)
                Assert.Equal("P1,P2", Sql("SELECT GROUP_CONCAT(purok ORDER BY purok) FROM purok"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PurokScreenRefusesMissingInput()
        Run(Sub()
                Dim f = PurokScreen()
                f.Button1.PerformClick()
                f.ComboBox2.Text = ""
                f.Button2.PerformClick()
                f.Button3.PerformClick()
                Assert.Equal({"Please Select Purok", "Please Select Barangay", "Please Check Input"}, Messages)
                Assert.Equal("OLD", Sql("SELECT address FROM full_data WHERE name = 'CRUZ'"))
                Assert.Equal(2L, Sql("SELECT COUNT(*) FROM purok"))
            End Sub)
    End Sub

    'updatemasterlist's "Update Letters in name" screen (Button10), BRGY A shown first
    Private Shared Function LettersScreen() As UpdateLetterInNames
        Sql("INSERT INTO pco (names, barangay) VALUES ('CRUZ, JUAN', 'BRGY A')")
        Sql("INSERT INTO full_data_nametes1 (number, name, address, barangay) VALUES (5, 'CRUZ, JUAN', 'P1', 'BRGY A'), (6, 'LIM, ANA', 'P1', 'BRGY A')")
        Sql("INSERT INTO masterlist2_test1 (number, name, barangay) VALUES (9, 'CRUZ, JUAN', 'BRGY A')")
        UpdateScreen().Button10.PerformClick()
        Return MyProject.Forms.UpdateLetterInNames
    End Function

    <Fact>
    Public Sub LettersScreenShowsTheBarangaysPccsAndNames()
        Run(Sub()
                Dim f = LettersScreen()
                Assert.Equal("CRUZ, JUAN,0", Cells(f.DataGridView1))
                Assert.Equal("CRUZ, JUAN,,,,BRGY A,P1,5;LIM, ANA,,,,BRGY A,P1,6", Cells(f.DataGridView2))
            End Sub)
    End Sub

    <Fact>
    Public Sub LettersScreenSearchesBothLists()
        Run(Sub()
                Dim f = LettersScreen()
                f.ComboBox1.Text = "JUAN"
                f.Button1.PerformClick()
                Assert.Equal("CRUZ, JUAN,,,,BRGY A,P1,5", Cells(f.DataGridView1))
                Assert.Equal("CRUZ, JUAN,,,,BRGY A,,9", Cells(f.DataGridView2))
            End Sub)
    End Sub

    <Fact>
    Public Sub LettersScreenCopiesTheNumbersToThePccs()
        Run(Sub()
                Dim f = LettersScreen()
                f.Button2.PerformClick()
                Assert.Contains("Successfully Updated", Messages)
                Assert.Equal(5, Sql("SELECT number FROM pco"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LettersScreenImportsANamesFile()
        Run(Sub()
                Dim f = LettersScreen()
                f.TextBox3.Text = TempFile("5 | CRUZ, JUAN | P1", "6|LIM, ANA|P1")
                CancelFileDialogs()
                f.Button3.PerformClick()
                Assert.Equal("5,CRUZ, JUAN,P1,,,;6,LIM, ANA,P1,,,", Cells(f.DataGridView1))
            End Sub)
    End Sub

    'the Dashboard's master list picker (Button14) with one voter in each master list
    Private Shared Function Picker(role As String) As selectmasterlist
        Sql("INSERT INTO full_data (number, name, barangay, legend) VALUES (1, 'CRUZ', 'BRGY A', 'X')")
        Sql("INSERT INTO masterlist2 (vno, vlegend, vname, vbarangay) VALUES ('2', 'A', 'LIM', 'BRGY A')")
        MyProject.Forms.LoginForm1.Label1.Text = role
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button14.PerformClick()
        Return MyProject.Forms.selectmasterlist
    End Function

    <Fact>
    Public Sub MasterList1ShowsFullDataToTheAdmin()
        Run(Sub()
                Dim p = Picker("a0")
                p.Button1.PerformClick()
                Assert.False(p.Visible)
                Dim f = MyProject.Forms.masterlist
                Assert.True(f.Visible And f.DataGridView1.Visible)
                Assert.Equal("1,CRUZ,,,,,BRGY A,X", Cells(f.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub MasterList2HidesItsListFromOtherRoles()
        Run(Sub()
                Picker("a1").Button2.PerformClick()
                Dim f = MyProject.Forms.masterlist2
                Assert.True(f.Visible)
                Assert.False(f.DataGridView1.Visible)
                Assert.Equal("2,A,LIM,,BRGY A,", Cells(f.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub ListOfXListsTheXEntries()
        Run(Sub()
                Sql("INSERT INTO full_data (number, name, legend) VALUES (1, 'CRUZ', 'X'), (2, 'LIM', ''), (3, 'TAN', 'A')")
                UpdateScreen().Button7.PerformClick()
                Assert.Equal("1,CRUZ,,,,X", Cells(MyProject.Forms.List_of_X.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub CardNoAssignGivesTheChosenLeaderACard()
        Run(Sub()
                Sql("INSERT INTO lansania (names) VALUES ('CRUZ'), ('LIM')")
                UpdateScreen().Button11.PerformClick()
                Dim f = MyProject.Forms.cardNoAssign
                f.ComboBox1.SelectedIndex = 0
                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
                f.Button1.PerformClick()
                f.TextBox1.Text = "C-0007"
                f.Button1.PerformClick()
                Assert.Equal({"Please Check Input", "Card No. Successfully Saved"}, Messages)
                Assert.Equal("C-0007,2,", Sql("SELECT CONCAT_WS(',', cardno, hhlidno, printed) FROM idcardrecor"))
                Assert.Equal(1L, Sql("SELECT COUNT(*) FROM idcardrecor"))
                Dim cards = MyProject.Forms.printlistcard2
                cards.Show()
                cards.tcardno.Text = "C-0007"
                Assert.Equal("LIM", cards.caragavotersdbDataSet.HHLcard.Rows.Cast(Of DataRow)().Single()("names"))
            End Sub)
    End Sub
End Class
