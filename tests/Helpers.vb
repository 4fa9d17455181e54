Module Helpers

    ' A shown Form1, as the program starts it.
    Function ShownForm() As pragotron.Form1
        Dim f As New pragotron.Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Runs the click, closes the message box it opens and returns "title|text" of the box, or Nothing when none opened.
    Function CloseMessageBox(click As Action) As String
        Dim box As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is pragotron.Form1 Then Continue For
                    timer.Stop()
                    box = f.Text & "|" & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                    f.Close()
                    Exit For
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return box
    End Function

    ' The train that TypeTrain shows on the board, column by column.
    Public Const Shown As String = "3510|Kraków Główny|Gdynia Główna|IC|10|05|15 min|10|12|4|2"

    ' Types a train into the timetable inputs, at position 3.
    Sub TypeTrain(f As pragotron.Form1)
        f.ur.Text = "IC"
        f.un.Text = "3510"
        f.pos.Text = "Kraków Główny"
        f.cel.Text = "Gdynia Główna"
        f.ph.Text = "10"
        f.pm.Text = "05"
        f.opm.Value = 15
        f.oh.Text = "10"
        f.omi.Text = "12"
        f.tor.Text = "4"
        f.peron.Text = "2"
        f.p3.Checked = True
    End Sub

    Function Row(f As pragotron.Form1, i As Integer) As String
        Return String.Join("|", From k In {"n", "v", "c", "r", "ph", "pm", "o", "oh", "om", "t", "pl"} Select f.prz.Controls(k & i).Text)
    End Function

    ' The chosen train's fields on the tab "Zapowiedzi pociągów", in the order of the board's columns.
    Function Chosen(f As pragotron.Form1) As String
        Return String.Join("|", From c As Control In New Control() {f.g_n, f.g_p, f.g_cel, f.g_r, f.g_ph, f.g_pm, f.g_sp, f.g_oh, f.g_om, f.g_t, f.g_pe} Select c.Text)
    End Function

    ' Shows the typed train on the board and chooses it there for the announcements, as a user does.
    Sub ChooseFromBoard(f As pragotron.Form1)
        TypeTrain(f)
        f.wysw.PerformClick()
        f.TabControl1.SelectedTab = f.mgf
        f.pg3.Checked = True
        f.g_wyb.PerformClick()
    End Sub

End Module
