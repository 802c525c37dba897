''' <summary>
''' The Einstellungen screen and the repository backend, with published repositories laid out in folders of their own.
''' </summary>
Public Class RepositoryTests
    Private Shared Function ordner() As String
        ' Each call gives a new, empty folder under the temp path; nothing deletes it.
        Dim pfad As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(pfad)
        Return pfad
    End Function

    Private Shared Sub info_schreiben(ByVal pfad As String, ByVal version As String)
        ' The comment line ends with vbCrLf and the others with vbLf. The read-back test expects
        ' the comment without a trailing carriage return.
        IO.File.WriteAllText(IO.Path.Combine(pfad, "info.fphrepo"), "name=Nachbar" & vbLf & "comment=Fahrplan des Nachbarn" & vbCrLf & "version=" & version & vbLf & "file=Nachbar.fph" & vbLf)
    End Sub

    ''' <summary>
    ''' A published repository named Nachbar with one timetable file; returns its folder.
    ''' </summary>
    Private Shared Function veroeffentlichen() As String
        Dim pfad As String = ordner()
        info_schreiben(pfad, "3")
        IO.File.WriteAllText(IO.Path.Combine(pfad, "Nachbar.fph"), "L;1;A" & vbLf)
        Return pfad
    End Function

    <Fact>
    Sub Einstellungen_fuegt_hinzu_meldet_Updates_und_loescht()
        Dim vorher As String = ELROREX.Drucker.Backend.Funktionen.datapath
        ' Points the data path at an empty folder so the list starts empty; the Finally restores
        ' the shared value for other tests.
        ELROREX.Drucker.Backend.Funktionen.datapath = ordner()
        Try
            Dim veroeffentlicht As String = veroeffentlichen()
            Using f1 As Form1 = starten()
                tippen(CType(seite(f1), main_menu).cmd_settings)
                Dim r As Repositorys = seite(f1)
                Assert.Equal("Repositorys verwalten", f1.lbl_title.Text)
                Assert.Empty(r.ListView1.Items)

                ' The first box gets an empty answer. The second gets the path typed in and is
                ' then closed directly, and neither click may add an entry.
                beantworten(eingeben(""), Sub(f)
                                              CType(f, InBox).txt_input.Text = "file://" & veroeffentlicht
                                              f.Close()
                                          End Sub)
                tippen(r.cmd_add_repo)
                tippen(r.cmd_add_repo)
                Assert.Empty(r.ListView1.Items)

                beantworten(eingeben("file://" & veroeffentlicht))
                tippen(r.cmd_add_repo)
                Assert.Equal({"Nachbar", "Fahrplan des Nachbarn"}, r.ListView1.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
                ' Adding copies the repository's files into a folder named after it under the data
                ' path.
                Dim lokal As String = IO.Path.Combine(ELROREX.Drucker.Backend.Funktionen.datapath, "Nachbar")
                Assert.Equal("L;1;A" & vbLf, IO.File.ReadAllText(IO.Path.Combine(lokal, "Nachbar.fph")))

                Dim gelesen As New List(Of String)
                ' The messages go into gelesen. With equal version 3 the count is 0; after the
                ' published info is raised to 4 it is 1.
                beantworten(bestaetigen(gelesen))
                tippen(r.cmd_check_updates)
                info_schreiben(veroeffentlicht, "4")
                beantworten(bestaetigen(gelesen))
                tippen(r.cmd_check_updates)
                Assert.Contains("Für 0 Repositorys gibt es eine neuere Version.", gelesen)
                Assert.Contains("Für 1 Repositorys gibt es eine neuere Version.", gelesen)

                r.ListView1.Items(0).Selected = True
                beantworten(bestaetigen(gelesen))
                tippen(r.cmd_rem_repo)
                Assert.Empty(r.ListView1.Items)
                ' Removing an entry also deletes its local folder.
                Assert.False(IO.Directory.Exists(lokal))
            End Using
        Finally
            ELROREX.Drucker.Backend.Funktionen.datapath = vorher
        End Try
    End Sub

    <Fact>
    Sub Info_wird_gelesen_und_mit_oder_ohne_Dateien_geschrieben()
        Dim quelle As New ELROREX.Drucker.Backend.Repository(veroeffentlichen())
        Dim nurInfo As String = ordner()
        ' With True only info.fphrepo is written, without the timetable file.
        quelle.save(nurInfo, True)
        Assert.Equal({"info.fphrepo"}, IO.Directory.GetFiles(nurInfo).Select(Function(f) IO.Path.GetFileName(f)))

        Dim ziel As String = ordner()
        quelle.save(ziel, False)
        Dim kopie As New ELROREX.Drucker.Backend.Repository(ziel)
        ' The url is empty because the info file written here has no url line.
        Assert.Equal({"Nachbar", "Fahrplan des Nachbarn", "3", "", "Nachbar.fph"}, {kopie.name, kopie.comment, kopie.version, kopie.url, kopie.files.Single()})
        Assert.True(IO.File.Exists(IO.Path.Combine(ziel, "Nachbar.fph")))
    End Sub

    <Fact>
    Sub Repository_ohne_URL_ist_immer_aktuell()
        Dim beispiel As New ELROREX.Drucker.Backend.Repository(IO.Path.Combine(ELROREX.Drucker.Backend.Funktionen.datapath, "Beispiel"))
        Assert.Equal("", beispiel.url)
        ' An empty url makes newest return True.
        Assert.True(beispiel.newest())
    End Sub
End Class
