''' <summary>
''' A dialog for choosing a line, one of its circulations, a start stop and a start time, then
''' handing the circulation to Form1. Typing a known line fills the circulation list. A known
''' circulation loads its route into lin and lists the stops. The start button sets lin's start
''' time, passes lin and the stop index to f1, and disposes the form. A timer keeps the start time
''' at the next full minute of f1.time until the user edits it; cmd_jetzt resumes this.
''' </summary>
Public Class linie_kurs_weg

    Dim lin As ELROREX_Drucker_Objekte.ELROREX_Drucker.Circulation
    ''' <summary>
    ''' Set only while the timer writes the time picker, so the change handler can tell that write
    ''' apart from a user edit.
    ''' </summary>
    Dim aktualisierung As Boolean = False
    Dim f1 As Form1

    Sub New(ByVal f1 As Form1)
        MyBase.New
        ' The InitializeComponent() call is required by the 
        'Windows Form Designer And cannot be moved.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' Alle Linien aus der Datenbank in Combobox eintragen
        Me.f1 = f1
        For Each tmp As String In f1.enterprise.getLines
            cmb_line.Items.Add(tmp)
        Next
        tim_start.Start()
    End Sub

    Private Sub cmb_line_TextChanged(sender As Object, e As EventArgs) Handles cmb_line.TextChanged

        ' Alle Kurse der Linie ausgeben
        If (cmb_line.Items.Contains(cmb_line.Text)) Then
            cmb_circ.Items.Clear()
            For Each tmp2 As String In f1.enterprise.getCircs(cmb_line.Text)
                cmb_circ.Items.Add(tmp2)
            Next
        End If
    End Sub

    Private Sub cmb_circ_TextChanged(sender As Object, e As EventArgs) Handles cmb_circ.TextChanged
        ' Haltestellen ausgeben
        If (cmb_circ.Items.Contains(cmb_circ.Text)) Then
            cmb_start.Items.Clear()
            lin = f1.enterprise.getCircByLineAndCirc(cmb_line.Text, cmb_circ.Text)

            For i As Integer = 0 To lin.way.Count - 1
                ' Each entry is "n: city station busstieg" with n counted from 1, and the start
                ' button parses that number back.
                cmb_start.Items.Add((i + 1) & ": " & lin.way(i).station.city & " " & lin.way(i).station.station & " " & lin.way(i).busstieg)
            Next
            ' Swallows the error that selecting index 0 raises when the route has no stops.
            Try
                cmb_start.SelectedIndex = 0

            Catch
            End Try

        End If
    End Sub

    Private Sub cmd_fahrt_starten_Click(sender As Object, e As EventArgs) Handles cmd_fahrt_starten.Click
        If lin Is Nothing Then Exit Sub
        'Gewählter Start ist am nächsten Tag
        If dtp_startzeit.Value.Hour < 12 And f1.time.Hour > 18 Then
            Dim morgen As Date = Now.AddDays(1)
            lin.refreshWithNewStartTime(New Date(morgen.Year, morgen.Month, morgen.Day, dtp_startzeit.Value.Hour, dtp_startzeit.Value.Minute, 0))
        Else
            lin.refreshWithNewStartTime(New Date(Now.Year, Now.Month, Now.Day, dtp_startzeit.Value.Hour, dtp_startzeit.Value.Minute, 0))
        End If


        f1.line = lin

        ' Index 0, the first stop, leaves f1.actstop unchanged. Otherwise "3: …" gives 2.
        If (cmb_start.SelectedIndex > 0) Then
            f1.actstop = CInt(cmb_start.Text.Split(":"c)(0)) - 1
        End If

        Me.Dispose()
    End Sub


    Private Sub tim_start_Tick(sender As Object, e As EventArgs) Handles tim_start.Tick
        aktualisierung = True
        ' f1.time 14:07:42 gives 14:08:00.
        dtp_startzeit.Value = f1.time.AddMinutes(1).AddSeconds(-f1.time.Second)

        aktualisierung = False
    End Sub

    Private Sub dtp_startzeit_ValueChanged(sender As Object, e As EventArgs) Handles dtp_startzeit.KeyDown, dtp_startzeit.ValueChanged
        If (Not aktualisierung) Then
            ' Stopping the timer keeps the user's time from being overwritten.
            tim_start.Stop()
            cmd_jetzt.BackColor = Color.White
            cmd_jetzt.Enabled = True
        End If

    End Sub

    Private Sub cmd_jetzt_Click(sender As Object, e As EventArgs) Handles cmd_jetzt.Click
        ' Follows the clock again, as at start.
        tim_start.Start()
        cmd_jetzt.BackColor = Color.Gray
        cmd_jetzt.Enabled = False
    End Sub
End Class
