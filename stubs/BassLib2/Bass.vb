' Stand-in for the BassLib2 wrapper of BASS and BASS_FX, written from the calls the program makes.
' No sound device exists and it makes no sound: files are really decoded (WAV, MP3, Ogg Vorbis),
' positions advance with the clock, and every change of what the device would play is written
' as one line to standard error.
Imports System.Globalization
Imports System.IO

Namespace BassLib2

    Public Class Bass

        Public Enum BassBool
            BASS_FALSE = 0
            BASS_TRUE = 1
        End Enum

        Public Enum StreamCreateFile
            BASS_STREAM_DECODE = &H200000
        End Enum

        Public Enum PlayingMode
            BASS_ACTIVE_STOPPED = 0
            BASS_ACTIVE_PLAYING = 1
            BASS_ACTIVE_PAUSED = 2
        End Enum

        ''' <summary>
        ''' Holds only the sample rate and the channel count, while the real BASS structure also
        ''' carries the flags, the channel type and more.
        ''' </summary>
        Public Structure BASS_CHANNELINFO
            Public freq As Integer
            Public chans As Integer
        End Structure

        Public Structure BASS_FXPARAMEQ
            Public fCenter As Single
            Public fBandwidth As Single
            Public fGain As Single
        End Structure

        ' Error codes set by the stand-in; BASS_GetErrorDescription explains each one.
        Friend Const ERR_OK As Integer = 0, ERR_MEM As Integer = 1, ERR_FILEOPEN As Integer = 2,
            ERR_HANDLE As Integer = 5, ERR_POSITION As Integer = 7, ERR_INIT As Integer = 8,
            ERR_START As Integer = 9, ERR_ALREADY As Integer = 14, ERR_ILLTYPE As Integer = 19,
            ERR_ILLPARAM As Integer = 20, ERR_NOPLAY As Integer = 24, ERR_DECODE As Integer = 38,
            ERR_FILEFORM As Integer = 41, ERR_NOTDECODE As Integer = 42

        ' Everything below is shared and guarded by Gate. A tempo stream's handle maps to the
        ' same Chan as its source, so a Chan is one playback whichever handle names it.
        Friend Shared ReadOnly Gate As New Object
        Friend Shared ReadOnly Streams As New Dictionary(Of Integer, Chan)
        Friend Shared ReadOnly Effects As New Dictionary(Of Integer, EqFx)
        ''' <summary>
        ''' One error code is shared by every thread here, while real BASS keeps the last error for
        ''' each thread, so a call on another thread can replace the code before BASS_ErrorGetCode
        ''' reads it.
        ''' </summary>
        Private Shared LastHandle, LastError As Integer
        Private Shared Inited As Boolean
        Private Shared Output As PlayingMode = PlayingMode.BASS_ACTIVE_STOPPED
        Private Shared Volume As Integer = 100
        Private Shared ReadOnly Clock As Stopwatch = Stopwatch.StartNew()
        Private Shared LastTick As Double

#Region "Helpers"
        Friend Shared Sub Log(text As String)
            Console.Error.WriteLine("BASS stand-in: " & text)
        End Sub

        Friend Shared Function Ok() As BassBool
            LastError = ERR_OK
            Return BassBool.BASS_TRUE
        End Function

        Friend Shared Function Fail(code As Integer) As BassBool
            LastError = code
            Return BassBool.BASS_FALSE
        End Function

        Friend Shared Function NewHandle() As Integer
            LastHandle += 1
            Return LastHandle
        End Function

        ' One entry per playback (the source handle), copied so callers may change Streams.
        Friend Shared Function Sources() As List(Of Chan)
            Return Streams.Where(Function(kv) kv.Key = kv.Value.Handle).Select(Function(kv) kv.Value).ToList()
        End Function

        ' Brings every position up to now at the rate in force since the last call, so any change
        ' made after it (tempo, pause, seek...) takes effect from this moment.
        Friend Shared Sub Tick()
            Dim now As Double = Clock.Elapsed.TotalSeconds
            Dim dt As Double = now - LastTick
            LastTick = now
            If Output <> PlayingMode.BASS_ACTIVE_PLAYING Then Return
            For Each c In Sources()
                If c.State <> PlayingMode.BASS_ACTIVE_PLAYING Then Continue For
                c.Pos += dt * c.Rate * c.Chans * 2 * (100 + c.Tempo) / 100
                If c.Pos >= c.Length Then
                    c.Pos = c.Length
                    c.State = PlayingMode.BASS_ACTIVE_STOPPED
                    Log(c.Name & " ended at " & c.At(c.Pos))
                End If
            Next
        End Sub

        ' Brings positions up to now and returns the playback a handle names, or Nothing.
        Friend Shared Function Find(handle As Integer) As Chan
            Tick()
            Dim c As Chan = Nothing
            Streams.TryGetValue(handle, c)
            Return c
        End Function

        Friend Shared Sub StopChan(c As Chan, how As String)
            If c.State = PlayingMode.BASS_ACTIVE_STOPPED Then Return
            c.State = PlayingMode.BASS_ACTIVE_STOPPED
            Log(c.Name & " " & how & " at " & c.At(c.Pos))
        End Sub

        ' Frees the tempo stream of a playback and the effects set on it. A decoding source
        ' cannot play without it, so the playback stops.
        Friend Shared Sub FreeTempo(c As Chan)
            If c.Decode Then c.State = PlayingMode.BASS_ACTIVE_STOPPED
            Streams.Remove(c.FxHandle)
            For Each e In Effects.Values.Where(Function(x) x.OnHandle = c.FxHandle).ToList()
                Effects.Remove(e.Handle)
            Next
            Log("tempo stream " & c.FxHandle & " on " & c.Name & " freed")
            c.FxHandle = 0 : c.Tempo = 0 : c.Pitch = 0
        End Sub
#End Region

#Region "Device"
        ''' <summary>
        ''' The device number, flags, window and class id are accepted and ignored, so this fails
        ''' only when already initialised, while real BASS fails for a device that does not exist.
        ''' </summary>
        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As Integer, win As Integer, clsid As Object) As BassBool
            SyncLock Gate
                If Inited Then Return Fail(ERR_ALREADY)
                Tick()
                Inited = True : Output = PlayingMode.BASS_ACTIVE_PLAYING : Volume = 100
                Log("output device " & device & " initialised at " & freq & " Hz (stand-in, silent)")
                Return Ok()
            End SyncLock
        End Function

        ' Starts the output and resumes every paused channel.
        Public Shared Function BASS_Start() As BassBool
            SyncLock Gate
                If Not Inited Then Return Fail(ERR_INIT)
                Tick()
                If Output <> PlayingMode.BASS_ACTIVE_PLAYING Then Log("output started")
                Output = PlayingMode.BASS_ACTIVE_PLAYING
                For Each c In Sources().Where(Function(x) x.State = PlayingMode.BASS_ACTIVE_PAUSED)
                    c.State = PlayingMode.BASS_ACTIVE_PLAYING
                    Log(c.Name & " resumed at " & c.At(c.Pos))
                Next
                Return Ok()
            End SyncLock
        End Function

        Public Shared Function BASS_Pause() As BassBool
            SyncLock Gate
                If Not Inited Then Return Fail(ERR_INIT)
                Tick()
                If Output = PlayingMode.BASS_ACTIVE_STOPPED Then Return Fail(ERR_START)
                If Output = PlayingMode.BASS_ACTIVE_PLAYING Then Log("output paused")
                Output = PlayingMode.BASS_ACTIVE_PAUSED
                Return Ok()
            End SyncLock
        End Function

        ' Stops the output and every channel on it.
        Public Shared Function BASS_Stop() As BassBool
            SyncLock Gate
                If Not Inited Then Return Fail(ERR_INIT)
                Tick()
                For Each c In Sources()
                    StopChan(c, "stopped")
                Next
                If Output <> PlayingMode.BASS_ACTIVE_STOPPED Then Log("output stopped")
                Output = PlayingMode.BASS_ACTIVE_STOPPED
                Return Ok()
            End SyncLock
        End Function

        Public Shared Function BASS_Free() As BassBool
            SyncLock Gate
                If Not Inited Then Return Fail(ERR_INIT)
                Tick()
                Dim all = Sources()
                For Each c In all
                    c.Close()
                Next
                Streams.Clear() : Effects.Clear() : Chan.ClearCache()
                Inited = False : Output = PlayingMode.BASS_ACTIVE_STOPPED
                Log("output device freed, " & all.Count & " stream(s) released")
                Return Ok()
            End SyncLock
        End Function

        ' Output volume, 0 to 100.
        Public Shared Function BASS_SetVolume(volume As Integer) As BassBool
            SyncLock Gate
                If Not Inited Then Return Fail(ERR_INIT)
                If volume < 0 OrElse volume > 100 Then Return Fail(ERR_ILLPARAM)
                Tick()
                If volume <> Bass.Volume Then Log("output volume " & volume & "%")
                Bass.Volume = volume
                Return Ok()
            End SyncLock
        End Function

        Public Shared Function BASS_ErrorGetCode() As Integer
            SyncLock Gate
                Return LastError
            End SyncLock
        End Function

        Public Function BASS_GetErrorDescription(code As Integer) As String
            Select Case code
                Case ERR_OK : Return "No error."
                Case ERR_MEM : Return "There is not enough memory to decode the file."
                Case ERR_FILEOPEN : Return "The file could not be found or opened."
                Case ERR_HANDLE : Return "The handle is not a valid stream, tempo stream or effect."
                Case ERR_POSITION : Return "The position is before the start or past the end of the stream."
                Case ERR_INIT : Return "The output device is not initialised; call BASS_Init first."
                Case ERR_START : Return "The output is stopped; call BASS_Start first."
                Case ERR_ALREADY : Return "Already done: the device is initialised, the channel is paused or it has a tempo stream."
                Case ERR_ILLTYPE : Return "The effect type is not supported; only the parametric EQ (7) is."
                Case ERR_ILLPARAM : Return "A parameter is out of range or not supported."
                Case ERR_NOPLAY : Return "The channel is not playing."
                Case ERR_DECODE : Return "A decoding stream cannot be played or paused itself; use its tempo stream."
                Case ERR_FILEFORM : Return "The file is not in a supported format (WAV, MP3 or Ogg Vorbis)."
                Case ERR_NOTDECODE : Return "A tempo stream needs a source made with BASS_STREAM_DECODE."
                Case Else : Return "Unknown error code " & code & "."
            End Select
        End Function

        ' Seconds as clock text, h:mm:ss.
        Public Function FixTimespan(seconds As Double) As String
            If Double.IsNaN(seconds) OrElse Double.IsInfinity(seconds) Then seconds = 0
            Dim t As Long = CLng(Math.Floor(Math.Abs(seconds)))
            Return If(seconds <= -1, "-", "") & String.Format("{0}:{1:00}:{2:00}", t \ 3600, (t \ 60) Mod 60, t Mod 60)
        End Function
#End Region

#Region "Streams"
        ' Opens a WAV, MP3 or Ogg Vorbis file as a whole; memory streams and file sections are not supported.
        Public Shared Function BASS_StreamCreateFile(mem As BassBool, file As String, offset As Long, length As Long, flags As StreamCreateFile) As Integer
            SyncLock Gate
                If Not Inited Then Return Fail(ERR_INIT)
                If mem <> BassBool.BASS_FALSE OrElse offset <> 0 OrElse length <> 0 Then Return Fail(ERR_ILLPARAM)
                Tick()
                Dim c As Chan
                Try
                    c = Chan.Open(file)
                Catch ex As OutOfMemoryException
                    Return Fail(ERR_MEM)
                Catch ex As Exception
                    Return Fail(ERR_FILEOPEN)
                End Try
                If c Is Nothing Then Return Fail(ERR_FILEFORM)
                c.Handle = NewHandle()
                c.Decode = (flags And StreamCreateFile.BASS_STREAM_DECODE) <> 0
                Streams(c.Handle) = c
                Log(String.Format("{0} created: {1} ({2}, {3} Hz, {4} ch, {5}, {6} bytes)",
                    c.Name, Path.GetFileName(file), c.Kind, c.Freq, c.Chans, c.At(c.Length), c.Length))
                Ok()
                Return c.Handle
            End SyncLock
        End Function

        ' Frees a stream. Freeing a source also frees its tempo stream and effects.
        Public Shared Function BASS_StreamFree(handle As Integer) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                If handle = c.FxHandle Then
                    FreeTempo(c)
                    Return Ok()
                End If
                c.Close()
                Streams.Remove(c.Handle) : Streams.Remove(c.FxHandle)
                For Each e In Effects.Values.Where(Function(x) x.Chan Is c).ToList()
                    Effects.Remove(e.Handle)
                Next
                Log(c.Name & " freed")
                Return Ok()
            End SyncLock
        End Function

        ' Plays a tempo stream (or a non-decoding stream). Flush TRUE restarts it from the start.
        Public Shared Function BASS_StreamPlay(handle As Integer, flush As BassBool, flags As Integer) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                If handle = c.Handle AndAlso c.Decode Then Return Fail(ERR_DECODE)
                If Output = PlayingMode.BASS_ACTIVE_STOPPED Then Return Fail(ERR_START)
                If flush <> BassBool.BASS_FALSE Then c.Pos = 0
                If c.State <> PlayingMode.BASS_ACTIVE_PLAYING OrElse flush <> BassBool.BASS_FALSE Then
                    Log(c.Name & If(c.State = PlayingMode.BASS_ACTIVE_PAUSED, " resumed at ", " playing from ") & c.At(c.Pos) &
                        String.Format(CultureInfo.InvariantCulture, " (tempo {0:+0.#;-0.#;0}%, pitch {1:+0.#;-0.#;0} semitones)", c.Tempo, c.Pitch))
                End If
                c.State = PlayingMode.BASS_ACTIVE_PLAYING
                Return Ok()
            End SyncLock
        End Function

        Public Shared Function BASS_StreamGetLength(handle As Integer) As Long
            SyncLock Gate
                Dim c = Find(handle)
                ' A bad handle gives 0 here, because BASS_FALSE widens to 0, while real BASS
                ' returns -1 as the length on error.
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                Ok()
                Return c.Length
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelStop(handle As Integer) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                StopChan(c, "stopped")
                Return Ok()
            End SyncLock
        End Function

        ' Pauses a playing channel through its tempo stream (or a non-decoding stream).
        Public Shared Function BASS_ChannelPause(handle As Integer) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                If handle = c.Handle AndAlso c.Decode Then Return Fail(ERR_DECODE)
                If c.State = PlayingMode.BASS_ACTIVE_PAUSED Then Return Fail(ERR_ALREADY)
                If c.State = PlayingMode.BASS_ACTIVE_STOPPED Then Return Fail(ERR_NOPLAY)
                c.State = PlayingMode.BASS_ACTIVE_PAUSED
                Log(c.Name & " paused at " & c.At(c.Pos))
                Return Ok()
            End SyncLock
        End Function

        ' A playing channel counts as paused while the output is paused.
        Public Shared Function BASS_ChannelIsActive(handle As Integer) As PlayingMode
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then
                    Fail(ERR_HANDLE)
                    Return PlayingMode.BASS_ACTIVE_STOPPED
                End If
                Ok()
                If c.State = PlayingMode.BASS_ACTIVE_PLAYING AndAlso Output <> PlayingMode.BASS_ACTIVE_PLAYING Then Return PlayingMode.BASS_ACTIVE_PAUSED
                Return c.State
            End SyncLock
        End Function

        ' Position in bytes of 16-bit PCM of the source, on a whole frame.
        Public Shared Function BASS_ChannelGetPosition(handle As Integer) As Long
            SyncLock Gate
                Dim c = Find(handle)
                ' A bad handle gives position 0 here, while real BASS returns -1 on error, so a
                ' failed call cannot be told from the start of the stream.
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                Ok()
                Return c.Align(c.Pos)
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelSetPosition(handle As Integer, pos As Long) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                If pos < 0 OrElse pos > c.Length Then Return Fail(ERR_POSITION)
                c.Pos = c.Align(pos)
                Log(c.Name & " position set to " & c.At(c.Pos))
                Return Ok()
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelBytes2Seconds(handle As Integer, pos As Long) As Double
            SyncLock Gate
                Dim c = Find(handle)
                ' A bad handle gives 0 seconds here, while real BASS returns a negative value on
                ' error.
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                Ok()
                Return pos / c.BytesPerSecond
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelGetInfo(handle As Integer, ByRef info As BASS_CHANNELINFO) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                info.freq = c.Freq
                info.chans = c.Chans
                Return Ok()
            End SyncLock
        End Function

        ' Sample rate (100..200000 Hz), volume (0..100) and pan (-100..100); -1 leaves rate or volume as is.
        Public Shared Function BASS_ChannelSetAttributes(handle As Integer, freq As Integer, volume As Integer, pan As Integer) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                If (freq <> -1 AndAlso (freq < 100 OrElse freq > 200000)) OrElse (volume <> -1 AndAlso (volume < 0 OrElse volume > 100)) _
                    OrElse pan < -100 OrElse pan > 100 Then Return Fail(ERR_ILLPARAM)
                If freq <> -1 AndAlso freq <> c.Rate Then Log(c.Name & " sample rate " & freq & " Hz") : c.Rate = freq
                If volume <> -1 AndAlso volume <> c.Volume Then Log(c.Name & " volume " & volume & "%") : c.Volume = volume
                If pan <> c.Pan Then Log(c.Name & " pan " & pan) : c.Pan = pan
                Return Ok()
            End SyncLock
        End Function

        ' Left peak in the low 16 bits and right peak in the high 16 bits (0..32768 each), from about
        ' 20 ms of decoded samples at the current position, after the channel's volume and pan.
        ' 0 when the playback is not playing or the handle does not exist.
        Public Shared Function BASS_ChannelGetLevel(handle As Integer) As Integer
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                ' A bad handle and a channel that is not playing both return 0 here, because
                ' BASS_FALSE widens to 0, while real BASS returns -1 for both errors. Here a
                ' failure reads as silence in both bars.
                If c.State <> PlayingMode.BASS_ACTIVE_PLAYING OrElse Output <> PlayingMode.BASS_ACTIVE_PLAYING Then Return Fail(ERR_NOPLAY)
                Try
                    Dim level As Integer = c.Level()
                    Ok()
                    Return level
                Catch ex As Exception
                    Return Fail(ERR_FILEFORM)
                End Try
            End SyncLock
        End Function
#End Region

#Region "Effects"
        ' Type 7 is a parametric EQ band; it starts flat (gain 0).
        Public Shared Function BASS_ChannelSetFX(handle As Integer, type As Integer) As Integer
            SyncLock Gate
                Dim c = Find(handle)
                If c Is Nothing Then Return Fail(ERR_HANDLE)
                ' Only the parametric EQ is accepted, while real BASS also takes the other DirectX
                ' 8 effect types, numbered 0 to 8. Any of those fails here with ERR_ILLTYPE.
                If type <> 7 Then Return Fail(ERR_ILLTYPE)
                Dim e As New EqFx With {.Handle = NewHandle(), .Chan = c, .OnHandle = handle, .Center = 1000, .Bandwidth = 12}
                Effects(e.Handle) = e
                Log(c.Name & " EQ band " & e.Handle & " added (flat)")
                Ok()
                Return e.Handle
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelRemoveFX(handle As Integer, fx As Integer) As BassBool
            SyncLock Gate
                Dim c = Find(handle)
                Dim e As EqFx = Nothing
                If c Is Nothing OrElse Not Effects.TryGetValue(fx, e) OrElse e.Chan IsNot c Then Return Fail(ERR_HANDLE)
                Effects.Remove(fx)
                Log(c.Name & " EQ band " & fx & " removed")
                Return Ok()
            End SyncLock
        End Function

        ' Centre (below half the sample rate), bandwidth 1..36 semitones, gain -15..15 dB.
        Public Shared Function BASS_FXSetParameters(fx As Integer, par As BASS_FXPARAMEQ) As BassBool
            SyncLock Gate
                Tick()
                Dim e As EqFx = Nothing
                If Not Effects.TryGetValue(fx, e) Then Return Fail(ERR_HANDLE)
                ' Any centre above 0 and below half the rate passes here, while real BASS takes
                ' only 80 to 16000 Hz and at most a third of the channel's rate. For example, at
                ' 44100 Hz a 20000 Hz centre passes here, but real BASS allows at most 14700 Hz.
                If par.fCenter <= 0 OrElse par.fCenter >= e.Chan.Freq / 2 OrElse par.fBandwidth < 1 OrElse par.fBandwidth > 36 _
                    OrElse par.fGain < -15 OrElse par.fGain > 15 Then Return Fail(ERR_ILLPARAM)
                If par.fCenter <> e.Center OrElse par.fBandwidth <> e.Bandwidth OrElse par.fGain <> e.Gain Then
                    Log(String.Format(CultureInfo.InvariantCulture, "{0} EQ band {1}: {2} Hz, bandwidth {3} semitones, gain {4:+0.#;-0.#;0} dB",
                        e.Chan.Name, fx, par.fCenter, par.fBandwidth, par.fGain))
                End If
                e.Center = par.fCenter : e.Bandwidth = par.fBandwidth : e.Gain = par.fGain
                Return Ok()
            End SyncLock
        End Function
#End Region

    End Class

    ' The program only constructs it.
    Public Class BassWMA
    End Class

    Public Class BassFX

        ' Makes the tempo stream that plays a decoding source.
        Public Shared Function BASS_FX_TempoCreate(handle As Integer, flags As Integer) As Integer
            SyncLock Bass.Gate
                Dim c = Bass.Find(handle)
                If c Is Nothing OrElse handle <> c.Handle Then Return Bass.Fail(Bass.ERR_HANDLE)
                If Not c.Decode Then Return Bass.Fail(Bass.ERR_NOTDECODE)
                If c.FxHandle <> 0 Then Return Bass.Fail(Bass.ERR_ALREADY)
                c.FxHandle = Bass.NewHandle()
                Bass.Streams(c.FxHandle) = c
                Bass.Log("tempo stream " & c.FxHandle & " created on " & c.Name)
                Bass.Ok()
                Return c.FxHandle
            End SyncLock
        End Function

        ' Tempo in percent (above -100), sample rate in Hz (0 or below leaves it as is) and pitch
        ' in semitones (-60..60).
        Public Shared Function BASS_FX_TempoSet(handle As Integer, tempo As Single, rate As Single, pitch As Single) As Bass.BassBool
            SyncLock Bass.Gate
                Dim c = Bass.Find(handle)
                If c Is Nothing OrElse c.FxHandle = 0 Then Return Bass.Fail(Bass.ERR_HANDLE)
                If Not (tempo > -100 AndAlso tempo <= 5000 AndAlso pitch >= -60 AndAlso pitch <= 60) Then Return Bass.Fail(Bass.ERR_ILLPARAM)
                If tempo <> c.Tempo Then Bass.Log(String.Format(CultureInfo.InvariantCulture, "{0} tempo {1:+0.#;-0.#;0}%", c.Name, tempo))
                If pitch <> c.Pitch Then Bass.Log(String.Format(CultureInfo.InvariantCulture, "{0} pitch {1:+0.#;-0.#;0} semitones", c.Name, pitch))
                If rate > 0 AndAlso rate <> c.Rate Then Bass.Log(c.Name & " sample rate " & rate & " Hz") : c.Rate = CInt(rate)
                c.Tempo = tempo : c.Pitch = pitch
                Return Bass.Ok()
            End SyncLock
        End Function

        ' Stops the playback; nothing is buffered, so there is nothing else to flush.
        Public Shared Function BASS_FX_TempoStopAndFlush(handle As Integer) As Bass.BassBool
            SyncLock Bass.Gate
                Dim c = Bass.Find(handle)
                If c Is Nothing Then Return Bass.Fail(Bass.ERR_HANDLE)
                Bass.StopChan(c, "stopped")
                Return Bass.Ok()
            End SyncLock
        End Function

        ' Frees the tempo stream made on a source (its own handle works too).
        Public Shared Function BASS_FX_TempoFree(handle As Integer) As Bass.BassBool
            SyncLock Bass.Gate
                Dim c = Bass.Find(handle)
                If c Is Nothing OrElse c.FxHandle = 0 Then Return Bass.Fail(Bass.ERR_HANDLE)
                Bass.FreeTempo(c)
                Return Bass.Ok()
            End SyncLock
        End Function

        ' Frees every tempo stream.
        Public Shared Function BASS_FX_Free() As Bass.BassBool
            SyncLock Bass.Gate
                Bass.Tick()
                For Each c In Bass.Sources().Where(Function(x) x.FxHandle <> 0)
                    Bass.FreeTempo(c)
                Next
                Return Bass.Ok()
            End SyncLock
        End Function

    End Class

End Namespace
