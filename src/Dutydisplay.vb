''' <summary>
''' Displays one duty as label text and turns clicks on any of its six labels into a single clicked
''' event. refreshWithDuty fills the labels from the duty's circulation, stops and departure time;
''' clear empties them and resets the background to transparent.
''' </summary>
Public Class Dutydisplay

    Public Sub refreshWithDuty(ByVal duty As ELROREX_Drucker_Objekte.ELROREX_Drucker.Duty)
        lbl_line.Text = "Linie " & duty.circ.line
        ' The destination is the last stop of the circulation's way, and the start shown below is
        ' its first stop.
        lbl_destination.Text = duty.circ.way.Item(duty.circ.way.Count - 1).station.city & " " & duty.circ.way.Item(duty.circ.way.Count - 1).station.station
        lbl_start.Text = duty.circ.way.Item(0).station.city & " " & duty.circ.way.Item(0).station.station
        ' The number shown counts from 1: it is the duty's position in its own ds.dutys list plus
        ' one.
        lbl_index.Text = duty.ds.dutys.IndexOf(duty) + 1
        lbl_time.Text = führendenull(duty.depart.Hour) & ":" & führendenull(duty.depart.Minute)
        lbl_circ.Text = "Route " & duty.circ.circulation
    End Sub

    Public Sub clear()
        lbl_destination.Text = ""
        lbl_index.Text = ""
        lbl_line.Text = ""
        lbl_start.Text = ""
        lbl_time.Text = ""
        lbl_circ.Text = ""
        Me.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Tritt auf, wenn lbl_start, lbl_time, lbl_index, lbl_line, lbl_circ oder lbl_destination angeklickt wurde.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Event clicked(ByVal sender As Object, ByVal e As System.EventArgs)

    Private Sub lbl_linecirc_Click(sender As Object, e As EventArgs) Handles lbl_line.Click, lbl_circ.Click
        ' The sender is this control rather than the clicked label, so handlers learn which
        ' display was clicked.
        RaiseEvent clicked(Me, New System.EventArgs)
    End Sub

    Private Sub lbl_destination_Click(sender As Object, e As EventArgs) Handles lbl_destination.Click
        RaiseEvent clicked(Me, New System.EventArgs)
    End Sub

    Private Sub lbl_start_Click(sender As Object, e As EventArgs) Handles lbl_start.Click
        RaiseEvent clicked(Me, New System.EventArgs)
    End Sub

    Private Sub lbl_index_Click(sender As Object, e As EventArgs) Handles lbl_index.Click
        RaiseEvent clicked(Me, New System.EventArgs)
    End Sub

    Private Sub lbl_time_Click(sender As Object, e As EventArgs) Handles lbl_time.Click
        RaiseEvent clicked(Me, New System.EventArgs)
    End Sub
End Class
