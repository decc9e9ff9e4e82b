''' <summary>
''' Lets the user choose between two master list forms: each button shows masterlist or masterlist2,
''' calls connsel.privmasterlis, then closes this selector, and the Load handler does nothing.
''' </summary>
Public Class selectmasterlist

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        masterlist.Show()
        connsel.privmasterlis()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        masterlist2.Show()
        connsel.privmasterlis()
        Me.Close()
    End Sub

    Private Sub selectsummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
