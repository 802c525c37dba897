''' <summary>
''' Lets the user pick a duty ship by name and shows five of its trips, starting from the next
''' departure. Choosing a name in the combo box loads the duty ship into duty, re-dates its
''' departures and sets index. Then five Dutydisplay controls show the trips at index through
''' index+4. The two paging buttons shift that window, and they stay hidden until a duty ship is
''' loaded. Clicking a filled display passes the duty ship and the chosen trip to Form1 and disposes
''' this form.
''' </summary>
Public Class load_dutyship

    Dim duty As ELROREX_Drucker_Objekte.ELROREX_Drucker.DutyShip
    Dim aktualisierung As Boolean = False
    Dim f1 As Form1

    ''' <summary>
    ''' Position in duty.dutys of the trip in Dutydisplay1, or -1 before any departure is found.
    ''' </summary>
    Dim index As Integer = -1

    Public Sub New(ByVal f1 As Form1)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        Me.f1 = f1
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub load_dutyship_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Entries are later matched by their text and passed to getDutyById.
        For Each name As String In f1.enterprise.getDutys()
            cmb_dutyship.Items.Add(name)
        Next


    End Sub
    Private Sub cmb_dutyship_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmb_dutyship.TextChanged
        If cmb_dutyship.Items.Contains(cmb_dutyship.Text) Then
            duty = f1.enterprise.getDutyById(cmb_dutyship.Text)
            index = -1
            For Each curduty As ELROREX_Drucker_Objekte.ELROREX_Drucker.Duty In duty.dutys
                ' Keeps hour and minute but moves each departure to the date of f1.time, with
                ' seconds set to zero, so that it can be compared with the current time.
                curduty.depart = New Date(f1.time.Year, f1.time.Month, f1.time.Day, curduty.depart.Hour, curduty.depart.Minute, 0)

                ' True only when the departure is not earlier than f1.time. At 14:30 a 14:45 trip
                ' gives +15 minutes, which equals its Duration, so it is taken. A 14:00 trip gives
                ' -30 minutes against a Duration of 30, so it is skipped.
                If (curduty.depart - f1.time).Duration = curduty.depart - f1.time Then
                    index = curduty.ds.dutys.IndexOf(curduty)
                    Exit For
                End If
            Next
            ' If every departure today has passed, for example at 23:50 with a last trip at 22:00,
            ' the list starts from its first trip and all departures move to tomorrow.
            If index = -1 Then
                index = 0
                Dim tomorrow As Date = f1.time.AddDays(1)
                For Each d As ELROREX_Drucker_Objekte.ELROREX_Drucker.Duty In duty.dutys

                    d.depart = New Date(tomorrow.Year, tomorrow.Month, tomorrow.Day, d.depart.Hour, d.depart.Minute, 0)

                Next
            End If

            ' Displays past the end of the list throw on the index and are cleared instead of
            ' filled.
            Try
                Dutydisplay1.refreshWithDuty(duty.dutys(index))
            Catch
                Dutydisplay1.clear()
            End Try
            Try
                Dutydisplay2.refreshWithDuty(duty.dutys(index + 1))
            Catch
                Dutydisplay2.clear()
            End Try
            Try
                Dutydisplay3.refreshWithDuty(duty.dutys(index + 2))
            Catch
                Dutydisplay3.clear()
            End Try
            Try
                Dutydisplay4.refreshWithDuty(duty.dutys(index + 3))
            Catch
                Dutydisplay4.clear()
            End Try
            Try
                Dutydisplay5.refreshWithDuty(duty.dutys(index + 4))
            Catch
                Dutydisplay5.clear()
            End Try

            ' The table and paging buttons appear only while the text matches a listed name.
            TableLayoutPanel1.Visible = True
            cmd_weiterschalten.Visible = True
            cmd_zurückschalten.Visible = True

        Else

            TableLayoutPanel1.Visible = False
            cmd_weiterschalten.Visible = False
            cmd_zurückschalten.Visible = False
        End If
    End Sub

    Private Sub Dutydisplay1_Click(sender As Object, e As System.EventArgs) Handles Dutydisplay1.clicked, Dutydisplay2.clicked, Dutydisplay3.clicked, Dutydisplay4.clicked, Dutydisplay5.clicked
        Dim disp As Dutydisplay = sender
        ' A cleared display has an empty index label and selects nothing.
        If disp.lbl_index.Text = "" Then Exit Sub
        f1.dutyship = duty

        ' The label holds a one-based position, so "3" selects item 2.
        f1.actduty = f1.dutyship.dutys.Item(disp.lbl_index.Text - 1)
        Me.Dispose()
    End Sub

    Private Sub cmd_weiterschalten_Click(sender As Object, e As System.EventArgs) Handles cmd_weiterschalten.Click
        ' The up arrow moves back to earlier trips, down to the first.
        If index > 0 Then index -= 1
        Try
            Dutydisplay1.refreshWithDuty(duty.dutys(index))
        Catch
            Dutydisplay1.clear()
        End Try
        Try
            Dutydisplay2.refreshWithDuty(duty.dutys(index + 1))
        Catch
            Dutydisplay2.clear()
        End Try
        Try
            Dutydisplay3.refreshWithDuty(duty.dutys(index + 2))
        Catch
            Dutydisplay3.clear()
        End Try
        Try
            Dutydisplay4.refreshWithDuty(duty.dutys(index + 3))
        Catch
            Dutydisplay4.clear()
        End Try
        Try
            Dutydisplay5.refreshWithDuty(duty.dutys(index + 4))
        Catch
            Dutydisplay5.clear()
        End Try
    End Sub


    Private Sub cmd_zurückschalten_Click(sender As Object, e As System.EventArgs) Handles cmd_zurückschalten.Click
        ' Stops at the last trip so that Dutydisplay1 always shows one. With six trips, index
        ' stops at 5 and the other four displays are cleared.
        If index < duty.dutys.Count - 1 Then index += 1
        Try
            Dutydisplay1.refreshWithDuty(duty.dutys(index))
        Catch
            Dutydisplay1.clear()
        End Try
        Try
            Dutydisplay2.refreshWithDuty(duty.dutys(index + 1))
        Catch
            Dutydisplay2.clear()
        End Try
        Try
            Dutydisplay3.refreshWithDuty(duty.dutys(index + 2))
        Catch
            Dutydisplay3.clear()
        End Try
        Try
            Dutydisplay4.refreshWithDuty(duty.dutys(index + 3))
        Catch
            Dutydisplay4.clear()
        End Try
        Try
            Dutydisplay5.refreshWithDuty(duty.dutys(index + 4))
        Catch
            Dutydisplay5.clear()
        End Try
    End Sub
End Class
