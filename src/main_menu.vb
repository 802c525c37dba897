''' <summary>
''' Main menu screen that hands every button click to the Form1 passed to the constructor, calling
''' f1.load_site with a page from Form1.seiten. Painting sets the radio button's text from f1.radio
''' and starts or stops tim_radio_switch. While that timer runs, each tick alternates the button
''' text between the stream's artist and title tags and the station label.
''' </summary>
Public Class main_menu

    Dim f1 As Form1
    Sub New(ByVal f1 As Form1)
        MyBase.New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.f1 = f1

    End Sub

    Private Sub cmd_ibis_Click(sender As System.Object, e As System.EventArgs) Handles cmd_ibis.Click
        f1.load_site(Form1.seiten.IBISMenu)

    End Sub
    Private Sub cmd_about_Click(sender As System.Object, e As System.EventArgs) Handles cmd_about.Click
        Dim programmierung As String = "NutzerA"
        Dim ProgrammierungFRITZ As String = "NutzerB"
        Dim idee As String = "NutzerC"
        ' Any exception from reading f1.line.line is swallowed, so the default credit strings stay
        ' in place.
        Try
            If f1.line.line = "997" Then
                programmierung = "Max Muster"
                ProgrammierungFRITZ = "Erika Beispiel"
                idee = "Hans Probe"
            End If
        Catch
        End Try

        ' The composed about text goes to the AboutSite page as the second argument of load_site.
        f1.load_site(Form1.seiten.AboutSite, "Version " & ELROREX_Drucker_Objekte.ELROREX_Drucker.Funktionen.getVersionNumber() & " vom " & ELROREX_Drucker_Objekte.ELROREX_Drucker.Funktionen.getBuildDate() & vbCrLf & vbCrLf & "Programmierung: " & ProgrammierungFRITZ & vbCrLf & "Idee: " & idee & vbCrLf & "Unterstützung: " & programmierung & vbCrLf & "Unterstützung: NutzerD" & vbCrLf & vbCrLf & "Dieses Programm verwendet folgendes:" & vbCrLf & "bass.net (un4seen)" & vbCrLf & "MetroSuite von NutzerE (vb-paradise)" & vbCrLf & vbCrLf & "Dieses Programm darf nicht in realen Verkehrsunternehmen eingesetzt werden. Das Design dieses Druckers ist möglicherweise Eigentum der IVU Technologie GmbH.")
    End Sub

    Private Sub cmd_settings_Click(sender As System.Object, e As System.EventArgs) Handles cmd_settings.Click
        f1.load_site(Form1.seiten.Settings)
    End Sub

    Private Sub cmd_schicht_Click(sender As System.Object, e As System.EventArgs) Handles cmd_schicht.Click
        f1.load_site(Form1.seiten.LoadDuty)
    End Sub
    Private Sub main_menu_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' An empty f1.radio means no station, so the timer is stopped and ticks cannot overwrite
        ' the plain "Radio" label.
        If f1.radio = "" Then
            cmd_radio.Text = "Radio"
            tim_radio_switch.Stop()
        Else
            cmd_radio.Text = "Radio: " & f1.radio
            tim_radio_switch.Start()
        End If
    End Sub
    Private Sub cmd_radio_Click(sender As System.Object, e As System.EventArgs) Handles cmd_radio.Click
        f1.load_site(Form1.seiten.Radio)
    End Sub

    ''' <summary>
    ''' 0 means the next tick tries to show tags, and 1 means it restores the station label.
    ''' </summary>
    Dim radiostate As Integer = 0
    Private Sub tim_radio_switch_Tick(sender As Object, e As EventArgs) Handles tim_radio_switch.Tick
        If radiostate = 0 Then
            Try

                Dim info As New Un4seen.Bass.AddOn.Tags.TAG_INFO(f1.radiourl)
                ' If the tag fetch fails, the artist is empty or an exception is thrown, the text
                ' stays unchanged, yet radiostate still becomes 1 below.
                If Un4seen.Bass.AddOn.Tags.BassTags.BASS_TAG_GetFromURL(f1.stream, info) Then
                    If info.artist.ToString = "" Then
                        Exit Try
                    End If
                    cmd_radio.Text = info.artist.ToString & " - " & info.title.ToString

                End If

            Catch
            End Try
            radiostate = 1
        Else
            cmd_radio.Text = "Radio: " & f1.radio
            radiostate = 0
        End If

    End Sub

    ''' <summary>
    ''' Clicking Label3 opens the Logo page through the same load_site path as the buttons.
    ''' </summary>
    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        f1.load_site(Form1.seiten.Logo)
    End Sub
End Class
