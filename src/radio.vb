' Windows form for choosing a radio station from a list loaded from the server. Picking a station
' writes its name to the owning Form1 and closes this form, and Stop clears that name. Adding a
' station asks for a unique name, then a URL, and reloads the list after saving. Holding the plus
' or minus button sets vol_dir, which the timer reads on each tick to step the global BASS volume.
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Tags
Imports MySqlLib3

Public Class radio
    ''' <summary>
    ''' Holds "+" or "-" and is set on MouseDown before the timer starts, so the tick handler knows
    ''' which way to move.
    ''' </summary>
    Private vol_dir As Char
    Private f1 As Form1
    Public Sub New(ByVal f1 As Form1)
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()
        Me.f1 = f1
        'Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Callers must check first that an item is selected, because Item(0) throws when the selection
    ''' is empty.
    ''' </summary>
    Public Sub start()
        f1.radio = lv_radios.SelectedItems.Item(0).Text
        Me.Dispose()
    End Sub

    Private Sub cmd_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_start.Click
        If lv_radios.SelectedItems.Count = 0 Then Exit Sub
        start()
    End Sub


    Private Sub cmd_add_radio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_add_radio.Click
        ' The same dialog is shown again until the name matches no listed station. Cancel or empty
        ' input leaves without saving anything.
        Dim ibox As New InBox("Bitte geben sie den Namen des Radiosenders ein.", "ELROREX Drucker", False, "")
        Do
            If ibox.ShowDialog() <> DialogResult.OK OrElse ibox.eingabe = "" Then Exit Sub
            Dim gefunden As Boolean = False
            For Each i As ListViewItem In lv_radios.Items
                If i.Text = ibox.eingabe Then
                    gefunden = True
                    Exit For
                End If
            Next

            If gefunden Then
                f1.add_failure("Dieser Sendername ist bereits vorhanden!", "")
                ' Handles pending window messages so the failure notice can be processed before
                ' the dialog reopens.
                Windows.Forms.Application.DoEvents()
            Else
                Exit Do
            End If
        Loop
        Dim ibox2 As New InBox("Bitte geben sie die URL des Radiosenders ein.", "ELROREX Drucker", False, "")
        If ibox2.ShowDialog() <> DialogResult.OK OrElse ibox2.eingabe = "" Then Exit Sub
        Serveraccess.createRadio(ibox.eingabe, ibox2.eingabe)
        load_radios()
    End Sub

    Public Sub load_radios()
        ' Rebuilds the list from scratch, one item per row's "name" column, at size 16 in the
        ' current font family.
        lv_radios.Items.Clear()
        Dim radios As MySqlLib.ResultCollection = Serveraccess.getRadios()
        For Each i As MySqlLib.ResultCollection.ResultItem In radios.Row
            Dim lvi As New ListViewItem(i.Column("name"))
            lvi.BackColor = Color.White
            lvi.ForeColor = Color.Black
            lvi.Font = New Font(lvi.Font.FontFamily.Name, 16)
            lv_radios.Items.Add(lvi)
        Next
    End Sub

    Private Sub radio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.load_radios()
        ' Device -1 selects the default output at 44100 Hz. This must run before the volume is
        ' read.
        Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)
        ' The label shows the rounded percent, so a volume of 0.5 gives "50".
        lbl_volume.Text = Math.Round(Bass.BASS_GetVolume * 100, 0)
        lbl_now.Text = "Aktueller Sender: " + f1.radio
        ' Tag errors are ignored, and the title label changes only when tags are found.
        Try
            Dim info As New TAG_INFO(f1.radiourl)
            If BassTags.BASS_TAG_GetFromURL(f1.stream, info) Then
                lbl_title.Text = info.artist.ToString + "-" + info.title.ToString
            End If
        Catch
        End Try
    End Sub

    Private Sub cmd_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_stop.Click
        f1.radio = ""
    End Sub
    Private Sub cmd_plus_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_plus.MouseDown
        vol_dir = "+"
        tim_volume.Start()
    End Sub
    Private Sub tim_volume_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_volume.Tick
        Select Case vol_dir
            Case "+"
                ' Each tick moves the volume by 0.01, one percent on the label; for example 0.50
                ' becomes 0.51 and shows "51".
                Bass.BASS_SetVolume(Bass.BASS_GetVolume + 0.01)
            Case "-"
                Bass.BASS_SetVolume(Bass.BASS_GetVolume - 0.01)
        End Select
        lbl_volume.Text = Math.Round(Bass.BASS_GetVolume * 100, 0)
    End Sub
    Private Sub cmd_minus_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_minus.MouseDown
        vol_dir = "-"
        tim_volume.Start()
    End Sub
    ''' <summary>
    ''' Handles both buttons, so releasing either one stops the stepping.
    ''' </summary>
    Private Sub cmd_minus_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmd_plus.MouseUp, cmd_minus.MouseUp
        tim_volume.Stop()
    End Sub

    Private Sub lv_radios_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_radios.DoubleClick
        If lv_radios.SelectedItems.Count = 0 Then Exit Sub
        start()
    End Sub

    Private Sub lv_radios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_radios.SelectedIndexChanged

    End Sub
End Class
