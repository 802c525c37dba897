''' <summary>
''' Main window that loads the timetable, holds the current shift, trip and stop, and shows pages
''' stacked in pnl_content. The main menu is added first and stays at the back; load_site puts each
''' new page in front, so Controls(0) is the visible page, and cmd_back disposes that page to reveal
''' the one beneath. show_header runs after every page change and every change of line or actstop,
''' taking the title from the front page's Tag and the trip text from the current stop. Pages
''' receive this form and read or set enterprise, dutyship, time, line, actduty and radio on it.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Pages load_site can open; Logo has no case of its own and opens a message page with no text.
    ''' </summary>
    Public Enum seiten
        IBISMenu
        LinieKurs
        LoadDuty
        Radio
        Settings
        AboutSite
        Logo
    End Enum

    Public enterprise As ELROREX_Drucker_Objekte.ELROREX_Drucker.Enterprise
    ''' <summary>
    ''' Nothing until a shift is chosen; while it is set, LoadDuty opens the continuation page
    ''' instead of shift selection.
    ''' </summary>
    Public dutyship As ELROREX_Drucker_Objekte.ELROREX_Drucker.DutyShip
    ''' <summary>
    ''' Renewed by each tim_clock tick, so a value set directly lasts until the next tick.
    ''' </summary>
    Public time As Date = Now
    Public radiourl As String = ""
    ''' <summary>
    ''' BASS handle of the playing station, 0 when none.
    ''' </summary>
    Public stream As Integer

    Private hauptmenue As main_menu
    Private _line As ELROREX_Drucker_Objekte.ELROREX_Drucker.Circulation
    ''' <summary>
    ''' Index into _line.way; show_header reads way(_actstop), so it must stay within the route's
    ''' stops.
    ''' </summary>
    Private _actstop As Integer
    Private _actduty As ELROREX_Drucker_Objekte.ELROREX_Drucker.Duty
    Private _radio As String = ""

    Public Sub New()
        InitializeComponent()

        ' Der Fahrplan kommt aus der ersten Unternehmensdatei in den Repositorys.
        Dim dateien As String() = IO.Directory.GetFiles(ELROREX.Drucker.Backend.Funktionen.datapath, "*.fph", IO.SearchOption.AllDirectories)
        ' With no .fph file the timetable is built from an empty list and has no lines or shifts.
        enterprise = New ELROREX_Drucker_Objekte.ELROREX_Drucker.Enterprise(If(dateien.Length = 0, {}, IO.File.ReadAllLines(dateien(0))))

        hauptmenue = New main_menu(Me)
        hauptmenue.Dock = DockStyle.Fill
        pnl_content.Controls.Add(hauptmenue)
        ' One tick by hand fills the clock label before the timer's first tick.
        tim_clock_Tick(Nothing, Nothing)
        ' The menu is now Controls(0), so the header shows its title and hides cmd_back.
        show_header()
    End Sub

    ''' <summary>
    ''' Zeigt die Seite über dem Hauptmenü. continueduty kann sich schon im Konstruktor schließen und wird dann nicht gezeigt.
    ''' </summary>
    Public Sub load_site(ByVal seite As seiten, Optional ByVal text As String = "")
        Dim site As UserControl
        Select Case seite
            Case seiten.IBISMenu
                site = New ibis_menu(Me)
            Case seiten.LinieKurs
                site = New linie_kurs_weg(Me)
            Case seiten.LoadDuty
                ' A chosen shift opens its continuation, otherwise shift selection opens.
                If dutyship Is Nothing Then site = New load_dutyship(Me) Else site = New continueduty(Me)
            Case seiten.Radio
                site = New radio(Me)
            Case seiten.Settings
                site = New Repositorys(Me)
            Case seiten.AboutSite
                site = New message(Me, text)
            Case Else
                site = New message(Me, "")
        End Select
        ' A page that disposed itself while being built is never added, so the current page and
        ' header stay as they were.
        If site.IsDisposed Then Exit Sub
        site.Dock = DockStyle.Fill
        pnl_content.Controls.Add(site)
        ' In front it becomes Controls(0), the index show_header and cmd_back treat as the visible
        ' page.
        site.BringToFront()
        show_header()
    End Sub

    ''' <summary>
    ''' Disposing a page removes it from the panel and lands here, so the header follows the page
    ''' now in front.
    ''' </summary>
    Private Sub pnl_content_ControlRemoved(ByVal sender As Object, ByVal e As ControlEventArgs) Handles pnl_content.ControlRemoved
        show_header()
    End Sub

    Private Sub cmd_back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_back.Click
        ' cmd_back never disposes the main menu, so the panel can't become empty and Controls(0)
        ' stays valid.
        If pnl_content.Controls(0) IsNot hauptmenue Then pnl_content.Controls(0).Dispose()
    End Sub

    Private Sub show_header()
        lbl_title.Text = pnl_content.Controls(0).Tag
        cmd_back.Visible = pnl_content.Controls(0) IsNot hauptmenue
        If _line Is Nothing Then Exit Sub
        ' E.g. "Linie 245 Route 38: Rückershausen Schule"; with no trip set, lbl_trip keeps its
        ' previous text.
        lbl_trip.Text = "Linie " & _line.line & " Route " & _line.circulation & ": " & _line.way(_actstop).station.city & " " & _line.way(_actstop).station.station
    End Sub

    Private Sub tim_clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tim_clock.Tick
        time = Now
        lbl_clock.Text = time.ToString("HH:mm")
    End Sub

    ''' <summary>
    ''' Die aktuelle Fahrt; sie beginnt an ihrer ersten Haltestelle.
    ''' </summary>
    Public Property line As ELROREX_Drucker_Objekte.ELROREX_Drucker.Circulation
        Get
            Return _line
        End Get
        Set(ByVal value As ELROREX_Drucker_Objekte.ELROREX_Drucker.Circulation)
            _line = value
            ' Each new trip restarts at its first stop; the actstop setter also refreshes the
            ' header.
            actstop = 0
        End Set
    End Property

    Public Property actstop As Integer
        Get
            Return _actstop
        End Get
        Set(ByVal value As Integer)
            _actstop = value
            show_header()
        End Set
    End Property

    ''' <summary>
    ''' Die aktuelle Fahrt der Schicht; ihre Route wird zur aktuellen Fahrt, ab ihrer Abfahrt.
    ''' </summary>
    Public Property actduty As ELROREX_Drucker_Objekte.ELROREX_Drucker.Duty
        Get
            Return _actduty
        End Get
        Set(ByVal value As ELROREX_Drucker_Objekte.ELROREX_Drucker.Duty)
            _actduty = value
            ' The route object is shared by every duty on that route, so its stop times now follow
            ' this departure for all of them; value must not be Nothing.
            value.circ.refreshWithNewStartTime(value.depart)
            line = value.circ
        End Set
    End Property

    Public Sub add_failure(ByVal text As String, ByVal detail As String)
        ' A detail, when given, goes on a second line of the message page.
        load_site(seiten.AboutSite, If(detail = "", text, text & vbCrLf & detail))
    End Sub

    ''' <summary>
    ''' Der Name des gespielten Senders, "" für keinen. Ein Name wird in der Senderliste nachgeschlagen und abgespielt.
    ''' </summary>
    Public Property radio As String
        Get
            Return _radio
        End Get
        Set(ByVal value As String)
            ' The previous station is freed before anything else, so setting "" just stops
            ' playback.
            Un4seen.Bass.Bass.BASS_StreamFree(stream)
            stream = 0
            radiourl = ""
            _radio = value
            If value = "" Then Exit Property
            ' The list is read from the database on each change; with duplicate names the last row
            ' wins, and with no match radiourl stays "".
            For Each r As MySqlLib3.MySqlLib.ResultCollection.ResultItem In Serveraccess.getRadios().Row
                If r.Column("name") = value Then radiourl = r.Column("url")
            Next
            stream = Un4seen.Bass.Bass.BASS_StreamCreateURL(radiourl, 0, Un4seen.Bass.BASSFlag.BASS_DEFAULT, Nothing, IntPtr.Zero)
            Un4seen.Bass.Bass.BASS_ChannelPlay(stream, False)
        End Set
    End Property
End Class
