Public Class LoginTests

    Private Shared Sub AddUser(name As String, password As String, role As String)
        Sql("INSERT INTO elusersdb (eluser, elpass, elrole) VALUES (@p0, @p1, @p2)", name, Encryptel(password, 1), role)
    End Sub

    Private Shared Sub Login(name As String, password As String)
        Dim f = MyProject.Forms.LoginForm1
        f.Show()
        f.UsernameTextBox.Text = name
        f.PasswordTextBox.Text = password
        f.OK.PerformClick()
    End Sub

    <Theory>
    <InlineData("a0", "1 2 3 4 5 6 7 8 9 10 11 12 13 14 15 16 17 18 19 20 21 22 23")>
    <InlineData("a1", "1 2 3 4 5 6 9 11 12 13 15 16 17 19 20 21 22 23")>
    <InlineData("a2", "1 2 3 4 5 6 11 13 19 20 21 22 23")>
    Public Sub LoginOpensDashboardWithTheRolesButtons(role As String, visible As String)
        Run(Sub()
                AddUser("clerk", "secret", role)
                Login("clerk", "secret")
                Dim d = MyProject.Forms.Dashboard
                Assert.True(d.Visible)
                Assert.Equal("clerk", d.Label17.Text)
                Dim shown = Enumerable.Range(1, 23).Where(Function(i) d.Controls("Button" & i).Visible)
                Assert.Equal(visible, String.Join(" ", shown))
                Assert.Equal(role = "a0", d.TextBox1.Visible)
                Assert.Equal(0L, Sql("SELECT TIMESTAMPDIFF(MINUTE, lastlogin, NOW()) FROM elusersdb WHERE eluser = 'clerk'"))
                Dim loginForm = MyProject.Forms.LoginForm1
                d.Close()
                Assert.True(loginForm.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Run(Sub()
                AddUser("clerk", "secret", "a0")
                Login("clerk", "wrong")
                Assert.Contains("Wrong Username or Password", Messages)
                Assert.False(MyProject.Forms.Dashboard.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub CountersShowTheTotals()
        Run(Sub()
                Sql("INSERT INTO full_data (name) VALUES ('A'), ('B'), ('C')")
                Sql("INSERT INTO full_data_entry (name) VALUES ('A'), ('B')")
                Sql("INSERT INTO lansania (names) VALUES ('C')")
                Dim d = MyProject.Forms.Dashboard
                d.Show()
                Assert.Equal({"3", "2", "1", "0", "0"}, {d.Label1.Text, d.Label2.Text, d.Label3.Text, d.Label4.Text, d.Label5.Text})
            End Sub)
    End Sub
End Class
