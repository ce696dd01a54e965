' Stand-in for the BassLib2 wrapper of BASS and BASS_FX: the streams behind its handles.
' No sound device exists and it makes no sound; files are decoded only to learn their format and
' length and to read peak levels. WAV through NAudio.Core, MP3 through NLayer, Ogg Vorbis through NVorbis.
Imports System.Globalization
Imports System.IO
Imports NAudio.Wave
Imports NLayer
Imports NVorbis

Namespace BassLib2

    ' One playback: a source stream and, once made, its tempo stream. Positions and lengths are
    ' bytes of 16-bit PCM of the source: frames x channels x 2.
    Friend Class Chan
        Public Handle, FxHandle As Integer
        Public Path, Kind As String
        Public Freq, Chans, Rate As Integer
        Public Length As Long
        Public Decode As Boolean
        Public Pos As Double
        Public State As Bass.PlayingMode = Bass.PlayingMode.BASS_ACTIVE_STOPPED
        Public Tempo, Pitch As Single
        Public Volume As Integer = 100
        Public Pan As Integer

        ' Decoders used for levels. NLayer cannot seek reliably, so an MP3 is decoded whole.
        Private Pcm As Short()
        Private Wav As WaveFileReader
        Private WavSamples As ISampleProvider
        Private Ogg As VorbisReader

        ' The last MP3 decoded, so opening the same file again (the program does) costs nothing.
        Private Shared CacheKey As String, CachePcm As Short(), CacheFreq, CacheChans As Integer

        Public ReadOnly Property Name As String
            Get
                Return "stream " & Handle
            End Get
        End Property

        Public ReadOnly Property BytesPerSecond As Integer
            Get
                Return Freq * Chans * 2
            End Get
        End Property

        Public Function Align(bytes As Double) As Long
            Return CLng(Math.Floor(bytes / (Chans * 2))) * Chans * 2
        End Function

        Public Function At(bytes As Double) As String
            Return (bytes / BytesPerSecond).ToString("0.00", CultureInfo.InvariantCulture) & " s"
        End Function

        ' The file as its decoder gives it (chosen by container: RIFF is WAV, OggS is Ogg Vorbis,
        ' anything else is tried as MP3), or Nothing if the decoder does not accept it. Throws
        ' only if the file cannot be read.
        Public Shared Function Open(fileName As String) As Chan
            Dim head(3) As Byte
            Using fs = File.OpenRead(fileName)
                fs.Read(head, 0, 4)
            End Using
            Dim magic As String = Text.Encoding.ASCII.GetString(head)
            Dim c As New Chan With {.Path = fileName, .Kind = If(magic = "RIFF", "WAV", If(magic = "OggS", "OGG", "MP3"))}
            Try
                If c.Probe() Then Return c
            Catch ex As Exception When Not TypeOf ex Is OutOfMemoryException
            End Try
            Return Nothing
        End Function

        Private Function Probe() As Boolean
            Dim frames As Long
            Select Case Kind
                Case "WAV"
                    Using fs = File.OpenRead(Path), r As New WaveFileReader(fs)
                        SamplesOf(r)   ' throws for encodings it cannot turn into samples
                        Freq = r.WaveFormat.SampleRate : Chans = r.WaveFormat.Channels
                        frames = r.Length \ r.WaveFormat.BlockAlign
                    End Using
                Case "OGG"
                    Using fs = File.OpenRead(Path), r As New VorbisReader(fs, False)
                        Freq = r.SampleRate : Chans = r.Channels : frames = r.TotalSamples
                    End Using
                Case "MP3"
                    DecodeMp3()
                    frames = Pcm.Length \ Math.Max(Chans, 1)
            End Select
            Rate = Freq
            Length = frames * Chans * 2
            Return Freq > 0 AndAlso Chans > 0 AndAlso frames > 0
        End Function

        ' Float samples from a WAV reader. An extensible header is read as the plain PCM (1) or
        ' float (3) format named by the first two bytes of its sub-format GUID.
        Private Shared Function SamplesOf(r As WaveFileReader) As ISampleProvider
            Dim f = r.WaveFormat
            If f.Encoding <> WaveFormatEncoding.Extensible Then Return r.ToSampleProvider()
            Dim tag As Integer = BitConverter.ToUInt16(DirectCast(f, WaveFormatExtraData).ExtraData, 6)
            If tag <> 1 AndAlso tag <> 3 Then Throw New NotSupportedException("WAV sub-format " & tag)
            Dim std = If(tag = 3, WaveFormat.CreateIeeeFloatWaveFormat(f.SampleRate, f.Channels),
                                  New WaveFormat(f.SampleRate, f.BitsPerSample, f.Channels))
            Return New RawSourceWaveStream(r, std).ToSampleProvider()
        End Function

        Private Sub DecodeMp3()
            Dim info As New FileInfo(Path)
            Dim key As String = info.FullName & "|" & info.Length & "|" & info.LastWriteTimeUtc.Ticks
            If key <> CacheKey Then
                Using fs = File.OpenRead(Path), m As New MpegFile(fs)
                    Dim list As New List(Of Short)
                    Dim buf(8191) As Single, n As Integer
                    Do
                        n = m.ReadSamples(buf, 0, buf.Length)
                        For i As Integer = 0 To n - 1
                            list.Add(CShort(Math.Max(-32768, Math.Min(32767, Math.Round(buf(i) * 32768)))))
                        Next
                    Loop While n > 0
                    CacheKey = key : CachePcm = list.ToArray() : CacheFreq = m.SampleRate : CacheChans = m.Channels
                End Using
            End If
            Pcm = CachePcm : Freq = CacheFreq : Chans = CacheChans
        End Sub

        Public Shared Sub ClearCache()
            CacheKey = Nothing : CachePcm = Nothing
        End Sub

        Public Sub Close()
            If Wav IsNot Nothing Then Wav.Dispose()
            If Ogg IsNot Nothing Then Ogg.Dispose()
            Wav = Nothing : WavSamples = Nothing : Ogg = Nothing : Pcm = Nothing
        End Sub

        ' Peak levels of about 20 ms from the current position: left in the low 16 bits, right in
        ' the high 16 bits, 0..32768 each, after this channel's volume and pan.
        Public Function Level() As Integer
            Dim start As Long = Align(Pos) \ (Chans * 2)
            Dim n As Integer = CInt(Math.Min(Math.Max(1, Freq \ 50), Length \ (Chans * 2) - start))
            If n <= 0 Then Return 0
            Dim s As Single() = ReadFrames(start, n)
            Dim left, right As Single
            For i As Integer = 0 To n - 1
                left = Math.Max(left, Math.Abs(s(i * Chans)))
                right = Math.Max(right, Math.Abs(s(i * Chans + Math.Min(1, Chans - 1))))
            Next
            left *= Volume / 100.0F * Math.Min(1, (100 - Pan) / 100.0F)
            right *= Volume / 100.0F * Math.Min(1, (100 + Pan) / 100.0F)
            Return Peak(left) Or (Peak(right) << 16)
        End Function

        Private Shared Function Peak(v As Single) As Integer
            Return CInt(Math.Min(32768, Math.Round(v * 32768)))
        End Function

        ' Interleaved samples of n frames from frame start; short at the end of the file.
        Private Function ReadFrames(start As Long, n As Integer) As Single()
            Dim buf(n * Chans - 1) As Single
            Dim read As Func(Of Single(), Integer, Integer, Integer)
            Select Case Kind
                Case "MP3"
                    For i As Integer = 0 To buf.Length - 1
                        If start * Chans + i >= Pcm.Length Then Exit For
                        buf(i) = Pcm(CInt(start * Chans + i)) / 32768.0F
                    Next
                    Return buf
                Case "WAV"
                    If Wav Is Nothing Then Wav = New WaveFileReader(Path) : WavSamples = SamplesOf(Wav)
                    Wav.Position = start * Wav.WaveFormat.BlockAlign
                    read = AddressOf WavSamples.Read
                Case Else
                    If Ogg Is Nothing Then Ogg = New VorbisReader(Path)
                    Ogg.SamplePosition = start
                    read = AddressOf Ogg.ReadSamples
            End Select
            Dim got As Integer = 0
            Do While got < buf.Length
                Dim r As Integer = read(buf, got, buf.Length - got)
                If r <= 0 Then Exit Do
                got += r
            Loop
            Return buf
        End Function
    End Class

    ' A parametric EQ band set on a playback through one of its handles.
    Friend Class EqFx
        Public Handle, OnHandle As Integer
        Public Chan As Chan
        Public Center, Bandwidth, Gain As Single
    End Class

End Namespace
