Namespace ELROREX.Drucker.Backend

    Public Module Funktionen
        ''' <summary>
        ''' Der Ordner mit den Repositorys, aus der Einstellung datapath (relativ zum Programmordner).
        ''' </summary>
        Public datapath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Global.System.Configuration.ConfigurationManager.AppSettings("datapath"))
    End Module

    ''' <summary>
    ''' Ein Repository mit Fahrplänen: ein lokaler Ordner oder eine veröffentlichte URL (http:// oder file://),
    ''' beschrieben von seiner info.fphrepo (name=, comment=, version=, url= und je Datei file=).
    ''' </summary>
    Public Class Repository
        Public name As String = ""
        Public comment As String = ""
        Public version As String = ""
        Public url As String = ""
        Public files As New List(Of String)
        Private source As String

        Public Sub New(ByVal source As String)
            Me.source = source
            For Each zeile As String In Text.Encoding.UTF8.GetString(laden("info.fphrepo")).Split(ControlChars.Lf)
                Dim teile As String() = zeile.TrimEnd(ControlChars.Cr).Split({"="c}, 2)
                If teile.Length < 2 Then Continue For
                Select Case teile(0)
                    Case "name" : name = teile(1)
                    Case "comment" : comment = teile(1)
                    Case "version" : version = teile(1)
                    Case "url" : url = teile(1)
                    Case "file" : files.Add(teile(1))
                End Select
            Next
            If source.Contains("://") Then url = source
        End Sub

        Private Function laden(ByVal datei As String) As Byte()
            Using wc As New Net.WebClient
                Return wc.DownloadData(source & "/" & datei)
            End Using
        End Function

        Public ReadOnly Property localpath As String
            Get
                Return IO.Path.Combine(Funktionen.datapath, name)
            End Get
        End Property

        ''' <summary>
        ''' Schreibt info.fphrepo nach path und, wenn nurInfo False ist, alle Dateien des Repositorys.
        ''' </summary>
        Public Sub save(ByVal path As String, ByVal nurInfo As Boolean)
            IO.Directory.CreateDirectory(path)
            Dim info As String = "name=" & name & vbLf & "comment=" & comment & vbLf & "version=" & version & vbLf & "url=" & url & vbLf
            For Each f As String In files
                info &= "file=" & f & vbLf
                If Not nurInfo Then IO.File.WriteAllBytes(IO.Path.Combine(path, f), laden(f))
            Next
            IO.File.WriteAllText(IO.Path.Combine(path, "info.fphrepo"), info)
        End Sub

        ''' <summary>
        ''' True, wenn die veröffentlichte Version gleich der lokalen ist; ein Repository ohne URL ist immer aktuell.
        ''' </summary>
        Public Function newest() As Boolean
            If url = "" Then Return True
            Return New Repository(url).version = version
        End Function
    End Class

End Namespace
