Public Class SummaryTests

    Private Shared Sub Voters(table As String, barangay As String, purok As String, n As Integer)
        For i = 1 To n
            Sql("INSERT INTO " & table & " (name, barangay, address) VALUES ('V', @p0, @p1)", barangay, purok)
        Next
    End Sub

    ''' <summary>Opens a screen from the Dashboard, as the program does.</summary>
    Private Shared Sub Open(button As Button)
        MyProject.Forms.Dashboard.Show()
        button.PerformClick()
    End Sub

    Private Shared Function Texts(ParamArray labels() As Label) As String
        Return String.Join(" ", labels.Select(Function(l) l.Text))
    End Function

    <Fact>
    Public Sub ByBarangayShowsCountsRemainingPercentageAndTotals()
        Run(Sub()
                Voters("full_data", "ALVAR", "", 4)
                Voters("full_data_entry", "ALVAR", "", 3)
                Voters("full_data", "SAN MIGUEL", "", 2)
                Voters("full_data_entry", "SAN MIGUEL", "", 1)
                Open(MyProject.Forms.Dashboard.Button9)
                Dim f = MyProject.Forms.databybrgy
                Assert.Equal("3 4 1 75%", Texts(f.Label4, f.Label5, f.Label6, f.Label68))
                Assert.Equal("1 2 1 50%", Texts(f.Label53, f.Label54, f.Label55, f.Label81))
                Assert.Equal("4 6 2 66%", Texts(f.Label92, f.Label93, f.Label94, f.Label95))
            End Sub)
    End Sub

    <Fact>
    Public Sub ByBarangayLeadersCheckboxAddsAndTakesOff()
        Run(Sub()
                Voters("full_data", "ALVAR", "", 4)
                Voters("full_data_entry", "ALVAR", "", 1)
                Voters("full_data", "STA. FE", "", 2)
                Sql("INSERT INTO pco (names, barangay) VALUES ('P', 'ALVAR')")
                Sql("INSERT INTO bcc (names, barangay) VALUES ('B', 'ALVAR'), ('B', 'STA. FE')")
                Sql("INSERT INTO lansania (names, barangay) VALUES ('L', 'ALVAR')")
                Open(MyProject.Forms.Dashboard.Button9)
                Dim f = MyProject.Forms.databybrgy
                For Each check In {True, False}
                    f.CheckBox1.Checked = check
                    Dim until = Now.AddSeconds(60)
                    Do
                        Application.DoEvents()
                    Loop While Application.OpenForms.OfType(Of loadingform)().Any() AndAlso Now < until
                    Dim expected = If(check, "4 4 0 100% 1 5 6 1 83%", "1 4 3 25% 0 1 6 5 16%")
                    Assert.Equal(expected, Texts(f.Label4, f.Label5, f.Label6, f.Label68, f.Label65, f.Label92, f.Label93, f.Label94, f.Label95))
                    f.Button1.PerformClick()
                    Assert.Equal(expected, Texts(f.Label4, f.Label5, f.Label6, f.Label68, f.Label65, f.Label92, f.Label93, f.Label94, f.Label95))
                Next
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ByPurokCountsEachPurokAndResetsForAnotherBarangay()
        Run(Sub()
                Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'ALVAR'), ('P2', 'ALVAR'), ('Q1', 'CANINGAG')")
                Voters("full_data", "ALVAR", "P1", 2)
                Voters("full_data", "ALVAR", "P2", 1)
                Voters("full_data_entry", "ALVAR", "P1", 1)
                Voters("full_data", "CANINGAG", "Q1", 1)
                Open(MyProject.Forms.Dashboard.Button12)
                Dim f = MyProject.Forms.databypurok
                Assert.Equal("ALVAR", f.barangay.Text)
                Assert.Equal("2 1 1 50% 1 0 1 0%", Texts(f.t1, f.r1, f.rem1, f.p1, f.t2, f.r2, f.rem2, f.p2))
                Assert.Equal("3 1 2 33%", Texts(f.Label92, f.Label90, f.Label93, f.Label91))
                f.barangay.SelectedIndex = 1
                Assert.Equal("1 0 1 0% 0 0 0 0", Texts(f.t1, f.r1, f.rem1, f.p1, f.t2, f.r2, f.rem2, f.p2))
                Assert.Equal("1 0 1 0%", Texts(f.Label92, f.Label90, f.Label93, f.Label91))
            End Sub)
    End Sub

    <Fact>
    Public Sub ByPurokLeadersCheckboxAddsAndTakesOff()
        Run(Sub()
                Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'ALVAR'), ('P2', 'ALVAR')")
                Voters("full_data", "ALVAR", "P1", 4)
                Voters("full_data", "ALVAR", "P2", 2)
                Sql("INSERT INTO pco (names, purok, barangay) VALUES ('P', 'P1', 'ALVAR')")
                Sql("INSERT INTO bcc (names, purok, barangay) VALUES ('B', 'P1', 'ALVAR')")
                Sql("INSERT INTO lansania (names, purok, barangay) VALUES ('L', 'P1', 'ALVAR'), ('L', 'P2', 'ALVAR')")
                Open(MyProject.Forms.Dashboard.Button12)
                Dim f = MyProject.Forms.databypurok
                f.CheckBox1.Checked = True
                Assert.Equal("3 1 75% 1 1 50% 4 66%", Texts(f.r1, f.rem1, f.p1, f.r2, f.rem2, f.p2, f.Label90, f.Label91))
                f.Button1.PerformClick()
                Assert.Equal("3 1 75% 1 1 50% 4 66%", Texts(f.r1, f.rem1, f.p1, f.r2, f.rem2, f.p2, f.Label90, f.Label91))
                f.CheckBox1.Checked = False
                Assert.Equal("0 4 0% 0 2 0% 0 0%", Texts(f.r1, f.rem1, f.p1, f.r2, f.rem2, f.p2, f.Label90, f.Label91))
                Assert.Empty(Messages)
            End Sub)
    End Sub
    ''' <summary>The chains leave a connection open at each step past the last purok: the screen must go on counting.</summary>
    <Fact>
    Public Sub ByPurokKeepsCountingAfterManyChoices()
        Run(Sub()
                Sql("INSERT INTO purok (purok, barangay) VALUES ('P1', 'ALVAR'), ('Q1', 'CANINGAG')")
                Voters("full_data", "ALVAR", "P1", 2)
                Open(MyProject.Forms.Dashboard.Button12)
                Dim f = MyProject.Forms.databypurok
                For i = 1 To 8
                    f.barangay.SelectedIndex = i Mod 2
                Next
                Assert.Equal("2", f.t1.Text)
            End Sub)
    End Sub
End Class
