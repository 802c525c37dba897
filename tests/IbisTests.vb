''' <summary>
''' The main window, line and route selection and the shift screens, on the shipped sample timetable.
''' Shift 101 departs at 05:30, 06:00, 07:15, 08:00, 11:30, 12:00 and 13:45.
''' </summary>
Public Class IbisTests
    ''' <summary>
    ''' The time label texts of the given displays, in argument order, so a screen's trip list can
    ''' be compared at once.
    ''' </summary>
    Private Shared Function zeiten(ByVal ParamArray anzeigen() As Dutydisplay) As String()
        Return anzeigen.Select(Function(d) d.lbl_time.Text).ToArray()
    End Function

    ''' <summary>
    ''' Works only while no shift is chosen; otherwise LoadDuty opens continueduty and the
    ''' conversion to load_dutyship fails.
    ''' </summary>
    Private Shared Function schicht_laden(ByVal f1 As Form1, ByVal um As Date) As load_dutyship
        f1.time = um
        f1.load_site(Form1.seiten.LoadDuty)
        Dim ld As load_dutyship = seite(f1)
        ld.cmb_dutyship.Text = "101"
        Return ld
    End Function

    <Fact>
    Sub Start_zeigt_Hauptmenue_mit_Uhr()
        Using f1 As Form1 = starten()
            Assert.IsType(Of main_menu)(seite(f1))
            ' The title is the main menu's Tag, and the clock shows the constructor's first tick.
            Assert.Equal("Hauptmenü", f1.lbl_title.Text)
            Assert.Equal(f1.time.ToString("HH:mm"), f1.lbl_clock.Text)
            Assert.False(f1.cmd_back.Visible)
        End Using
    End Sub

    <Fact>
    Sub Ueber_das_Programm_zeigt_Version_und_Datum_und_schliesst_beim_Tippen()
        Using f1 As Form1 = starten()
            Dim menu As main_menu = seite(f1)
            tippen(menu.cmd_about)
            Dim m As message = seite(f1)
            Dim gebaut As String = IO.File.GetLastWriteTime(GetType(Form1).Assembly.Location).ToString("dd.MM.yyyy")
            ' The text starts with the four-part version and the build date, taken as getBuildDate
            ' does, then a line break.
            Assert.Matches("^Version \d+\.\d+\.\d+\.\d+ vom " & gebaut & vbCrLf, m.cmd_start.Text)
            Assert.Equal("Information", f1.lbl_title.Text)
            ' Tapping the message's button closes it and reveals the same menu object with its
            ' title.
            tippen(m.cmd_start)
            Assert.Same(menu, seite(f1))
            Assert.Equal("Hauptmenü", f1.lbl_title.Text)
        End Using
    End Sub

    <Fact>
    Sub Leere_Kachel_zeigt_Logo_Platzhalter()
        Using f1 As Form1 = starten()
            ' Label3 opens a message with no text, which closes on tap like any other.
            tippen(CType(seite(f1), main_menu).Label3)
            Dim m As message = seite(f1)
            Assert.Equal("", m.cmd_start.Text)
            tippen(m.cmd_start)
            Assert.IsType(Of main_menu)(seite(f1))
        End Using
    End Sub

    <Fact>
    Sub Linie_Route_Haltestelle_und_Zeit_waehlen_macht_die_Fahrt_aktuell()
        Using f1 As Form1 = starten()
            f1.time = Today.AddHours(9)
            tippen(CType(seite(f1), main_menu).cmd_ibis)
            tippen(CType(seite(f1), ibis_menu).cmd_ibis)
            Dim lkw As linie_kurs_weg = seite(f1)
            ' Starting with no line chosen keeps the page open and sets no trip.
            tippen(lkw.cmd_fahrt_starten)
            Assert.Same(lkw, seite(f1))
            Assert.Null(f1.line)
            Assert.Equal({"245", "310"}, lkw.cmb_line.Items.Cast(Of String))
            lkw.cmb_line.Text = "245"
            Assert.Equal({"38", "39"}, lkw.cmb_circ.Items.Cast(Of String))
            lkw.cmb_circ.Text = "38"
            Assert.Equal("3: Rückershausen Schule 2", lkw.cmb_start.Items(2))
            ' Index 2 is the third stop; the item text numbers stops from 1.
            lkw.cmb_start.SelectedIndex = 2

            lkw.dtp_startzeit.Value = Today.AddHours(9).AddMinutes(40)
            Assert.False(lkw.tim_start.Enabled)
            Assert.True(lkw.cmd_jetzt.Enabled)
            ' Tapping the enabled now-button starts tim_start and greys the button out.
            tippen(lkw.cmd_jetzt)
            Assert.True(lkw.tim_start.Enabled)
            Assert.False(lkw.cmd_jetzt.Enabled)
            Assert.Equal(Color.Gray, lkw.cmd_jetzt.BackColor)

            tippen(lkw.cmd_fahrt_starten)
            ' The trip starts at the chosen stop: actstop is 2, not the 0 the line setter gives,
            ' and the header names that stop.
            Assert.Equal("38", f1.line.circulation)
            Assert.Equal(2, f1.actstop)
            Assert.Equal(Today.AddHours(9).AddMinutes(49), f1.line.way(2).time)
            Assert.Equal("Linie 245 Route 38: Rückershausen Schule", f1.lbl_trip.Text)
            ' After starting, the page closes back to the IBIS menu.
            Assert.IsType(Of ibis_menu)(seite(f1))
        End Using
    End Sub

    <Fact>
    Sub Startzeit_am_Morgen_nach_18_Uhr_gilt_fuer_morgen()
        Using f1 As Form1 = starten()
            f1.time = Today.AddHours(20)
            f1.load_site(Form1.seiten.LinieKurs)
            Dim lkw As linie_kurs_weg = seite(f1)
            lkw.cmb_line.Text = "310"
            lkw.cmb_circ.Text = "1"
            ' At 20:00 a start time of 06:00 is taken for tomorrow; with no stop chosen the trip
            ' begins at stop 0.
            lkw.dtp_startzeit.Value = Today.AddHours(6)
            tippen(lkw.cmd_fahrt_starten)
            Assert.Equal(0, f1.actstop)
            Assert.Equal(Today.AddDays(1).AddHours(6), f1.line.way(0).time)
        End Using
    End Sub

    <Fact>
    Sub Schicht_waehlen_zeigt_die_naechsten_fuenf_Fahrten_und_macht_die_getippte_aktuell()
        Using f1 As Form1 = starten()
            f1.time = Today.AddHours(7)
            tippen(CType(seite(f1), main_menu).cmd_schicht)
            Dim ld As load_dutyship = seite(f1)
            Assert.Equal({"101", "102"}, ld.cmb_dutyship.Items.Cast(Of String))
            ld.cmb_dutyship.Text = "101"
            ' At 07:00 the past 05:30 and 06:00 are skipped, and the next five departures fill the
            ' five displays.
            Assert.Equal({"07:15", "08:00", "11:30", "12:00", "13:45"}, zeiten(ld.Dutydisplay1, ld.Dutydisplay2, ld.Dutydisplay3, ld.Dutydisplay4, ld.Dutydisplay5))
            Assert.Equal("Linie 310", ld.Dutydisplay2.lbl_line.Text)
            Assert.Equal("Lindenau Sportplatz", ld.Dutydisplay2.lbl_start.Text)

            ' Tapping a display's label picks its trip: shift 101 becomes current, its 08:00 duty
            ' sets the line, stop 3 at 20 minutes gives 08:20, and the header shows the first
            ' stop.
            tippen(ld.Dutydisplay2.lbl_destination)
            Assert.Equal("101", f1.dutyship.id)
            Assert.Equal(Today.AddHours(8), f1.actduty.depart)
            Assert.Same(f1.actduty.circ, f1.line)
            Assert.Equal(Today.AddHours(8).AddMinutes(20), f1.line.way(3).time)
            Assert.Equal("Linie 310 Route 2: Lindenau Sportplatz", f1.lbl_trip.Text)
            Assert.IsType(Of main_menu)(seite(f1))
        End Using
    End Sub

    <Fact>
    Sub Schicht_fortsetzen_zeigt_die_folgenden_Fahrten_und_endet_nach_der_letzten()
        Using f1 As Form1 = starten()
            ' At 07:00 the second display holds the 08:00 trip, which becomes current.
            tippen(schicht_laden(f1, Today.AddHours(7)).Dutydisplay2.lbl_time)
            Dim menu As main_menu = seite(f1)
            tippen(menu.cmd_schicht)
            Dim cd As continueduty = seite(f1)
            Assert.Equal("Schicht fortsetzen", f1.lbl_title.Text)
            ' Continuing lists only the trips after the current 08:00 one; slots beyond the
            ' shift's end stay empty.
            Assert.Equal({"11:30", "12:00", "13:45", "", ""}, zeiten(cd.Dutydisplay1, cd.Dutydisplay2, cd.Dutydisplay3, cd.Dutydisplay4, cd.Dutydisplay5))
            ' An empty slot ignores the tap.
            tippen(cd.Dutydisplay4.lbl_index)
            Assert.Same(cd, seite(f1))
            tippen(cd.Dutydisplay3.lbl_index)
            Assert.Equal("13:45", f1.actduty.depart.ToString("HH:mm"))
            Assert.Same(menu, seite(f1))

            ' After the shift's last trip, the shift ends: dutyship is cleared and route selection
            ' opens; two controls, menu and route selection, show the continuation page was not
            ' left in the panel.
            tippen(menu.cmd_schicht)
            Assert.Null(f1.dutyship)
            Assert.IsType(Of linie_kurs_weg)(seite(f1))
            Assert.Equal(2, f1.pnl_content.Controls.Count)
        End Using
    End Sub

    <Fact>
    Sub Die_erste_Fahrt_ab_der_Uhrzeit_steht_oben()
        Using f1 As Form1 = starten()
            ' A trip departing exactly at the clock still counts; 30 seconds later it is past and
            ' 08:00 leads.
            Assert.Equal("07:15", schicht_laden(f1, Today.AddHours(7).AddMinutes(15)).Dutydisplay1.lbl_time.Text)
            Assert.Equal("08:00", schicht_laden(f1, Today.AddHours(7).AddMinutes(15).AddSeconds(30)).Dutydisplay1.lbl_time.Text)
        End Using
    End Sub

    <Fact>
    Sub Nach_der_letzten_Fahrt_beginnt_die_Liste_morgen_mit_der_ersten()
        Using f1 As Form1 = starten()
            Dim ld As load_dutyship = schicht_laden(f1, Today.AddHours(14))
            ' At 14:00, after the last departure at 13:45, the list wraps to tomorrow's first
            ' trips.
            Assert.Equal({"05:30", "06:00"}, zeiten(ld.Dutydisplay1, ld.Dutydisplay2))
            tippen(ld.Dutydisplay1.lbl_time)
            ' Choosing it moves every departure of the shift to tomorrow, and the route's times
            ' follow.
            Assert.True(f1.dutyship.dutys.All(Function(d) d.depart.Date = Today.AddDays(1)))
            Assert.Equal(Today.AddDays(1).AddHours(5).AddMinutes(30), f1.line.way(0).time)
        End Using
    End Sub

    <Fact>
    Sub Pfeile_blaettern_und_leeren_Plaetze_ausserhalb_der_Schicht()
        Using f1 As Form1 = starten()
            Dim ld As load_dutyship = schicht_laden(f1, Today.AddHours(11))
            Assert.Equal({"11:30", "12:00", "13:45", "", ""}, zeiten(ld.Dutydisplay1, ld.Dutydisplay2, ld.Dutydisplay3, ld.Dutydisplay4, ld.Dutydisplay5))
            ' The empty slot picks nothing: the page stays and no shift is set.
            tippen(ld.Dutydisplay4.lbl_time)
            Assert.Same(ld, seite(f1))
            Assert.Null(f1.dutyship)
            ' cmd_zurückschalten shifts the list one trip later (12:00 first), each
            ' cmd_weiterschalten one earlier (11:30, then 08:00).
            tippen(ld.cmd_zurückschalten)
            Assert.Equal({"12:00", "13:45", ""}, zeiten(ld.Dutydisplay1, ld.Dutydisplay2, ld.Dutydisplay3))
            tippen(ld.cmd_weiterschalten)
            tippen(ld.cmd_weiterschalten)
            Assert.Equal({"08:00", "11:30"}, zeiten(ld.Dutydisplay1, ld.Dutydisplay2))

            ' Reopening works because no shift was chosen; at 05:00 the list starts at 05:30, and
            ' cmd_weiterschalten does not go before the shift's first trip.
            ld = schicht_laden(f1, Today.AddHours(5))
            tippen(ld.cmd_weiterschalten)
            Assert.Equal({"05:30", "06:00"}, zeiten(ld.Dutydisplay1, ld.Dutydisplay2))
        End Using
    End Sub

    <Fact>
    Sub Neue_Startzeit_setzt_jede_Haltestelle_nach_ihren_Minuten()
        Dim c As Circulation = New Enterprise({"L;1;A", "H;0;X;Y;", "H;25;X;Z;"}).getCircByLineAndCirc("1", "A")
        ' The second start replaces the first rather than adding to it; 23:45 plus 25 minutes
        ' rolls to 00:10 the next day.
        c.refreshWithNewStartTime(Today.AddHours(23).AddMinutes(50))
        c.refreshWithNewStartTime(Today.AddHours(23).AddMinutes(45))
        Assert.Equal({Today.AddHours(23).AddMinutes(45), Today.AddDays(1).AddMinutes(10)}, c.way.Select(Function(h) h.time))
    End Sub

    <Fact>
    Sub Fahrplandatei_liefert_Linien_Routen_Haltestellen_und_Schichten_nach_Abfahrt()
        ' Route Ring has no stops, and A1's trips appear in the file with 14:05 first.
        Dim e As New Enterprise({"L;7;Nord", "H;0;Ort;Markt;2", "H;6;Ort;Bahnhof;", "L;7;Süd", "H;0;Ort;Bahnhof;", "L;8;Ring",
                                 "S;A1", "F;7;Süd;14:05", "F;7;Nord;09:30", "S;B2", "F;8;Ring;10:00"})
        Assert.Equal({"7", "8"}, e.getLines())
        Assert.Equal({"Nord", "Süd"}, e.getCircs("7"))
        Dim nord As Circulation = e.getCircByLineAndCirc("7", "Nord")
        Assert.Equal({"Markt", "Bahnhof"}, nord.way.Select(Function(h) h.station.station))
        ' The trailing empty field gives an empty platform, not Nothing.
        Assert.Equal({"2", ""}, nord.way.Select(Function(h) h.busstieg))
        Assert.Equal(6, nord.way(1).minutes)
        Assert.Equal({"A1", "B2"}, e.getDutys())
        Dim a1 As DutyShip = e.getDutyById("A1")
        ' A1's trips come back sorted by departure.
        Assert.Equal({"09:30", "14:05"}, a1.dutys.Select(Function(d) d.depart.ToString("HH:mm")))
        ' Duties hold the same route objects the lookup returns, and point back to their shift.
        Assert.Same(nord, a1.dutys(0).circ)
        Assert.Same(a1, a1.dutys(1).ds)
    End Sub
End Class
