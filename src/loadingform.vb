Public Class loadingform

    ''' <summary>
    ''' Runs once: the job named by Label4 ("leaders": databybrgy's leaders chain), then closes.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        If Label4.Text = "leaders" Then
            databybrgy.alvarpco()
        End If
        Me.Close()
    End Sub
End Class
