<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ClockTests

    <Fact>
    Public Sub ClocksShowTheCurrentTime()
        Using f As New pragotron.Form1()
            f.Show()
            Dim koniec = DateTime.Now.AddSeconds(3)
            ' Pumps messages for up to three seconds until the first Tick replaces the design-time
            ' text.
            Do While f.time.Text = "00:00:00" AndAlso DateTime.Now < koniec
                Application.DoEvents()
            Loop
            Dim teraz = DateTime.Now
            ' The shown second must fall within two seconds before now.
            Assert.InRange(DateTime.ParseExact(f.time.Text, "HH:mm:ss", Nothing), teraz.AddSeconds(-2), teraz)
            Assert.Equal(f.time.Text, f.time2.Text)
        End Using
    End Sub

End Class
