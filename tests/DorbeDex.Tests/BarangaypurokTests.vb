Public Class BarangaypurokTests
    Inherits LeaderScreenTests

    ''' <summary>Puroks P1, P2 of B1 and Q1 of B2 (ids 1 to 3).</summary>
    Private Shared Function Open() As barangaypurok
        Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'B1'), ('P2', 'B1'), ('Q1', 'B2')")
        MyProject.Forms.Dashboard.Show()
        MyProject.Forms.Dashboard.Button10.PerformClick()
        Dim f = MyProject.Forms.barangaypurok
        Return f
    End Function

    Private Shared Function Puroks() As Object
        Return Sql("SELECT GROUP_CONCAT(CONCAT_WS('/', id, purok, barangay) ORDER BY id) FROM purok")
    End Function

    <Fact>
    Public Sub GridFollowsWhatIsTypedAndCountsShowTheTotals()
        Run(Sub()
                Dim f = Open()
                Assert.Equal({"Q1,P2,P1", "2", "3"}, {Cells(f.DataGridView1, "purok"), f.Label7.Text, f.Label5.Text})
                f.ComboBox1.Text = "B1"
                Assert.Equal("P2,P1", Cells(f.DataGridView1, "purok"))
                f.ComboBox2.Text = "1"
                Assert.Equal("P1", Cells(f.DataGridView1, "purok"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAddsThePurok()
        Run(Sub()
                Dim f = Open()
                f.ComboBox1.Text = "B3"
                f.ComboBox2.Text = "R1"
                f.Button1.PerformClick()
                Assert.Equal({"Successfully Saved"}, Messages)
                Assert.Equal("1/P1/B1,2/P2/B1,3/Q1/B2,4/R1/B3", Puroks())
                Assert.Equal({"R1,Q1,P2,P1", "3", "4"}, {Cells(f.DataGridView1, "purok"), f.Label7.Text, f.Label5.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickThenUpdateChangesThatRow()
        Run(Sub()
                Dim f = Open()
                Click(f.DataGridView1, 1)
                Assert.Equal({"2", "B1", "P2"}, {f.Label3.Text, f.ComboBox1.Text, f.ComboBox2.Text})
                f.ComboBox2.Text = "P9"
                f.Button2.PerformClick()
                Assert.Equal({"Successfully Updated"}, Messages)
                Assert.Equal("1/P1/B1,2/P9/B1,3/Q1/B2", Puroks())
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickThenDeleteRemovesThatRow()
        Run(Sub()
                Dim f = Open()
                Click(f.DataGridView1, 1)
                f.Button3.PerformClick()
                Assert.Contains("Successfully Deleted", Messages)
                Assert.Equal("1/P1/B1,3/Q1/B2", Puroks())
                Assert.Equal("Q1,P1", Cells(f.DataGridView1, "purok"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PagesByTwenty()
        Run(Sub()
                For i = 1 To 22
                    Sql("INSERT INTO purok (purok, barangay) VALUES (@p0, 'B9')", "X" & i)
                Next
                Dim f = Open()
                Assert.Equal(20, f.DataGridView1.Rows.Count)
                f.Button6.PerformClick()
                Assert.Equal("X5,X4,X3,X2,X1", Cells(f.DataGridView1, "purok"))
                f.Button5.PerformClick()
                Assert.Equal(20, f.DataGridView1.Rows.Count)
            End Sub)
    End Sub

    <Theory>
    <InlineData("Button1", "", "R1")>
    <InlineData("Button2", "B3", "")>
    Public Sub RefusesAnEmptyBarangayOrPurok(button As String, barangay As String, purok As String)
        Run(Sub()
                Dim f = Open()
                Click(f.DataGridView1, 0)
                f.ComboBox1.Text = barangay
                f.ComboBox2.Text = purok
                CType(f.Controls.Find(button, True)(0), Button).PerformClick()
                Assert.Equal({"Please Check Input"}, Messages)
                Assert.Equal("1/P1/B1,2/P2/B1,3/Q1/B2", Puroks())
            End Sub)
    End Sub
End Class
