''' <summary>
''' The radio against the MariaDB server of the settings, with stations served here on 127.0.0.1.
''' </summary>
Public Class RadioTests
    ''' <summary>
    ''' Serves one listener a stream of silence with StreamTitle='titel' every 16 bytes, as a station does
    ''' when the request asks for metadata (Icy-MetaData: 1); returns the station's URL.
    ''' </summary>
    Private Shared Function sender(ByVal titel As String) As String
        ' Port 0 lets the system pick a free port, and the chosen port is read back from
        ' LocalEndpoint for the returned URL once Start has run.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim t As New Threading.Thread(
            Sub()
                Try
                    ' Only one connection is ever accepted, and the Finally below stops the
                    ' listener once it ends, so each URL serves a single listener.
                    Using c As Net.Sockets.TcpClient = listener.AcceptTcpClient(), s As Net.Sockets.NetworkStream = c.GetStream()
                        Dim anfrage As String = ""
                        Dim puffer(1023) As Byte
                        ' Reads until the blank line that ends the HTTP headers. The request path
                        ' is never checked, so any path in the URL works.
                        While Not anfrage.Contains(vbCrLf & vbCrLf)
                            anfrage &= Text.Encoding.ASCII.GetString(puffer, 0, s.Read(puffer, 0, puffer.Length))
                        End While
                        ' Lowercasing makes the header name case-insensitive, but the match still
                        ' needs exactly one space after the colon.
                        Dim metaint As Boolean = anfrage.ToLower().Contains("icy-metadata: 1")
                        Dim kopf As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & If(metaint, "icy-metaint: 16" & vbCrLf, "") & vbCrLf)
                        s.Write(kopf, 0, kopf.Length)
                        Dim meta As Byte() = Text.Encoding.UTF8.GetBytes("StreamTitle='" & titel & "';")
                        ' ICY metadata is sent in 16-byte blocks, so the text is padded with zero
                        ' bytes. For "Die Band - Das Lied": 13 + 19 + 2 = 34 bytes, (34 + 15) \ 16
                        ' = 3 blocks, so meta becomes 48 bytes.
                        ReDim Preserve meta(((meta.Length + 15) \ 16) * 16 - 1)
                        Do
                            ' Sixteen zero bytes of audio match icy-metaint 16, so a metadata
                            ' block follows every audio block.
                            s.Write(New Byte(15) {}, 0, 16)
                            ' The length byte counts 16-byte blocks, which is 3 in the example
                            ' above. The title is repeated after every audio block.
                            If metaint Then s.WriteByte(CByte(meta.Length \ 16)) : s.Write(meta, 0, meta.Length)
                            ' The loop has no exit; it ends when a write throws after the client
                            ' disconnects, and the empty Catch swallows that.
                            Threading.Thread.Sleep(50)
                        Loop
                    End Using
                Catch
                Finally
                    listener.Stop()
                End Try
            End Sub) With {.IsBackground = True}
        ' IsBackground keeps this endless thread from holding the test process open.
        t.Start()
        Return "http://127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port & "/stream"
    End Function

    Private Shared Function neuer_name() As String
        ' Eight random hex digits make a clash with station names already stored on the shared
        ' server unlikely.
        Return "Sender " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    <Fact>
    Sub Sender_eintragen_wiedergeben_Titel_zeigen_und_stoppen()
        Dim name As String = neuer_name()
        Dim url As String = sender("Die Band - Das Lied")
        Using f1 As Form1 = starten()
            Dim menu As main_menu = seite(f1)
            ' Shortened so the button text, which must show first the station name and then the
            ' title, changes within the waits below.
            menu.tim_radio_switch.Interval = 100
            tippen(menu.cmd_radio)
            Dim r As radio = seite(f1)
            ' Both answers are given before the click: first the station name, then the URL.
            beantworten(eingeben(name), eingeben(url))
            tippen(r.cmd_add_radio)
            ' Single throws unless exactly one list entry has the new name.
            r.lv_radios.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = name).Selected = True
            tippen(r.cmd_start)
            Assert.Same(menu, seite(f1))
            Assert.Equal(url, f1.radiourl)

            ' Each warten is followed by an Assert on the same condition, so a timeout fails the
            ' test.
            warten(Function() menu.cmd_radio.Text = "Radio: " & name)
            Assert.Equal("Radio: " & name, menu.cmd_radio.Text)
            warten(Function() menu.cmd_radio.Text = "Die Band - Das Lied")
            Assert.Equal("Die Band - Das Lied", menu.cmd_radio.Text)

            tippen(menu.cmd_radio)
            r = seite(f1)
            Assert.Equal("Aktueller Sender: " & name, r.lbl_now.Text)
            ' The radio page shows the title without the spaces around the dash that the main menu
            ' button keeps.
            Assert.Equal("Die Band-Das Lied", r.lbl_title.Text)
            tippen(r.cmd_stop)
            Assert.Equal("", f1.radio)
            Assert.Equal(0, f1.stream)
        End Using
    End Sub

    <Fact>
    Sub Vorhandener_Sendername_wird_gemeldet_und_neu_erfragt()
        Dim name As String = neuer_name()
        Dim zweiter As String = neuer_name()
        ' Creating the station on the server first makes the name a duplicate. Port 9 is only
        ' stored and never connected to.
        Serveraccess.createRadio(name, "http://127.0.0.1:9/eins")
        Using f1 As Form1 = starten()
            f1.load_site(Form1.seiten.Radio)
            Dim r As radio = seite(f1)
            ' Three answers: the duplicate name, then a new name after the message, then the URL.
            beantworten(eingeben(name), eingeben(zweiter), eingeben("http://127.0.0.1:9/zwei"))
            tippen(r.cmd_add_radio)
            Assert.Equal("Dieser Sendername ist bereits vorhanden!", CType(seite(f1), message).cmd_start.Text)
            Dim namen As String() = r.lv_radios.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
            ' Each name must appear exactly once, so the duplicate was not added a second time.
            Assert.Single(namen, name)
            Assert.Single(namen, zweiter)
        End Using
    End Sub

    Private Shared Sub halten(ByVal knopf As Control, ByVal millisekunden As Integer)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        ' OnMouseDown and OnMouseUp are protected, so reflection is used to press and release the
        ' button without real mouse input.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(knopf, {args})
        Dim ende As Date = Now.AddMilliseconds(millisekunden)
        warten(Function() Now >= ende)
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(knopf, {args})
    End Sub

    <Fact>
    Sub Plus_und_Minus_halten_aendert_die_Lautstaerke_in_Hundertstelschritten()
        Using f1 As Form1 = starten()
            ' A known start volume of 0.5 makes the expected BASS volume computable.
            Un4seen.Bass.Bass.BASS_SetVolume(0.5)
            f1.load_site(Form1.seiten.Radio)
            Dim r As radio = seite(f1)
            ' The label text is converted to Integer implicitly.
            Dim vorher As Integer = r.lbl_volume.Text
            halten(r.cmd_plus, 300)
            Dim lauter As Integer = r.lbl_volume.Text
            Assert.InRange(lauter - vorher, 1, 10)
            ' Each step is one hundredth. For example, 4 steps give 0.5 + 4 / 100 = 0.54, compared
            ' to 3 decimal places.
            Assert.Equal(0.5 + (lauter - vorher) / 100, Un4seen.Bass.Bass.BASS_GetVolume(), 3)

            ' After release the value must stay fixed for 200 ms, so the repeat stops with the
            ' mouse-up.
            Dim ende As Date = Now.AddMilliseconds(200)
            warten(Function() Now >= ende)
            Assert.Equal(lauter, CInt(r.lbl_volume.Text))
            halten(r.cmd_minus, 300)
            Assert.True(r.lbl_volume.Text < lauter)
        End Using
    End Sub
End Class
