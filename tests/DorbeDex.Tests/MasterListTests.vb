Imports System.Reflection
Imports DorbeDex.My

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
                Sql("INSERT INTO full_data (name, address) VALUES ('REYES, LEA', 'OLD')")
                Dim f = UpdateScreen()
                ImportText(f, "7|REYES, LEA|P2|1990-01-02|F|0002B")
                f.Button4.PerformClick()
                Assert.Contains("Rows updated successfully", Messages)
                Assert.Equal("P2,1990-01-02,F,0002B", Sql("SELECT CONCAT_WS(',', address, birthday, Gender, precinct_number) FROM full_data"))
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
                ImportText(f, "1|CRUZ|P1|x|M|0001A")
                f.Button3.PerformClick()
                Assert.Contains("Data Exported", Messages)
                Dim lines = IO.File.ReadAllLines(IO.Path.Combine(MySettings.Default.backupFolder, "BACKUPmasterlist1.txt"))
                Assert.Equal({vbTab & String.Join(vbTab & "|" & vbTab, {"1", "CRUZ", "P1", "x", "M", "0001A"})}, lines)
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
End Class
