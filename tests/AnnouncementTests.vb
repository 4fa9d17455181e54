''' <summary>
''' Tests the announcement tab. Each test shows a form, puts the typed train on board row 3, chooses
''' it, names it and opens one inner tab. It then clicks a generate button and compares the
''' resulting text. Head is what Naglowek yields for that train, and Arrivals and Delay each run one
''' generation and read its result box. One form serves several assertions, so radio choices carry
''' over from one click to the next.
''' </summary>
Public Class AnnouncementTests

    ''' <summary>
    ''' The heading for the train that TypeTrain enters: kind IC maps to its full name, with the
    ''' name set by NamedTrainOnTab.
    ''' </summary>
    Private Const Head As String = "Pociąg InterCity „Chrobry" & ChrW(&H201D) & " ze stacji Kraków Główny do stacji Gdynia Główna"
    Private Const Sorry As String = " Za utrudnienia przepraszamy."

    ' The train of TypeTrain, chosen from the board and named, with the given inner tab shown.
    Private Shared Function NamedTrainOnTab(tab As Func(Of pragotron.Form1, TabPage)) As pragotron.Form1
        Dim f = ShownForm()
        ChooseFromBoard(f)
        f.g_name.Text = "Chrobry"
        ' Selecting the inner tab makes its buttons visible; Button.PerformClick raises Click only
        ' when the button can be selected.
        f.gen_zapow.SelectedTab = tab(f)
        Return f
    End Function

    Private Shared Function Arrivals(f As pragotron.Form1) As String
        f.g_gen_op.PerformClick()
        Return f.g_op.Text
    End Function

    Private Shared Function Delay(f As pragotron.Form1, d As String) As String
        ' g_sp is set directly, bypassing the board, so any delay text can be tried.
        f.g_sp.Text = d
        f.g_op_gen.PerformClick()
        Return f.g_zap_op.Text
    End Function

    <Fact>
    Public Sub ArrivalAnnouncementIsWrittenAndCleared()
        Using f = NamedTrainOnTab(Function(x) x.gtab1)
            f.g_prz.Checked = True
            ' The departure 10:12 from TypeTrain is added because g_end is unchecked and g_oh
            ' holds a real hour.
            Assert.Equal(Head & " przyjedzie na tor 4 przy peronie 2. Planowy odjazd pociągu o godzinie 10:12.", Arrivals(f))
            f.g_clr_op.PerformClick()
            Assert.Equal("", f.g_op.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DelayAnnouncementIsWrittenAndCleared()
        Using f = NamedTrainOnTab(Function(x) x.TabPage4)
            f.g_op_prz.Checked = True
            f.g_op_gen.PerformClick()
            ' "15 min" came from the board through g_sp; neither g_op_zw nor g_op_zm is checked,
            ' so the plain wording with przyjedzie is used.
            Assert.Equal(Head & ", planowy przyjazd o godzinie 10:05, przyjedzie z opóźnieniem około 15 minut. Opóźnienie może ulec zmianie." & Sorry, f.g_zap_op.Text)
            f.g_op_clr.PerformClick()
            Assert.Equal("", f.g_zap_op.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HeadLeavesOutEmptyParts()
        Using f = NamedTrainOnTab(Function(x) x.gtab1)
            f.g_prz.Checked = True
            ' Emptying g_r also empties przew through g_r_TextChanged, which removes the kind from
            ' the heading.
            f.g_r.Text = ""
            f.g_name.Text = ""
            f.g_p.Text = ""
            Assert.StartsWith("Pociąg do stacji Gdynia Główna przyjedzie", Arrivals(f))
            f.g_cel.Text = ""
            Assert.StartsWith("Pociąg przyjedzie", Arrivals(f))
        End Using
    End Sub

    <Fact>
    Public Sub FourKindsOfInformationAndWyjatkowo()
        Using f = NamedTrainOnTab(Function(x) x.gtab1)
            f.g_end.Checked = True
            ' The four information buttons form one group, so checking each unchecks the one
            ' before; g_end stays checked throughout.
            For Each wyjatkowo In {False, True}
                f.g_wyj.Checked = wyjatkowo
                Dim w = If(wyjatkowo, " wyjątkowo", "")
                f.g_prz.Checked = True
                Assert.Equal(Head & " przyjedzie" & w & " na tor 4 przy peronie 2. Pociąg kończy bieg.", Arrivals(f))
                f.g_odj.Checked = True
                Assert.Equal(Head & " odjedzie" & w & " z toru 4 przy peronie 2. Pociąg kończy bieg.", Arrivals(f))
                f.g_stop.Checked = True
                Assert.Equal(Head & " stoi" & w & " na torze 4 przy peronie 2. Pociąg kończy bieg.", Arrivals(f))
                f.g_rdy.Checked = True
                Assert.Equal(Head & " stoi" & w & " na torze 4 przy peronie 2. Pociąg jest gotowy do odjazdu. Pociąg kończy bieg.", Arrivals(f))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EndOfRunOrPlannedDeparture()
        Using f = NamedTrainOnTab(Function(x) x.gtab1)
            f.g_odj.Checked = True
            Assert.EndsWith("peronie 2. Planowy odjazd pociągu o godzinie 10:12.", Arrivals(f))
            f.g_end.Checked = True
            Assert.EndsWith("peronie 2. Pociąg kończy bieg.", Arrivals(f))
            f.g_end.Checked = False
            ' The dash that wysw writes for an ending train counts the same as an empty hour: no
            ' planned time is added.
            For Each departure In {"-", ""}
                f.g_oh.Text = departure
                Assert.EndsWith("peronie 2.", Arrivals(f))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExtrasAndWagonNumbers()
        Using f = NamedTrainOnTab(Function(x) x.gtab1)
            f.g_odj.Checked = True
            f.g_end.Checked = True
            f.g_pk.Checked = True
            f.g_pkw.Text = "5"
            f.g_wzp.Checked = True
            f.g_wzpn.Text = "1-3"
            f.g_rez.Checked = True
            f.g_nzs.Checked = True
            f.g_wag1k.Text = "1, 2"
            f.g_wagrest.Text = "5"
            f.g_wagsyp.Text = "9"
            Dim extras = " Pociąg kończy bieg. Przesyłki konduktorskie przyjmuje kierownik pociągu w wagonie nr 5. Wagony 1-3 zatrzymają się poza peronem." &
                " W pociągu obowiązuje rezerwacja miejsc. Pociąg nie zatrzymuje się na wszystkich stacjach."
            Assert.EndsWith(extras, Arrivals(f))
            f.g_wagnum.Checked = True
            ' g_wagon2k and g_waglez stay empty, so only three wagon sentences appear, each
            ' prefixed by its label's text.
            Assert.EndsWith(extras & " Wagony 1. klasy: 1, 2. Wagon restauracyjny: 5. Wagony sypialne: 9.", Arrivals(f))
        End Using
    End Sub

    <Fact>
    Public Sub EachKindOfDelay()
        Using f = NamedTrainOnTab(Function(x) x.TabPage4)
            f.g_op_odj.Checked = True
            Dim start = Head & ", planowy odjazd o godzinie 10:12, "
            Assert.Equal(start & "odjedzie z opóźnieniem około 20 minut. Opóźnienie może ulec zmianie." & Sorry, Delay(f, "20 min"))
            f.g_op_zw.Checked = True
            Assert.Equal(start & "opóźnienie zwiększyło się i wynosi około 20 minut. Opóźnienie może ulec zmianie." & Sorry, Delay(f, "20 min"))
            f.g_op_zm.Checked = True
            Assert.Equal(start & "opóźnienie zmniejszyło się i wynosi około 20 minut. Opóźnienie może ulec zmianie." & Sorry, Delay(f, "20 min"))
            ' g_op_zm is still checked, but a non-numeric delay takes the Select Case path, which
            ' ignores it.
            Assert.Equal(start & "odjedzie z opóźnieniem ponad 300 minut. Opóźnienie może ulec zmianie." & Sorry, Delay(f, "Więcej niż 300 min"))
            Assert.Equal(start & "jest opóźniony. Czas opóźnienia jest nieokreślony." & Sorry, Delay(f, "Nieokreślone"))
            Assert.Equal(start & "został odwołany." & Sorry, Delay(f, "Odwołany"))
            Assert.Equal(start & "kursuje zmienioną trasą." & Sorry, Delay(f, "Zm. trasa"))
            ' Text that matches no case is quoted after a colon.
            Assert.Equal(start & "odjedzie z opóźnieniem: około godziny." & Sorry, Delay(f, "około godziny"))
        End Using
    End Sub

    <Fact>
    Public Sub ReplacementBusKinds()
        Using f = NamedTrainOnTab(Function(x) x.TabPage4)
            f.g_op_prz.Checked = True
            Dim start = Head & ", planowy przyjazd o godzinie 10:05, został zastąpiony zastępczą komunikacją autobusową."
            ' With g_bus_st empty there is no bus sentence.
            Assert.Equal(start & Sorry, Delay(f, "Kom. zastępcza"))
            f.g_bus_st.Text = "dworca autobusowego"
            f.g_in_wiad.Text = "Arriva"
            ' None of the bus buttons is checked yet, so g_in_wiad is ignored.
            Assert.Equal(start & " Autobus odjedzie z dworca autobusowego." & Sorry, Delay(f, "Kom. zastępcza"))
            ' Each entry is "button name|expected words"; g_pomin_rd is none of the three, so it
            ' adds nothing.
            For Each bus In {"g_irb| Interregio Bus", "g_icb| Intercity Bus", "g_inn| Arriva", "g_pomin_rd|"}
                CType(f.GroupBox6.Controls(bus.Split("|"c)(0)), RadioButton).Checked = True
                Assert.Equal(start & " Autobus" & bus.Split("|"c)(1) & " odjedzie z dworca autobusowego." & Sorry, Delay(f, "Kom. zastępcza"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MissingChoicesShowTheirMessagesAndLeaveTheText()
        Using f = NamedTrainOnTab(Function(x) x.gtab1)
            f.g_op.Text = "poprzednia"
            ' The empty title comes before the bar; the unchanged text proves the method returned
            ' early.
            Assert.Equal("|Zaznacz informację o pociągu.", CloseMessageBox(Sub() f.g_gen_op.PerformClick()))
            Assert.Equal("poprzednia", f.g_op.Text)
            f.gen_zapow.SelectedTab = f.TabPage4
            f.g_zap_op.Text = "poprzednia"
            Assert.Equal("|Zaznacz, czy pociąg przyjeżdża, czy odjeżdża.", CloseMessageBox(Sub() f.g_op_gen.PerformClick()))
            f.g_op_odj.Checked = True
            f.g_sp.Text = ""
            ' After a direction is chosen, an empty g_sp is the next check to fail.
            Assert.Equal("|Wybrany pociąg nie jest opóźniony.", CloseMessageBox(Sub() f.g_op_gen.PerformClick()))
            Assert.Equal("poprzednia", f.g_zap_op.Text)
        End Using
    End Sub

End Class
