''' <summary>
''' Exercises the menu items: editing and saving the station name, hiding and showing, both closing
''' items, and the help and about boxes.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub StationNameIsShownAndLockedAgain()
        Using f = ShownForm()
            f.ZmieńToolStripMenuItem.PerformClick()
            Assert.True(f.stc.Enabled)
            f.stc.Text = "Kraków Główny"
            f.ZapiszToolStripMenuItem.PerformClick()
            Assert.Equal("Kraków Główny", f.stacja.Text)
            Assert.False(f.stc.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub HideThenShowFromTheTray()
        Using f = ShownForm()
            f.UkryjPragotronToolStripMenuItem.PerformClick()
            Assert.False(f.Visible)
            f.PokażPragotronToolStripMenuItem.PerformClick()
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EndAndTrayCloseCloseTheFormAndItsComponents()
        ' The form is not in Using, since both items close and dispose it; prg's Disposed event
        ' shows that its components went with it.
        For Each item As Func(Of pragotron.Form1, ToolStripMenuItem) In {Function(x As pragotron.Form1) x.koniec, Function(x As pragotron.Form1) x.zamknij}
            Dim f = ShownForm()
            Dim trayDisposed = False
            AddHandler f.prg.Disposed, Sub() trayDisposed = True
            item(f).PerformClick()
            Assert.True(f.IsDisposed)
            Assert.False(f.czas.Enabled)
            Assert.True(trayDisposed)
        Next
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowTheirBoxes()
        Using f = ShownForm()
            Dim help = CloseMessageBox(Sub() f.PomocToolStripMenuItem1.PerformClick())
            Assert.StartsWith("Pomoc|", help)
            Assert.Contains("Wyświetl poc.", help)
            Dim about = CloseMessageBox(Sub() f.info.PerformClick())
            ' Built the same way as info_Click builds it, from the assembly version.
            Assert.Equal("O programie|" & f.Text & " " & GetType(pragotron.Form1).Assembly.GetName().Version.ToString(), about)
        End Using
    End Sub

End Class
