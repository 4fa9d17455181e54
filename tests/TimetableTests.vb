''' <summary>
''' Drives the timetable tab. TypeTrain fills the inputs and selects row 3, and clicks of wysw, wop,
''' del, wyw and czysc are then checked. Row joins a board row's 11 cells, and Inputs joins the 12
''' inputs, including both delay controls.
''' </summary>
Public Class TimetableTests

    Private Shared Function Inputs(f As pragotron.Form1) As String
        ' opm.Text is the number the NumericUpDown shows, so after clearing this spot reads "0".
        Return String.Join("|", From c As Control In New Control() {f.un, f.pos, f.cel, f.ur, f.ph, f.pm, f.opm, f.opi, f.oh, f.omi, f.tor, f.peron} Select c.Text)
    End Function

    Private Const Empty As String = "||||||||||"

    <Fact>
    Public Sub ShowWritesTheTrainIntoTheChosenRow()
        Using f = ShownForm()
            TypeTrain(f)
            f.wysw.PerformClick()
            Assert.Equal(Shown, Row(f, 3))
            Assert.Equal(Empty, Row(f, 2))
        End Using
    End Sub

    <Fact>
    Public Sub ShowDelayChangesOnlyTheDelay()
        Using f = ShownForm()
            TypeTrain(f)
            f.wysw.PerformClick()
            f.un.Text = "9999"
            f.opm.Value = 40
            f.wop.PerformClick()
            ' The changed un is ignored, because wop rewrites only the o cell.
            Assert.Equal(Shown.Replace("15 min", "40 min"), Row(f, 3))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteEmptiesTheRow()
        Using f = ShownForm()
            TypeTrain(f)
            f.wysw.PerformClick()
            f.del.PerformClick()
            Assert.Equal(Empty, Row(f, 3))
        End Using
    End Sub

    <Fact>
    Public Sub RecallLoadsTheRowIntoTheFields()
        Using f = ShownForm()
            TypeTrain(f)
            Dim typed = Inputs(f)
            f.wysw.PerformClick()
            f.czysc.PerformClick()
            f.p3.Checked = True
            f.wyw.PerformClick()
            ' A full round trip: the recall restores every input, with the delay 15 back in opm.
            Assert.Equal(typed, Inputs(f))
            Assert.True(f.om.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFields()
        Using f = ShownForm()
            TypeTrain(f)
            f.oi.Checked = True
            f.opi.Text = "Odwołany"
            f.pocz.Checked = True
            f.kon.Checked = True
            f.czysc.PerformClick()
            ' Everything is empty except opm, which czysc resets to 0.
            Assert.Equal("||||||0|||||", Inputs(f))
            Assert.True(f.om.Checked)
            Assert.False(f.pocz.Checked)
            Assert.False(f.kon.Checked)
            Assert.True(f.zero_rj.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub DelayTextCasesAndTheirRecall()
        Using f = ShownForm()
            ' "" and "15 min" go through opm. "Odwołany" and "Więcej niż 300 min" are not numeric
            ' after Replace, and 320 exceeds opm.Maximum, so those go as text through opi and come
            ' back the same way.
            For Each delay In {"", "15 min", "Odwołany", "Więcej niż 300 min", "320 min"}
                TypeTrain(f)
                Dim minutes = If(delay = "", "0", delay.Replace(" min", ""))
                Dim inMinutes = IsNumeric(minutes) AndAlso CDec(minutes) <= f.opm.Maximum
                If inMinutes Then
                    f.opm.Value = CDec(minutes)
                Else
                    f.oi.Checked = True
                    f.opi.Text = delay
                End If
                f.wysw.PerformClick()
                Assert.Equal(delay, f.o3.Text)
                f.czysc.PerformClick()
                f.p3.Checked = True
                f.wyw.PerformClick()
                Assert.Equal(inMinutes, f.om.Checked)
                ' On the text path opm keeps the 0 that czysc left.
                Assert.Equal(If(inMinutes, minutes, "0"), f.opm.Value.ToString())
                Assert.Equal(If(inMinutes, "", delay), f.opi.Text)
                f.czysc.PerformClick()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StartingAndEndingTrainsShowDashesAndAreRecalled()
        Using f = ShownForm()
            TypeTrain(f)
            f.pocz.Checked = True
            f.wysw.PerformClick()
            ' A starting train shows the phz and pmz dash instead of its arrival.
            Assert.Equal(Shown.Replace("10|05", "-|-"), Row(f, 3))
            f.czysc.PerformClick()
            f.p3.Checked = True
            f.wyw.PerformClick()
            Assert.True(f.pocz.Checked)
            Assert.False(f.kon.Checked)
            ' The recall blanks the arrival instead of copying the dash back.
            Assert.Equal("|", f.ph.Text & "|" & f.pm.Text)
            Assert.Equal("10|12", f.oh.Text & "|" & f.omi.Text)
            f.pocz.Checked = False
            f.ph.Text = "10"
            f.pm.Text = "05"
            f.kon.Checked = True
            f.wysw.PerformClick()
            Assert.Equal(Shown.Replace("10|12", "-|-"), Row(f, 3))
            f.czysc.PerformClick()
            f.p3.Checked = True
            f.wyw.PerformClick()
            Assert.True(f.kon.Checked)
            Assert.False(f.pocz.Checked)
            Assert.Equal("|", f.oh.Text & "|" & f.omi.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DelayChoiceAndStartEndSwitchTheirFields()
        Using f = ShownForm()
            f.oi.Checked = True
            Assert.False(f.opm.Enabled)
            Assert.True(f.opi.Enabled)
            f.om.Checked = True
            Assert.True(f.opm.Enabled)
            Assert.False(f.opi.Enabled)
            f.pocz.Checked = True
            ' Checking kon leaves ph and pm locked because pocz is still checked.
            Assert.False(f.ph.Enabled OrElse f.pm.Enabled)
            Assert.True(f.oh.Enabled AndAlso f.omi.Enabled)
            f.kon.Checked = True
            Assert.False(f.oh.Enabled OrElse f.omi.Enabled)
            f.pocz.Checked = False
            Assert.True(f.ph.Enabled AndAlso f.pm.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NoPositionShowsTheMessageAndChangesNothing()
        Using f = ShownForm()
            TypeTrain(f)
            f.wysw.PerformClick()
            f.zero_rj.Checked = True
            f.un.Text = "1111"
            f.opm.Value = 50
            ' zero_rj unchecks p3, so each button shows the message and changes neither the row
            ' nor the inputs.
            For Each button In {f.wysw, f.wop, f.del, f.wyw}
                Assert.Equal("|Wybierz pozycję.", CloseMessageBox(Sub() button.PerformClick()))
                Assert.Equal(Shown, Row(f, 3))
                Assert.Equal("1111", f.un.Text)
            Next
        End Using
    End Sub

End Class
