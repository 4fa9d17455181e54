''' <summary>
''' Runs a station display form. A timer refreshes two clock labels each second. Timetable inputs
''' are written into a board of text boxes, one row per position, and rows can be read back into the
''' inputs. A train's row, or a train typed in by hand, is copied into the announcement fields, from
''' which announcement sentences are built. The kolumny array fixes the column order that wysw, wyw
''' and g_wyb share, and Pozycja turns the checked position button into a row number. On the
''' announcement side, the option group GroupBox11 is enabled only after g_wyb picks a row or g_potw
''' confirms typed fields.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Interval is in milliseconds, so the labels change once a second; until the first Tick
        ' they keep their design-time text.
        czas.Interval = 1000
        czas.Start()
    End Sub

    Private Sub czas_Tick(sender As Object, e As EventArgs) Handles czas.Tick
        ' time2 copies time instead of reading the clock again, so the two labels always agree;
        ' "HH" is the 24-hour hour, e.g. 21:07:03.
        time.Text = DateTime.Now.ToString("HH:mm:ss")
        time2.Text = time.Text
    End Sub

    Private Sub ZmieńToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZmieńToolStripMenuItem.Click
        ' stc is editable only between this item and Zapisz, which locks it again.
        stc.Enabled = True
        stc.Focus()
    End Sub

    Private Sub ZapiszToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZapiszToolStripMenuItem.Click
        ' stacja changes only here, so text typed into stc without Zapisz never reaches it.
        stacja.Text = stc.Text
        stc.Enabled = False
    End Sub

    Private Sub UkryjPragotronToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UkryjPragotronToolStripMenuItem.Click
        ' Hide keeps the form and its timer alive; the Pokaż item brings it back with Show.
        Me.Hide()
    End Sub

    Private Sub PokażPragotronToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PokażPragotronToolStripMenuItem.Click
        Me.Show()
    End Sub

    Private Sub koniec_Click(sender As Object, e As EventArgs) Handles koniec.Click, zamknij.Click
        ' Both koniec and zamknij end here; closing a shown modeless form also disposes it, which
        ' is how the tests see czas stop and prg disposed.
        Me.Close()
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

    ' The board's columns in tab page prz: a row's text boxes are named column & row number (n1 ... pl10).
    Private ReadOnly kolumny() As String = {"n", "v", "c", "r", "ph", "pm", "o", "oh", "om", "t", "pl"}

    ' The number of the checked radio button prefix & 1 ... prefix & 10 in panel, or 0 with the message box komunikat.
    Private Function Pozycja(panel As Panel, prefix As String, komunikat As String) As Integer
        ' Every name prefix & 1 to prefix & 10 must be a direct child of panel; the first checked
        ' button wins.
        For i = 1 To 10
            If CType(panel.Controls(prefix & i), RadioButton).Checked Then Return i
        Next
        ' Reached when no numbered button is checked, e.g. after czysc checks zero_rj; every
        ' caller treats 0 as "do nothing".
        MessageBox.Show(komunikat)
        Return 0
    End Function

    ' The minutes N of a delay "N min", or Nothing for any other delay.
    Private Function Minuty(opoznienie As String) As String
        ' "15 min" gives "15"; "Więcej niż 300 min" ends with " min", but "Więcej niż 300" is not
        ' numeric, so it gives Nothing; "" gives Nothing.
        If Not opoznienie.EndsWith(" min") Then Return Nothing
        Dim n = opoznienie.Substring(0, opoznienie.Length - 4)
        Return If(IsNumeric(n), n, Nothing)
    End Function

    Private Function Opoznienie() As String
        ' Typed text wins whenever oi is checked, whatever opm holds; a zero opm yields "", so the
        ' board shows no delay rather than "0 min".
        If oi.Checked Then Return opi.Text
        If opm.Value > 0 Then Return opm.Value & " min"
        Return ""
    End Function

    Private Sub om_CheckedChanged(sender As Object, e As EventArgs) Handles om.CheckedChanged, oi.CheckedChanged
        ' Only the input that matches the checked delay kind stays editable.
        opm.Enabled = om.Checked
        opi.Enabled = oi.Checked
    End Sub

    Private Sub pocz_CheckedChanged(sender As Object, e As EventArgs) Handles pocz.CheckedChanged, kon.CheckedChanged
        ' pocz locks the arrival inputs and kon the departure inputs; the two are independent, so
        ' both can be checked at once.
        ph.Enabled = Not pocz.Checked
        pm.Enabled = Not pocz.Checked
        oh.Enabled = Not kon.Checked
        omi.Enabled = Not kon.Checked
    End Sub

    Private Sub wysw_Click(sender As Object, e As EventArgs) Handles wysw.Click
        Dim i = Pozycja(Panel1, "p", "Wybierz pozycję.")
        If i = 0 Then Return
        ' The order must match kolumny: indexes 4 and 5 are the arrival, 6 the delay text, 7 and 8
        ' the departure.
        Dim wartosci() As String = {un.Text, pos.Text, cel.Text, ur.Text, ph.Text, pm.Text, Opoznienie(), oh.Text, omi.Text, tor.Text, peron.Text}
        If pocz.Checked Then
            ' A starting train gets the text of phz and pmz instead of an arrival; wyw later
            ' compares against that text to recognise it.
            wartosci(4) = phz.Text
            wartosci(5) = pmz.Text
        End If
        If kon.Checked Then
            wartosci(7) = ohz.Text
            wartosci(8) = omz.Text
        End If
        For k = 0 To kolumny.Length - 1
            ' Each value goes to the box named column & row, e.g. "ph" & 3 is ph3.
            prz.Controls(kolumny(k) & i).Text = wartosci(k)
        Next
    End Sub

    Private Sub wop_Click(sender As Object, e As EventArgs) Handles wop.Click
        Dim i = Pozycja(Panel1, "p", "Wybierz pozycję.")
        ' Only the o cell is rewritten, so edited inputs other than the delay do not reach the
        ' row.
        If i > 0 Then prz.Controls("o" & i).Text = Opoznienie()
    End Sub

    Private Sub del_Click(sender As Object, e As EventArgs) Handles del.Click
        Dim i = Pozycja(Panel1, "p", "Wybierz pozycję.")
        If i = 0 Then Return
        For Each kolumna In kolumny
            prz.Controls(kolumna & i).Text = ""
        Next
    End Sub

    Private Sub wyw_Click(sender As Object, e As EventArgs) Handles wyw.Click
        Dim i = Pozycja(Panel1, "p", "Wybierz pozycję.")
        If i = 0 Then Return
        ' Nothing at index 6 skips the delay column, which is parsed below instead of copied.
        Dim pola() As Control = {un, pos, cel, ur, ph, pm, Nothing, oh, omi, tor, peron}
        For k = 0 To kolumny.Length - 1
            If pola(k) IsNot Nothing Then pola(k).Text = prz.Controls(kolumny(k) & i).Text
        Next
        ' Only the hour is compared with the placeholder wysw wrote; setting pocz also fires
        ' pocz_CheckedChanged, which locks ph and pm.
        pocz.Checked = (ph.Text = phz.Text)
        If pocz.Checked Then
            ph.Text = ""
            pm.Text = ""
        End If
        kon.Checked = (oh.Text = ohz.Text)
        If kon.Checked Then
            oh.Text = ""
            omi.Text = ""
        End If
        Dim d = prz.Controls("o" & i).Text
        ' An empty cell maps to "0", so om is chosen with value 0; "15 min" gives 15; "320 min" is
        ' numeric but outside the opm range, and "Odwołany" gives Nothing, so both go to opi as
        ' text.
        Dim n = If(d = "", "0", Minuty(d))
        ' The range check is needed because setting a NumericUpDown Value outside Minimum..Maximum
        ' throws ArgumentOutOfRangeException.
        If n IsNot Nothing AndAlso CDec(n) >= opm.Minimum AndAlso CDec(n) <= opm.Maximum Then
            om.Checked = True
            opm.Value = CDec(n)
        Else
            ' On this path opm keeps whatever value it had before.
            oi.Checked = True
            opi.Text = d
        End If
    End Sub

    Private Sub czysc_Click(sender As Object, e As EventArgs) Handles czysc.Click
        For Each pole As Control In New Control() {ur, un, pos, cel, ph, pm, opi, oh, omi, tor, peron}
            pole.Text = ""
        Next
        opm.Value = 0
        om.Checked = True
        pocz.Checked = False
        kon.Checked = False
        ' zero_rj unchecks the position buttons, so the next wysw, wop, del or wyw shows the
        ' message until a row is chosen again.
        zero_rj.Checked = True
    End Sub

    ' The full names of the kinds of train, shown in przew.
    Private ReadOnly rodzaje As New Dictionary(Of String, String) From {
        {"R", "Regio"}, {"IR", "InterRegio"}, {"Os.", "osobowy"}, {"Posp.", "pospieszny"}, {"Przysp.", "przyspieszony"},
        {"TLK", "Twoje Linie Kolejowe"}, {"IC", "InterCity"}, {"Ex", "Express"}, {"EIC", "Express InterCity"}, {"EC", "EuroCity"},
        {"EN", "EuroNight"}, {"EIP", "Express InterCity Premium"}, {"Dodatkowy", "dodatkowy"}, {"Nadzwyczajny", "nadzwyczajny"},
        {"Kolonijny", "kolonijny"}, {"Turystyczny", "turystyczny"}, {"KD", "Kolei Dolnośląskich"}, {"KS", "Kolei Śląskich"},
        {"KW", "Kolei Wielkopolskich"}, {"KM", "Kolei Mazowieckich"}, {"ŁKA", "Łódzkiej Kolei Aglomeracyjnej"},
        {"KML", "Kolei Małopolskich"}, {"SKM", "Szybkiej Kolei Miejskiej"}}

    ' The chosen train's fields, in the order of the board's columns.
    Private Function PolaPociagu() As Control()
        ' g_wyb copies by index, so this order must match kolumny; g_sp receives the o column, the
        ' delay.
        Return New Control() {g_n, g_p, g_cel, g_r, g_ph, g_pm, g_sp, g_oh, g_om, g_t, g_pe}
    End Function

    Private Sub g_wyb_Click(sender As Object, e As EventArgs) Handles g_wyb.Click
        ' With pgr checked the fields are unlocked for typing, and GroupBox11 waits for g_potw.
        If pgr.Checked Then
            For Each pole In PolaPociagu()
                pole.Enabled = True
            Next
            g_potw.Enabled = True
            Return
        End If
        Dim i = Pozycja(Panel4, "pg", "Wybierz pociąg.")
        If i = 0 Then Return
        Dim pola = PolaPociagu()
        For k = 0 To kolumny.Length - 1
            ' Fields filled from the board stay locked; only their text changes.
            pola(k).Text = prz.Controls(kolumny(k) & i).Text
        Next
        GroupBox11.Enabled = True
    End Sub

    Private Sub g_potw_Click(sender As Object, e As EventArgs) Handles g_potw.Click
        For Each pole In PolaPociagu()
            ' Locking the typed fields here means both paths end the same way: fields locked and
            ' GroupBox11 enabled.
            pole.Enabled = False
        Next
        g_potw.Enabled = False
        GroupBox11.Enabled = True
    End Sub

    Private Sub g_r_TextChanged(sender As Object, e As EventArgs) Handles g_r.TextChanged
        ' Lookup is exact and case-sensitive, so "ic", "XYZ" or "" leave przew empty, and Naglowek
        ' then leaves out the kind.
        przew.Text = If(rodzaje.ContainsKey(g_r.Text), rodzaje(g_r.Text), "")
    End Sub

    Private Sub g_clr_Click(sender As Object, e As EventArgs) Handles g_clr.Click
        For Each pole In PolaPociagu()
            pole.Text = ""
            pole.Enabled = False
        Next
        przew.Text = ""
        g_name.Text = ""
        ' Everything is locked again and zero_gr is checked, so a new train must be chosen before
        ' generating.
        g_potw.Enabled = False
        GroupBox11.Enabled = False
        zero_gr.Checked = True
    End Sub

    ' The head of every announcement: the parts whose fields are empty are left out.
    Private Function Naglowek() As String
        Dim tekst = "Pociąg"
        If przew.Text <> "" Then tekst &= " " & przew.Text
        ' The name opens with „ and closes with ChrW(&H201D); e.g. only g_cel set gives "Pociąg do
        ' stacji " & g_cel.Text.
        If g_name.Text <> "" Then tekst &= " „" & g_name.Text & ChrW(&H201D)
        If g_p.Text <> "" Then tekst &= " ze stacji " & g_p.Text
        If g_cel.Text <> "" Then tekst &= " do stacji " & g_cel.Text
        Return tekst
    End Function

    Private Sub g_gen_op_Click(sender As Object, e As EventArgs) Handles g_gen_op.Click
        Dim wyjatkowo = If(g_wyj.Checked, " wyjątkowo", "")
        Dim tekst As String
        ' g_prz is checked first, then g_odj; g_stop and g_rdy share the "stoi" wording, and g_rdy
        ' adds its sentence below.
        If g_prz.Checked Then
            tekst = " przyjedzie" & wyjatkowo & " na tor "
        ElseIf g_odj.Checked Then
            tekst = " odjedzie" & wyjatkowo & " z toru "
        ElseIf g_stop.Checked OrElse g_rdy.Checked Then
            tekst = " stoi" & wyjatkowo & " na torze "
        Else
            MessageBox.Show("Zaznacz informację o pociągu.")
            Return
        End If
        tekst = Naglowek() & tekst & g_t.Text & " przy peronie " & g_pe.Text & "."
        If g_rdy.Checked Then tekst &= " Pociąg jest gotowy do odjazdu."
        If g_end.Checked Then
            tekst &= " Pociąg kończy bieg."
        ElseIf g_oh.Text <> "" AndAlso g_oh.Text <> ohz.Text Then
            tekst &= " Planowy odjazd pociągu o godzinie " & g_oh.Text & ":" & g_om.Text & "."
        End If
        ' Extras always follow in this fixed order, whatever order their boxes were checked in.
        If g_pk.Checked Then tekst &= " Przesyłki konduktorskie przyjmuje kierownik pociągu w wagonie nr " & g_pkw.Text & "."
        If g_wzp.Checked Then tekst &= " Wagony " & g_wzpn.Text & " zatrzymają się poza peronem."
        If g_rez.Checked Then tekst &= " W pociągu obowiązuje rezerwacja miejsc."
        If g_nzs.Checked Then tekst &= " Pociąg nie zatrzymuje się na wszystkich stacjach."
        If g_wagnum.Checked Then
            Dim wagony() As TextBox = {g_wag1k, g_wagon2k, g_wagrest, g_waglez, g_wagsyp}
            Dim opisy() As Label = {Label78, Label79, Label80, Label81, Label82}
            For k = 0 To wagony.Length - 1
                ' Each box is paired by index with the label whose text prefixes it; empty boxes
                ' are left out.
                If wagony(k).Text <> "" Then tekst &= " " & opisy(k).Text & " " & wagony(k).Text & "."
            Next
        End If
        ' Paths that return early above leave the previous g_op text untouched.
        g_op.Text = tekst
    End Sub

    Private Sub g_clr_op_Click(sender As Object, e As EventArgs) Handles g_clr_op.Click
        g_op.Clear()
    End Sub

    Private Sub g_op_gen_Click(sender As Object, e As EventArgs) Handles g_op_gen.Click
        Dim planowy, czasownik As String
        If g_op_prz.Checked Then
            planowy = "planowy przyjazd o godzinie " & g_ph.Text & ":" & g_pm.Text
            czasownik = "przyjedzie"
        ElseIf g_op_odj.Checked Then
            planowy = "planowy odjazd o godzinie " & g_oh.Text & ":" & g_om.Text
            czasownik = "odjedzie"
        Else
            MessageBox.Show("Zaznacz, czy pociąg przyjeżdża, czy odjeżdża.")
            Return
        End If
        Dim d = g_sp.Text
        ' An empty g_sp means the chosen train has no delay, so no text is written.
        If d = "" Then
            MessageBox.Show("Wybrany pociąg nie jest opóźniony.")
            Return
        End If
        Dim tekst = Naglowek() & ", " & planowy & ", "
        Dim n = Minuty(d)
        ' A number of minutes takes the zw, zm or plain wording; non-numeric delays fall through
        ' to the fixed phrases, and any other text is quoted after a colon, e.g. "z opóźnieniem:
        ' około godziny."
        If n IsNot Nothing Then
            If g_op_zw.Checked Then
                tekst &= "opóźnienie zwiększyło się i wynosi około " & n & " minut."
            ElseIf g_op_zm.Checked Then
                tekst &= "opóźnienie zmniejszyło się i wynosi około " & n & " minut."
            Else
                tekst &= czasownik & " z opóźnieniem około " & n & " minut."
            End If
            tekst &= " Opóźnienie może ulec zmianie."
        Else
            Select Case d
                Case "Więcej niż 300 min"
                    tekst &= czasownik & " z opóźnieniem ponad 300 minut. Opóźnienie może ulec zmianie."
                Case "Nieokreślone"
                    tekst &= "jest opóźniony. Czas opóźnienia jest nieokreślony."
                Case "Odwołany"
                    tekst &= "został odwołany."
                Case "Zm. trasa"
                    tekst &= "kursuje zmienioną trasą."
                Case "Kom. zastępcza"
                    tekst &= "został zastąpiony zastępczą komunikacją autobusową."
                    ' The bus sentence needs a stop; if none of the three buttons is checked,
                    ' autobus stays "" and the sentence reads "Autobus odjedzie z …".
                    If g_bus_st.Text <> "" Then
                        Dim autobus = ""
                        If g_irb.Checked Then
                            ' g_irb and g_icb supply their own caption, while g_inn uses the typed
                            ' g_in_wiad text.
                            autobus = " " & g_irb.Text
                        ElseIf g_icb.Checked Then
                            autobus = " " & g_icb.Text
                        ElseIf g_inn.Checked Then
                            autobus = " " & g_in_wiad.Text
                        End If
                        tekst &= " Autobus" & autobus & " odjedzie z " & g_bus_st.Text & "."
                    End If
                Case Else
                    tekst &= czasownik & " z opóźnieniem: " & d & "."
            End Select
        End If
        ' Every path that gets this far ends with the apology.
        g_zap_op.Text = tekst & " Za utrudnienia przepraszamy."
    End Sub

    Private Sub g_op_clr_Click(sender As Object, e As EventArgs) Handles g_op_clr.Click
        g_zap_op.Clear()
    End Sub

End Class
