''' <summary>
''' Checks how a train reaches the announcement fields: from a board row or typed in and confirmed.
''' Also covers clearing, the kind lookup and the no-choice message. Chosen joins the 11 fields in
''' board order.
''' </summary>
Public Class ChoiceTests

    <Fact>
    Public Sub TrainFromTheBoardReachesTheChosenFields()
        Using f = ShownForm()
            ChooseFromBoard(f)
            ' The fields receive the board row unchanged, including "15 min" in g_sp.
            Assert.Equal(Shown, Chosen(f))
            Assert.Equal("InterCity", f.przew.Text)
            Assert.True(f.GroupBox11.Enabled)
            Assert.False(f.g_n.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TypedTrainIsConfirmed()
        Using f = ShownForm()
            f.TabControl1.SelectedTab = f.mgf
            f.pgr.Checked = True
            f.g_wyb.PerformClick()
            Assert.True(f.g_n.Enabled AndAlso f.g_pe.Enabled AndAlso f.g_potw.Enabled)
            Assert.False(f.GroupBox11.Enabled)
            f.g_n.Text = "1234"
            f.g_r.Text = "TLK"
            f.g_potw.PerformClick()
            Assert.False(f.g_n.Enabled OrElse f.g_pe.Enabled OrElse f.g_potw.Enabled)
            Assert.True(f.GroupBox11.Enabled)
            Assert.Equal("1234|||TLK|||||||", Chosen(f))
            Assert.Equal("Twoje Linie Kolejowe", f.przew.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesAndLocksTheChoice()
        Using f = ShownForm()
            f.TabControl1.SelectedTab = f.mgf
            f.pgr.Checked = True
            f.g_wyb.PerformClick()
            f.g_n.Text = "1234"
            f.g_r.Text = "IC"
            f.g_name.Text = "Chrobry"
            f.GroupBox11.Enabled = True
            f.g_clr.PerformClick()
            Assert.Equal("||||||||||", Chosen(f))
            Assert.Equal("", f.przew.Text & f.g_name.Text)
            Assert.False(f.g_n.Enabled OrElse f.g_pe.Enabled OrElse f.g_potw.Enabled OrElse f.GroupBox11.Enabled)
            Assert.True(f.zero_gr.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub FullNameOfTheKind()
        Using f = ShownForm()
            ' "XYZ" and "" are not keys, so przew ends up empty.
            For Each kind In {"EIP|Express InterCity Premium", "ŁKA|Łódzkiej Kolei Aglomeracyjnej", "XYZ|", "|"}
                f.g_r.Text = kind.Split("|"c)(0)
                Assert.Equal(kind.Split("|"c)(1), f.przew.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NoTrainChosenShowsTheMessageAndChangesNothing()
        Using f = ShownForm()
            TypeTrain(f)
            f.wysw.PerformClick()
            f.TabControl1.SelectedTab = f.mgf
            ' Row 3 is filled, but no pg button is checked, so Pozycja returns 0 and the fields
            ' stay empty.
            Assert.Equal("|Wybierz pociąg.", CloseMessageBox(Sub() f.g_wyb.PerformClick()))
            Assert.Equal("||||||||||", Chosen(f))
            Assert.False(f.GroupBox11.Enabled OrElse f.g_potw.Enabled OrElse f.g_n.Enabled)
        End Using
    End Sub

End Class
