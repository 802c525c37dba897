''' <summary>
''' Shows the up to five duties that follow f1.actduty in f1.dutyship.dutys and writes the one the
''' user clicks back to f1.actduty, then disposes itself; if not even the next duty can be shown, it
''' clears dutyship and loads the LinieKurs page.
''' </summary>
Public Class continueduty
    Dim f1 As Form1
    Sub New(f1 As Form1)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.f1 = f1
        Try
            Dutydisplay1.refreshWithDuty(f1.dutyship.dutys(f1.dutyship.dutys.IndexOf(f1.actduty) + 1))
        Catch
            ' Reached on any failure above, for example when the current duty is the last one, so
            ' the duty sequence ends here.
            f1.dutyship = Nothing
            f1.load_site(Form1.seiten.LinieKurs, Nothing)
            Me.Dispose()
            Exit Sub
        End Try

        Try
            Dutydisplay2.refreshWithDuty(f1.dutyship.dutys(f1.dutyship.dutys.IndexOf(f1.actduty) + 2))
        Catch
            ' When fewer duties remain, the later displays are simply left empty.
            Dutydisplay2.clear()
        End Try
        Try
            Dutydisplay3.refreshWithDuty(f1.dutyship.dutys(f1.dutyship.dutys.IndexOf(f1.actduty) + 3))
        Catch
            Dutydisplay3.clear()
        End Try
        Try
            Dutydisplay4.refreshWithDuty(f1.dutyship.dutys(f1.dutyship.dutys.IndexOf(f1.actduty) + 4))
        Catch
            Dutydisplay4.clear()
        End Try
        Try
            Dutydisplay5.refreshWithDuty(f1.dutyship.dutys(f1.dutyship.dutys.IndexOf(f1.actduty) + 5))
        Catch
            Dutydisplay5.clear()
        End Try

    End Sub

    Private Sub Dutydisplay1_Click(sender As Object, e As EventArgs) Handles Dutydisplay5.clicked, Dutydisplay4.clicked, Dutydisplay3.clicked, Dutydisplay2.clicked, Dutydisplay1.clicked
        Dim sen As Dutydisplay
        sen = sender
        If sen.lbl_index.Text = "" Then Exit Sub
        ' The label holds a 1-based position that is converted implicitly, so "3" selects
        ' dutys(2).
        f1.actduty = f1.dutyship.dutys(sen.lbl_index.Text - 1)
        Me.Dispose()
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
End Class
