Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        czas.Interval = 1000
        czas.Start()
    End Sub

    Private Sub czas_Tick(sender As Object, e As EventArgs) Handles czas.Tick
        time.Text = DateTime.Now.ToString("HH:mm:ss")
        time2.Text = time.Text
    End Sub

End Class
