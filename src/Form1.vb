Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        czas.Interval = 1000
        czas.Start()
    End Sub

    Private Sub czas_Tick(sender As Object, e As EventArgs) Handles czas.Tick
        time.Text = DateTime.Now.ToString("HH:mm:ss")
        time2.Text = time.Text
    End Sub

    Private Sub ZmieńToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZmieńToolStripMenuItem.Click
        stc.Enabled = True
        stc.Focus()
    End Sub

    Private Sub ZapiszToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZapiszToolStripMenuItem.Click
        stacja.Text = stc.Text
        stc.Enabled = False
    End Sub

    Private Sub UkryjPragotronToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UkryjPragotronToolStripMenuItem.Click
        Me.Hide()
    End Sub

    Private Sub PokażPragotronToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PokażPragotronToolStripMenuItem.Click
        Me.Show()
    End Sub

    Private Sub koniec_Click(sender As Object, e As EventArgs) Handles koniec.Click, close.Click
        MyBase.Close()
    End Sub

    Private Sub PomocToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PomocToolStripMenuItem1.Click
        MessageBox.Show("Rozkład jazdy: wpisz dane pociągu w polach ""Wprowadzanie pociągów"", wybierz pozycję i kliknij ""Wyświetl poc."". " &
            """Wyśw. opóź."" zmienia tylko opóźnienie, ""Usuń poc."" usuwa pociąg z tablicy, ""Wywołaj poc."" wczytuje go z powrotem do pól, " &
            "a ""Wyczyść pola"" czyści pola." & vbCrLf & vbCrLf &
            "Zapowiedzi pociągów: wybierz pozycję z rozkładu i kliknij ""Wybierz"" (albo zaznacz ""Wprowadź ręcznie"", wpisz dane i kliknij ""Potwierdź""), " &
            "zaznacz informacje o pociągu i kliknij ""Generuj zapowiedź"".", "Pomoc")
    End Sub

    Private Sub info_Click(sender As Object, e As EventArgs) Handles info.Click
        MessageBox.Show(Me.Text & " " & My.Application.Info.Version.ToString(), "O programie")
    End Sub

End Class
