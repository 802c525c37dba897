' Stand-in for BASS.NET (Un4seen.Bass), which no registry serves and which drives the sound device:
' no sound is made. A stream is the station's HTTP connection, asked for its metadata (Icy-MetaData: 1)
' and read on a thread that keeps the stream's current StreamTitle.
Namespace Un4seen.Bass
    Public Enum BASSInit
        BASS_DEVICE_DEFAULT = 0
    End Enum

    Public Enum BASSFlag
        BASS_DEFAULT = 0
    End Enum

    Public Delegate Sub DOWNLOADPROC(ByVal buffer As IntPtr, ByVal length As Integer, ByVal user As IntPtr)

    Public NotInheritable Class Bass
        Private Shared volume As Single = 1
        Private Shared lastHandle As Integer
        Friend Shared streams As New Dictionary(Of Integer, UrlStream)

        Public Shared Function BASS_Init(ByVal device As Integer, ByVal freq As Integer, ByVal flags As BASSInit, ByVal win As IntPtr) As Boolean
            Return True
        End Function

        Public Shared Function BASS_GetVolume() As Single
            Return volume
        End Function

        ''' <summary>
        ''' Sets the volume; a value outside 0 to 1 is refused.
        ''' </summary>
        Public Shared Function BASS_SetVolume(ByVal volume As Single) As Boolean
            If volume < 0 Or volume > 1 Then Return False
            Bass.volume = volume
            Return True
        End Function

        ''' <summary>
        ''' Opens url and returns the stream's handle, 0 when it can't be opened.
        ''' </summary>
        Public Shared Function BASS_StreamCreateURL(ByVal url As String, ByVal offset As Integer, ByVal flags As BASSFlag, ByVal proc As DOWNLOADPROC, ByVal user As IntPtr) As Integer
            Try
                Dim request As Net.WebRequest = Net.WebRequest.Create(url)
                request.Headers.Add("Icy-MetaData", "1")
                Dim s As New UrlStream(request.GetResponse())
                lastHandle += 1
                streams(lastHandle) = s
                Return lastHandle
            Catch
                Return 0
            End Try
        End Function

        Public Shared Function BASS_ChannelPlay(ByVal handle As Integer, ByVal restart As Boolean) As Boolean
            If Not streams.ContainsKey(handle) Then Return False
            Dim t As New Threading.Thread(AddressOf streams(handle).read) With {.IsBackground = True}
            t.Start()
            Return True
        End Function

        Public Shared Function BASS_StreamFree(ByVal handle As Integer) As Boolean
            If Not streams.ContainsKey(handle) Then Return False
            streams(handle).response.Close()
            streams.Remove(handle)
            Return True
        End Function
    End Class

    Friend Class UrlStream
        Friend response As Net.WebResponse
        Friend title As String
        Private metaint As Integer

        Sub New(ByVal response As Net.WebResponse)
            Me.response = response
            Integer.TryParse(response.Headers("icy-metaint"), metaint)
        End Sub

        ''' <summary>
        ''' Reads the stream until it ends or is freed: after every metaint bytes of audio comes one byte
        ''' giving the metadata's length in 16-byte blocks, then the metadata, such as StreamTitle='...';
        ''' </summary>
        Friend Sub read()
            Try
                Dim s As IO.Stream = response.GetResponseStream()
                Do
                    bytes(s, If(metaint = 0, 4096, metaint))
                    If metaint = 0 Then Continue Do
                    Dim meta As String = Text.Encoding.UTF8.GetString(bytes(s, bytes(s, 1)(0) * 16))
                    Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(meta, "StreamTitle='(.*?)';")
                    If m.Success Then title = m.Groups(1).Value
                Loop
            Catch
            End Try
        End Sub

        Private Function bytes(ByVal s As IO.Stream, ByVal count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim pos As Integer = 0
            While pos < count
                Dim n As Integer = s.Read(buffer, pos, count - pos)
                If n = 0 Then Throw New IO.EndOfStreamException()
                pos += n
            End While
            Return buffer
        End Function
    End Class
End Namespace

Namespace Un4seen.Bass.AddOn.Tags
    Public Class TAG_INFO
        Public filename As String
        Public artist As String = ""
        Public title As String = ""

        Public Sub New(ByVal filename As String)
            Me.filename = filename
        End Sub
    End Class

    Public NotInheritable Class BassTags
        ''' <summary>
        ''' Fills artist and title from the stream's current StreamTitle='Artist - Title'; False when it sent none.
        ''' </summary>
        Public Shared Function BASS_TAG_GetFromURL(ByVal stream As Integer, ByVal tags As TAG_INFO) As Boolean
            If Not Bass.streams.ContainsKey(stream) OrElse Bass.streams(stream).title Is Nothing Then Return False
            Dim teile As String() = Bass.streams(stream).title.Split({" - "}, 2, StringSplitOptions.None)
            tags.title = teile(teile.Length - 1)
            If teile.Length = 2 Then tags.artist = teile(0)
            Return True
        End Function
    End Class
End Namespace
