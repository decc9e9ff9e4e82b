Imports MySql.Data
Imports MySql.Data.MySqlClient

Public Class LoginForm1


    Public sCon As New MySqlConnection
    Public sComand As New MySqlDataAdapter
    Public ds As New DataSet
    'scroll values
    Dim scrollVal As Integer

    Dim pagingAdapter As MySqlDataAdapter
    Dim pagingDS As DataSet
    Dim pagingDS2 As DataSet

    ''' <summary>
    ''' conn, cmd and dr are shared by conns, connclos and OK_Click, so each login attempt replaces
    ''' the previous command and reader instead of keeping its own.
    ''' </summary>
    Dim conn As MySqlConnection
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader

    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Label1 holds the role read at login, and backuperel reads it, so it is filled but never
        ' shown to the user.
        Label1.Visible = False
    End Sub


    ''' <summary>
    ''' Any exception is swallowed, so calling this when conn is already closed fails silently
    ''' rather than stopping the form.
    ''' </summary>
    Private Sub connclos()
        Try
            conn.Close()
            conn.Dispose()
            MySqlConnection.ClearPool(conn)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' On failure the message is shown and End stops the whole application, so callers never go on
    ''' with an unopened conn.
    ''' </summary>
    Private Sub conns()
        Try
            conn = New MySqlConnection(My.Settings.caragavotersdbConnectionString)
            conn.Open()

        Catch ex As Exception
            MessageBox.Show("Please Close to finish update 5 seconds & Open the program again. Or contact the programmer", "lansania no connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        conns()

        cmd = New MySqlCommand("SELECT * FROM elusersdb where eluser = @eluser and elpass  = @elpass", conn)
        cmd.Parameters.AddWithValue("@eluser", UsernameTextBox.Text)
        ' The password is passed through Encryptel with 1 before comparing, so elpass must be
        ' stored in that same transformed form.
        cmd.Parameters.AddWithValue("@elpass", Encryptel(PasswordTextBox.Text, 1))
        dr = cmd.ExecuteReader()

        If dr.Read() Then
            Label1.Text = dr("elrole")
            ' Roles a0, a1 and a2 each open Dashboard, copy the user name to Label17, apply
            ' backuperel and hide this form. Any other role leaves this form open but still
            ' updates lastlogin.
            If Label1.Text = "a0" Then
                Dashboard.Show()

                Dashboard.Label17.Text = UsernameTextBox.Text
                backuperel()
                Me.Hide()

            ElseIf Label1.Text = "a1" Then
                Dashboard.Show()

                Dashboard.Label17.Text = UsernameTextBox.Text
                backuperel()

                Me.Hide()
            ElseIf Label1.Text = "a2" Then
                Dashboard.Show()

                Dashboard.Label17.Text = UsernameTextBox.Text
                backuperel()

                Me.Hide()
            End If
            ' The reader must be closed before another command runs, and conns then opens a fresh
            ' connection for the update.
            dr.Close()
            conn.Close()
            conns()

            cmd = New MySqlCommand("Update elusersdb set lastlogin = NOW() where eluser = @eluser", conn)
            cmd.Parameters.AddWithValue("@eluser", UsernameTextBox.Text)
            cmd.ExecuteNonQuery()

            conn.Close()
            MySqlConnection.ClearAllPools()
        Else
            MsgBox("Wrong Username or Password", vbInformation, "Login")

        End If

        ' This runs on both paths; after a successful login conn is already closed here.
        connclos()

    End Sub
    ''' <summary>
    ''' Sets Dashboard control visibility from the role in Label1. For a1, the first Else hides
    ''' Buttons 12, 15, 16 and 17, and the second If shows them again, so the two blocks must stay
    ''' in this order.
    ''' </summary>
    Sub backuperel()

        If Label1.Text = "a0" Then
            Dashboard.Button7.Visible = True
            Dashboard.Button8.Visible = True
            Dashboard.Button14.Visible = True
            Dashboard.TextBox1.Visible = True
            Dashboard.Button10.Visible = True
            Dashboard.Button18.Visible = True
        Else
            Dashboard.Button7.Visible = False
            Dashboard.Button8.Visible = False
            Dashboard.Button14.Visible = False
            Dashboard.TextBox1.Visible = False
            Dashboard.Button10.Visible = False
            Dashboard.Button12.Visible = False
            Dashboard.Button16.Visible = False
            Dashboard.Button17.Visible = False
            Dashboard.Button15.Visible = False
            Dashboard.Button18.Visible = False

        End If
        ' The result is that only a0 and a1 see Button9, while a2 and unknown roles see none of
        ' these controls.
        If Label1.Text = "a1" Or Label1.Text = "a0" Then
            Dashboard.Button9.Visible = True
            Dashboard.Button12.Visible = True
            Dashboard.Button16.Visible = True
            Dashboard.Button17.Visible = True
            Dashboard.Button15.Visible = True
        Else
            Dashboard.Button9.Visible = False

        End If
    End Sub
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
