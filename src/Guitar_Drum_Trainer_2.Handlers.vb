Imports BassLib2
Imports BassLib2.Bass
Imports BassLib2.BassFX
Imports System.IO
Imports System.ComponentModel

''' <summary>
''' Description of Guitar_Drum_Trainer_2.
''' </summary>
Partial Public Class Guitar_Drum_Trainer_2
    Inherits System.Windows.Forms.Form

#Region "DIALOGS"
#Region "FILE OPEN DIALOG"
    ''' <summary>
    ''' Runs once when the form loads and starts the audio library that every handler here calls
    ''' into. BB holds the result of the last library call, and other handlers read it later. A
    ''' failed init or start only shows the library's error text in a message box. Loading carries
    ''' on in either case, and SampleRate is set to 44100, the same rate passed to BASS_Init.
    ''' </summary>
    Private Sub Guitar_Drum_Trainer_2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'initialize bass on defaults
        BB = BASS_Init(1, 44100, 0, Handle.ToInt32, Nothing)

        If BB = BassBool.BASS_FALSE Then MsgBox(Bass.BASS_GetErrorDescription(BASS_ErrorGetCode()))
        ' BASS_Start runs even when the init above failed, and its own failure is reported in a
        ' separate message box.
        BB = BASS_Start()
        If BB = BassBool.BASS_FALSE Then MsgBox(Bass.BASS_GetErrorDescription(BASS_ErrorGetCode()))
        SampleRate = 44100
    End Sub
    'bass close on form close
    Private Sub Guitar_Drum_Trainer_2_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Teardown goes from the inside out: first the stream, then the FX add-on, then output,
        ' and last the library itself.
        RetVal = BASS_ChannelStop(strm)
        BASS_StreamFree(strm)
        BASS_FX_Free()
        BASS_Stop()
        BASS_Free()
        Bass = Nothing
    End Sub

    ''' <summary>
    ''' Reads the ID3v1 tag of a file into the shared oTag and shows it in the property grid.
    ''' btnOpen_Click calls this only for ".mp3" files and calls LoadOggTag only for ".ogg" files,
    ''' so a file with any other extension leaves the previous tag on screen.
    ''' </summary>
    Private Sub LoadID3V1Tag(ByVal filename As String)
        Dim mytag As ID3Tag = New ID3Tag(filename)
        mytag.LoadID3V1()
        oTag = mytag
        pgrProperties.SelectedObject = oTag
    End Sub

    Private Sub LoadOggTag(ByVal filename As String)
        Dim myTag As New OggTag(filename)
        myTag.LoadOggTag()
        oTag = myTag
        pgrProperties.SelectedObject = oTag
    End Sub

    ''' <summary>
    ''' Returns the text from the last "." to the end, lower-cased in the current culture and
    ''' including the dot: "C:\Music\Song.MP3" gives ".mp3". The search covers the whole path, so
    ''' "C:\my.dir\song" gives ".dir\song". A path with no dot at all comes back unchanged.
    ''' </summary>
    Private Function GetFileExtension(ByVal filename As String) As String
        Dim lastinstr As Integer = InStrRev(filename, ".")
        If lastinstr > 0 Then
            Return Mid(filename, lastinstr).ToLower(System.Globalization.CultureInfo.CurrentCulture)
        End If
        Return filename
    End Function

    ''' <summary>
    ''' Returns the text after the last backslash, so "C:\Music\Song.mp3" gives "Song.mp3". Only a
    ''' backslash counts as a separator, and a name without one comes back as it is.
    ''' </summary>
    Private Function GetFileName(ByVal filename As String) As String
        Dim lastinstr As Integer = InStrRev(filename, "\")
        If lastinstr > 0 Then
            Return Mid(filename, lastinstr + 1)
        End If
        Return filename
    End Function

    ''' <summary>
    ''' Lets the user pick a file, stops anything that is playing, loads the tag for MP3 or OGG
    ''' files, and builds a decoding stream with a tempo stream around it. It then shows the length
    ''' and enables the controls. Sound starts only in btnPlay_Click, which builds both streams
    ''' again from txtFileName.Text.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' When the last library call failed and no file has been chosen yet (the box is empty or
        ' still shows its placeholder), the volume slider is reset to 50 before it is applied.
        ' Otherwise the slider's current value is applied unchanged.
        If BB = BassBool.BASS_FALSE And (txtFileName.Text = "" Or txtFileName.Text = "Load some tunes already...") Then
            uscrVolume.Value = 50
            BASS_SetVolume(uscrVolume.Value)
        Else
            BASS_SetVolume(uscrVolume.Value)
        End If

        Dim info As BASS_CHANNELINFO

        ' Cancelling the dialog leaves the previous file, streams and controls as they were.
        Dim rb As DialogResult = dlgOpen.ShowDialog(Me)

        If rb <> DialogResult.OK Then
            Exit Sub
        End If

        ' txtFileName is where the chosen path is kept, and btnPlay_Click opens the file again
        ' from this text.
        txtFileName.Text = dlgOpen.FileName

        ' Stopping frees the current strm and strmFX before the new streams below replace them. It
        ' also resets the seek bar, the progress bar and the button states.
        btnStop_Click(sender, e)

        ' GetFileExtension already lower-cases its result, so a file ending in ".MP3" also gets
        ' the MP3 tag reader.
        If GetFileExtension(txtFileName.Text).ToLower = ".mp3" Then
            LoadID3V1Tag(txtFileName.Text)
        ElseIf GetFileExtension(txtFileName.Text).ToLower = ".ogg" Then
            LoadOggTag(txtFileName.Text)
        End If

        ' The stream is created with the decode flag and is not played itself. Sound comes out
        ' through the tempo stream wrapped around it, both here and in btnPlay_Click.
        strm = BASS_StreamCreateFile(BassBool.BASS_FALSE, txtFileName.Text, 0, 0, StreamCreateFile.BASS_STREAM_DECODE)

        ' On failure the library's error text is shown, and the method returns before the tempo
        ' stream is made or the controls are enabled.
        If strm = Nothing Then
            MsgBox(Bass.BASS_GetErrorDescription(BASS_ErrorGetCode()))
            Exit Sub
        End If

        BB = BASS_ChannelGetInfo(strm, info)

        ' strmFX wraps strm. Speed, pitch, pan and the equalizer act on strmFX, while position,
        ' seeking, length and looping are read from or set on strm.
        strmFX = BASS_FX_TempoCreate(strm, 0)
        ' The length of strm in bytes is turned into seconds and formatted for Label1.
        ' tmrTimer_Elapsed later replaces this text with the elapsed and remaining time.
        Label1.Text = Bass.FixTimespan(BASS_ChannelBytes2Seconds(strm, BASS_StreamGetLength(strm)))

        enableControls(True)
    End Sub
#End Region
#End Region

#Region "PLAY CONTROLS"
    ''' <summary>
    ''' Builds fresh streams, starts the tempo stream and sizes every slider to the stream length in
    ''' bytes. It then starts the progress timer and applies the current speed, pitch, volume, pan
    ''' and equalizer settings again, so the new stream plays with the values the controls show.
    ''' </summary>
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        ' The streams made on open are freed before new ones take their handles.
        BASS_FX_TempoFree(strmFX)
        BASS_StreamFree(strm)
        strm = BASS_StreamCreateFile(BassBool.BASS_FALSE, txtFileName.Text, 0, 0, StreamCreateFile.BASS_STREAM_DECODE)

        If strm = Nothing Then
            MsgBox(Bass.BASS_GetErrorDescription(BASS_ErrorGetCode()))
            Exit Sub
        End If

        ' CI is shared with other handlers. Its freq is read by every tempo call and by the
        ' timer's display, so it must be filled before those calls below.
        BB = BASS_ChannelGetInfo(strm, CI)

        strmFX = BASS_FX_TempoCreate(strm, 0)
        BB = BASS_StreamPlay(strmFX, BassBool.BASS_FALSE, 0)
        If BB = BassBool.BASS_FALSE Then
            MsgBox(Bass.BASS_GetErrorDescription(BASS_ErrorGetCode()))
        End If

        btnStop.Enabled = True
        btnPlay.Enabled = False
        btnPause.Enabled = True

        ' The seek bar, the progress bar and both loop sliders all count in byte positions of
        ' strm. This is why their values can go straight to BASS_ChannelSetPosition.
        uscrSeek.Maximum = BASS_StreamGetLength(strm)
        upgProgress.Maximum = BASS_StreamGetLength(strm)

        uscrStartLoop.Maximum = BASS_StreamGetLength(strm)
        uscrEndLoop.Maximum = BASS_StreamGetLength(strm)

        ' A length of 10,000,000 bytes gives a large step of 1,000,000 and a small step of 10,000,
        ' so one page click moves a tenth of the song.
        uscrSeek.LargeChange = BASS_StreamGetLength(strm) / 10
        uscrSeek.SmallChange = BASS_StreamGetLength(strm) / 1000

        ' The loop sliders step by freq*4 per large change and by a hundredth of that per small
        ' change, which is 176,400 and 1,764 at 44100. This is the same freq*4 unit that skipX
        ' multiplies by its skip count.
        uscrStartLoop.LargeChange = CI.freq * 4
        uscrStartLoop.SmallChange = CI.freq * 4 / 100

        uscrEndLoop.LargeChange = CI.freq * 4
        uscrEndLoop.SmallChange = CI.freq * 4 / 100

        ' The timer drives the time readout, the seek bar and looping. Both stop paths switch it
        ' off, and so does a drag on the seek bar.
        tmrTimer.Enabled = True

        setPlayControlsPlay()

        ' Every speed or pitch call in this form passes nudSpeed, CI.freq and nudPitch together,
        ' so changing one setting never resets the other.
        BASS_FX_TempoSet(strmFX, nudSpeed.Value, CI.freq, nudPitch.Value)
        setSpeedProgress(nudSpeed.Value)
        setVolume(uscrVolume.Value)
        doPitch()
        doPan(uscrPan.Value)

        ' initEq adds the equalizer effects to the new strmFX, and they must exist before
        ' UpdateEqualizer writes the slider gains into them. Because stopping frees strmFX, the
        ' effects are built again on each Play.
        initEq()
        UpdateEqualizer()
    End Sub
    'stop the song and release bass instance objects
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        tmrTimer.Enabled = False
        ' The slider volume is cached because setVolume also writes the slider. Without the cache,
        ' the slider would stay at 0 after the temporary drop.
        Dim cachVol As Short = uscrVolume.Value
        setVolume(cachVol)
        setVolume(0) 'turn volume down then release

        ' Output is started again before the flush, so a stop issued while paused (btnPause_Click
        ' calls BASS_Pause) leaves output running for the next Play.
        BASS_Start()
        RetVal = BASS_FX_TempoStopAndFlush(strmFX)

        BASS_FX_TempoFree(strmFX)
        BASS_StreamFree(strm)

        btnStop.Enabled = False
        btnPlay.Enabled = True

        setVolume(cachVol)
        setPlayControlsStop()
        uscrSeek.Value = 0
        upgProgress.Value = 0
        btnPause.Text = "Pause"
    End Sub

    ''' <summary>
    ''' Follows the same steps as btnStop_Click, except that the pause button's caption is not
    ''' reset.
    ''' </summary>
    Private Sub doStop()
        tmrTimer.Enabled = False
        Dim cachVol As Short = uscrVolume.Value
        setVolume(cachVol)
        setVolume(0) 'turn volume down then release

        BASS_Start()
        RetVal = BASS_FX_TempoStopAndFlush(strmFX)

        BASS_FX_TempoFree(strmFX)
        BASS_StreamFree(strm)

        btnStop.Enabled = False
        btnPlay.Enabled = True

        setVolume(cachVol)
        setPlayControlsStop()
        uscrSeek.Value = 0
        upgProgress.Value = 0
    End Sub

    ''' <summary>
    ''' Clears the form's Bass reference and sets BB to false, and makes no library calls itself.
    ''' </summary>
    Private Sub killBass()
        Bass = Nothing
        BB = BassBool.BASS_FALSE
    End Sub
    'pause the song
    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        ' Acts as a toggle. If pausing strmFX succeeds, output is paused and the button reads
        ' "Resume". If BASS_ChannelPause reports failure, that is handled as the resume case:
        ' output is started and the button reads "Pause".
        BB = BASS_ChannelPause(strmFX)
        BASS_Pause()

        If BB = BassBool.BASS_TRUE Then
            BASS_Pause()
            setPlayControlsPause(False)
        Else
            BASS_Start()
            setPlayControlsPause(True)
        End If
    End Sub
#End Region

#Region "VOLUME"
    Private Sub uscrVolume_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrVolume.Scroll
        ' The scroll bar only copies its value into nudVol, and nudVol's ValueChanged handler then
        ' applies it.
        nudVol.Value = uscrVolume.Value
    End Sub

    Private Sub nudVol_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVol.ValueChanged
        ' Nothing is applied until gLoaded is set.
        If gLoaded Then setVolume(nudVol.Value)
    End Sub

    ''' <summary>
    ''' Applies newVolume to the slider and as the library's output volume, then copies it to
    ''' nudVol. Setting nudVol calls back here through nudVol_ValueChanged only when the number
    ''' actually changes, so the round trip ends after one pass. The slider's page step drops to 1
    ''' at the drag maximum and is 10 below 91. Between those two points it keeps its previous step:
    ''' for example 95 with a maximum of 100.
    ''' </summary>
    Private Function setVolume(ByVal newVolume As Integer) As Boolean
        uscrVolume.Value = newVolume

        BB = BASS_SetVolume(newVolume)

        If (uscrVolume.Value) >= uscrVolume.MaximumDragValue Then
            uscrVolume.LargeChange = 1
        ElseIf (uscrVolume.Value < 91) Then
            uscrVolume.LargeChange = 10
        End If

        ' On failure nudVol keeps its old value, while the slider already shows the new one.
        If (BB = BassBool.BASS_FALSE) Then
            MsgBox(Bass.BASS_GetErrorDescription(BASS_ErrorGetCode()))
        Else
            nudVol.Value = uscrVolume.Value
        End If
    End Function

    Private Sub lblVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVolume.Click
        setVolume(50)
    End Sub

    'FILE PROGRESS
    Private Sub tmrTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles tmrTimer.Elapsed
        ' Runs on each System.Timers tick. When strm reports stopped, everything is torn down
        ' through btnStop_Click. Otherwise the tick updates the time readout, refreshes the slider
        ' maxima, moves the seek and progress bars, and enforces the loop.
        If BASS_ChannelIsActive(strm) = PlayingMode.BASS_ACTIVE_STOPPED Then
            btnStop_Click(sender, e)
            Exit Sub
        End If

        Dim posts As Single
        Dim poses As Single

        Dim tlen As Single
        ' tlen is the total in seconds, poses the elapsed seconds and posts the remainder. For a
        ' 180.5 s song at 60.25 s, Remain shows 120.25.
        tlen = BASS_ChannelBytes2Seconds(strm, BASS_StreamGetLength(strm))

        poses = BASS_ChannelBytes2Seconds(strm, BASS_ChannelGetPosition(strm))
        posts = tlen - poses

        ' The "000.000" format pads to three whole digits, so 7.5 s shows as "007.500". The
        ' Samples line shows the raw value returned by BASS_ChannelGetPosition, grouped in
        ' thousands.
        Label1.Text = " Elapsed: " + Bass.FixTimespan(poses) + " [ " + Format(poses, "000.000") + " ]" + ControlChars.NewLine + _
        "+ Remain: " + Bass.FixTimespan(posts) + " [ " + Format(posts, "000.000") + " ]" + ControlChars.NewLine + _
        "=  Total: " + Bass.FixTimespan(tlen) + " [ " + Format(tlen, "000.000") + " ]" + ControlChars.NewLine + _
        "Samples: " + Format(BASS_ChannelGetPosition(strm), "###,###,###,###,##0") + ControlChars.NewLine + _
        "Sample Rate: " + Format(CI.freq, "###,##0")

        ' A negative position is never written into the seek bar.
        If BASS_ChannelGetPosition(strm) >= 0 Then
            uscrSeek.Value = BASS_ChannelGetPosition(strm)
        End If

        ' The maxima are set again on every tick from the stream length, so they follow that
        ' length rather than only the values set at Play.
        upgProgress.Maximum = BASS_StreamGetLength(strm)
        uscrSeek.Maximum = BASS_StreamGetLength(strm)
        uscrStartLoop.Maximum = BASS_StreamGetLength(strm)
        uscrEndLoop.Maximum = BASS_StreamGetLength(strm)

        upgProgress.Value = BASS_ChannelGetPosition(strm)

        ' With start at 1,000,000, end at 2,000,000 and the position at 2,010,000, strm jumps back
        ' to 1,000,000. The check runs only once per tick, so the jump happens at the first tick
        ' after the end marker is passed.
        If chkLoop.Checked And ((BASS_ChannelGetPosition(strm)) > uscrEndLoop.Value) Then
            BASS_ChannelSetPosition(strm, uscrStartLoop.Value)
        End If
    End Sub
#End Region

#Region "PAN"
    Private Sub uscrPan_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrPan.Scroll
        ' Unlike volume, the pan value is applied directly here as well as through nudPan.
        nudPan.Value = uscrPan.Value
        doPan(nudPan.Value)
    End Sub

    ''' <summary>
    ''' Applies newPan to the slider, to nudPan and to the pan attribute of strmFX. nudPan is
    ''' written only when it differs, which avoids an extra call back through nudPan_ValueChanged.
    ''' The page step follows the same rule as volume.
    ''' </summary>
    Private Function doPan(ByVal newPan As Integer) As Boolean
        uscrPan.Value = newPan
        If nudPan.Value <> newPan Then nudPan.Value = newPan

        If (uscrPan.Value) >= uscrPan.MaximumDragValue Then
            uscrPan.LargeChange = 1
        ElseIf (uscrPan.Value < 91) Then
            uscrPan.LargeChange = 10
        End If
        BASS_ChannelSetAttributes(strmFX, -1, -1, uscrPan.Value)
    End Function

    Private Sub lblPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPan.Click
        ' Clicking the label centres the pan at 0.
        doPan(0)
    End Sub

    Private Sub nudPan_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPan.ValueChanged
        If gLoaded Then doPan(nudPan.Value)
    End Sub
#End Region

#Region "SPEEDCONTROL"

    Private Sub nudSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudSpeed.ValueChanged
        ' Each change is applied to strmFX at once. The preset speed buttons rely on this, since
        ' setting nudSpeed.Value is what applies their tempo.
        BASS_FX_TempoSet(strmFX, nudSpeed.Value, CI.freq, nudPitch.Value)
        setSpeedProgress(nudSpeed.Value)
    End Sub

    Private Sub nudSpeed_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudSpeed.LostFocus
        ' Applies the current speed again when the box loses focus.
        doSpeed()
    End Sub

    Private Sub doSpeed()
        BASS_FX_TempoSet(strmFX, nudSpeed.Value, CI.freq, nudPitch.Value)
        setSpeedProgress(nudSpeed.Value)
    End Sub

    Private Sub btnHalfSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHalfSpeed.Click
        ' The tempo itself is applied through nudSpeed_ValueChanged, and the setSpeedProgress call
        ' below repeats what that handler already did.
        nudSpeed.Value = -20
        setSpeedProgress(-20)
    End Sub

    Private Sub btnNormalSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNormalSpeed.Click
        nudSpeed.Value = 0
        setSpeedProgress(0)
    End Sub

    Private Sub btnDoubleSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoubleSpeed.Click
        nudSpeed.Value = 100
        setSpeedProgress(100)
    End Sub

    Private Sub setSpeedProgress(ByVal speed As Long)
        ' Shows the speed on upgSpeed as both its position and its text.
        upgSpeed.Value = speed
        upgSpeed.Text = upgSpeed.Value.ToString
    End Sub

    Private Sub nudPitch_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPitch.ValueChanged
        ' Pitch changes go through doPitch, which sends the current speed along with the new
        ' pitch.
        doPitch()
    End Sub
    Private Sub nudPitch_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPitch.LostFocus
        doPitch()
    End Sub

    Private Sub doPitch()
        BASS_FX_TempoSet(strmFX, nudSpeed.Value, CI.freq, nudPitch.Value)
    End Sub

#End Region
#Region "SEEKCONTROL"
    'skip fwd 2 sec
    Private Sub btnSkipP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipP2.Click
        skipX(2)
    End Sub

    Private Sub uscrSeek_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrSeek.Scroll
        ' The timer is held off during the seek so that a tick does not write the old position
        ' back into the bar. It restarts only when the seek succeeds, so after a failed seek the
        ' display stays still until the next Play.
        tmrTimer.Enabled = False

        BB = BASS_ChannelSetPosition(strm, uscrSeek.Value)

        If BB = BassBool.BASS_FALSE Then MsgBox("error in seeking")
        If BB = BassBool.BASS_TRUE Then tmrTimer.Enabled = True
    End Sub

    'skip fwd 5 sec
    Private Sub btnSkipP5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipP5.Click
        skipX(5)
    End Sub
    'skip fwd 10 sec
    Private Sub btnSkipP10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipP10.Click
        skipX(10)
    End Sub
    'skip back 2 sec
    Private Sub btnSkipM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipM2.Click
        skipX(-2)
    End Sub
    'skip back 5 sec
    Private Sub btnSkipM5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipM5.Click
        skipX(-5)
    End Sub
    'skip back 10 sec
    Private Sub btnSkipM10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipM10.Click
        skipX(-10)
    End Sub
    'custom skip
    Private Sub btnSkipCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipCustom.Click
        ' Negative custom values skip backward.
        skipX(nudSkipCustom.Value)
    End Sub
    'base skip function
    Private Sub skipX(ByVal x As Int64)
        ' Moves strm by x times freq*4 bytes from its current position. At 44100, x = -5 adds
        ' -882,000 and x = 2 adds 352,800. Bass_info is filled again from strm on every call.
        BASS_ChannelGetInfo(strm, Bass_info)
        x = (x * Bass_info.freq * 4) + BASS_ChannelGetPosition(strm)
        BASS_ChannelSetPosition(strm, x)
    End Sub

#End Region

#Region "PLAY BUTTON STATE CONTROL"
    Private Function setPlayControlsPlay() As Boolean
        ' Together with the Stop and Pause functions below, this sets the enabled flags of the
        ' three transport buttons for one playback state.
        btnPlay.Enabled = False
        btnStop.Enabled = True
        btnPause.Enabled = True
    End Function
    Private Function setPlayControlsStop() As Boolean
        btnPlay.Enabled = True
        btnStop.Enabled = False
        btnPause.Enabled = False
    End Function

    Private Function setPlayControlsPause(ByVal p As Boolean) As Boolean
        btnPlay.Enabled = False
        btnStop.Enabled = True
        btnPause.Enabled = True

        ' p True means playing and shows "Pause". False shows "Resume", so the same button then
        ' resumes.
        If p Then btnPause.Text = "Pause" Else If Not p Then btnPause.Text = "Resume"
    End Function
#End Region

#Region "Display Control"
    ''' <summary>
    ''' Switches every transport, seek, skip and loop-marker button on or off together. The
    ''' go-to-loop buttons and the equalizer are left as they are.
    ''' </summary>
    Public Function enableControls(ByVal en As Boolean) As Boolean
        btnPlay.Enabled = en
        btnStop.Enabled = en

        btnPause.Enabled = en

        uscrSeek.Enabled = en

        uscrStartLoop.Enabled = en
        uscrEndLoop.Enabled = en

        btnSkipP2.Enabled = en
        btnSkipP5.Enabled = en
        btnSkipP10.Enabled = en

        btnSkipM2.Enabled = en
        btnSkipM5.Enabled = en
        btnSkipM10.Enabled = en
        btnSkipCustom.Enabled = en

        btnSetStart.Enabled = en
        btnSetEnd.Enabled = en
    End Function
#End Region

#Region "SET BOOKMARKS"

    Private Sub btnSetStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetStart.Click
        ' Stores the current byte position of strm as the loop start, and the slider's
        ' ValueChanged handler then shows it as a time. The position must not exceed the maximum
        ' set at Play or by the timer.
        uscrStartLoop.Value = BASS_ChannelGetPosition(strm)
    End Sub

    Private Sub btnSetEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetEnd.Click
        uscrEndLoop.Value = BASS_ChannelGetPosition(strm)
    End Sub

    ''' <summary>
    ''' The slider holds a byte position, which is converted to seconds through strm and then
    ''' formatted, so 90.25 s shows as 00:01:30.25.
    ''' </summary>
    Private Sub uscrStartLoop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uscrStartLoop.ValueChanged
        ' Trailing zeros are cut from the fraction only, so 1.5 seconds shows as 00:00:01.5
        ' instead of 00:00:01.5000000, and 10 seconds as 00:00:10.
        txtStartLoop.Text = TimeSpan.FromSeconds(BASS_ChannelBytes2Seconds(strm, uscrStartLoop.Value)).ToString("hh\:mm\:ss\.FFFFFFF").TrimEnd("."c)
    End Sub

    Private Sub uscrEndLoop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uscrEndLoop.ValueChanged
        txtEndLoop.Text = TimeSpan.FromSeconds(BASS_ChannelBytes2Seconds(strm, uscrEndLoop.Value)).ToString("hh\:mm\:ss\.FFFFFFF").TrimEnd("."c)
    End Sub


    Private Sub uscrEndLoop_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEndLoop.Scroll

    End Sub

    Private Sub uscrStartLoop_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrStartLoop.Scroll

    End Sub

    Private Sub btnGoLoopStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoLoopStart.Click
        ' Moves strm straight to the start marker's byte position. btnGoLoopEnd_Click does the
        ' same for the end marker.
        BASS_ChannelSetPosition(strm, uscrStartLoop.Value)

    End Sub

    Private Sub btnGoLoopEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoLoopEnd.Click
        BASS_ChannelSetPosition(strm, uscrEndLoop.Value)
    End Sub
#End Region

#Region "HELPERS"
    Private Sub lblPitchShifter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPitchShifter.Click
        ' The reset is applied through nudPitch_ValueChanged.
        nudPitch.Value = 0
    End Sub

    Private Sub lblPlusMinusSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPlusMinusSign.Click
        nudSpeed.Value = 0
    End Sub
#End Region
#Region "Experimental---------------------------------"
    Private Sub uscrEqA_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqA.Scroll
        ' Moving any of the sixteen equalizer sliders rebuilds every band through UpdateEqualizer,
        ' not just its own.
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqB_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqB.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqC_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqC.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqD_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqD.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqE_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqE.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqF.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqG_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqG.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqH_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqH.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqI_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqI.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqJ_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqJ.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqK_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqK.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqL_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqL.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqM_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqM.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqN_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqN.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqO_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqO.Scroll
        UpdateEqualizer()
    End Sub

    Private Sub uscrEqP_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles uscrEqP.Scroll
        UpdateEqualizer()
    End Sub

    ''' <summary>
    ''' Adds sixteen effects of the type initEq uses to strm. It then removes each one whose handle
    ''' is set, so strm ends up without them.
    ''' </summary>
    Public Sub dummy()
        For i As Integer = 0 To 15 Step 1
            EQHandle(i) = BASS_ChannelSetFX(strm, 7)
        Next

        For i As Integer = 0 To 15 Step 1 'Remove Any old FX
            If EQHandle(i) <> Nothing Then BB = BASS_ChannelRemoveFX(strm, EQHandle(i))
        Next
    End Sub

    Private Sub initEq()
        ' Adds seventeen effects to strmFX at indexes 0 to 16 and stores their handles in
        ' EQHandle. It must run after strmFX is created and before UpdateEqualizer.
        For i As Integer = 0 To 16 Step 1
            EQHandle(i) = BASS_ChannelSetFX(strmFX, 7)
        Next
    End Sub

    Public Sub UpdateEqualizer()
        ' Returns without any change when no stream exists.
        If strm = Nothing Then Exit Sub
        'for bands 1-16
        Bands(0).fCenter = 80     '80Hz 
        Bands(1).fCenter = 120    '120Hz 
        Bands(2).fCenter = 160     '160Hz 
        Bands(3).fCenter = 240    '240Hz 
        Bands(4).fCenter = 320     '320Hz 
        Bands(5).fCenter = 480     '480Hz 
        Bands(6).fCenter = 640     '640Hz 
        Bands(7).fCenter = 960     '960Hz 
        Bands(8).fCenter = 1280     '1280Hz 
        Bands(9).fCenter = 1920     '1920Hz 
        Bands(10).fCenter = 2560    '2560Hz 
        Bands(11).fCenter = 3840    '3840Hz 
        Bands(12).fCenter = 5120    '5120Hz 
        Bands(13).fCenter = 7680    '7680Hz 
        Bands(14).fCenter = 10240   '10240Hz 
        Bands(15).fCenter = 15360   '15360Hz 

        ' The loop runs to index 16, so Bands and EQHandle must each hold at least 17 entries.
        ' Each band's gain set here is overwritten below, so only the bandwidth of 9 lasts.
        For i As Integer = 0 To 16 Step 1
            Bands(i).fBandwidth = 9
            Bands(i).fGain = uscrEqA.Value
        Next

        Bands(0).fGain = uscrEqA.Value
        ' Band k goes to EQHandle(k+1): band 0 (80 Hz, slider A) to handle 1, up to band 15 (15360
        ' Hz, slider P) to handle 16.
        BB = BASS_FXSetParameters(EQHandle(1), Bands(0))

        Bands(1).fGain = uscrEqB.Value
        BB = BASS_FXSetParameters(EQHandle(2), Bands(1))

        Bands(2).fGain = uscrEqC.Value
        BB = BASS_FXSetParameters(EQHandle(3), Bands(2))

        Bands(3).fGain = uscrEqD.Value
        BB = BASS_FXSetParameters(EQHandle(4), Bands(3))

        Bands(4).fGain = uscrEqE.Value
        BB = BASS_FXSetParameters(EQHandle(5), Bands(4))

        Bands(5).fGain = uscrEqF.Value
        BB = BASS_FXSetParameters(EQHandle(6), Bands(5))

        Bands(6).fGain = uscrEqG.Value
        BB = BASS_FXSetParameters(EQHandle(7), Bands(6))

        Bands(7).fGain = uscrEqH.Value
        BB = BASS_FXSetParameters(EQHandle(8), Bands(7))

        Bands(8).fGain = uscrEqI.Value
        BB = BASS_FXSetParameters(EQHandle(9), Bands(8))

        Bands(9).fGain = uscrEqJ.Value
        BB = BASS_FXSetParameters(EQHandle(10), Bands(9))

        Bands(10).fGain = uscrEqK.Value
        BB = BASS_FXSetParameters(EQHandle(11), Bands(10))

        Bands(11).fGain = uscrEqL.Value
        BB = BASS_FXSetParameters(EQHandle(12), Bands(11))

        Bands(12).fGain = uscrEqM.Value
        BB = BASS_FXSetParameters(EQHandle(13), Bands(12))

        Bands(13).fGain = uscrEqN.Value
        BB = BASS_FXSetParameters(EQHandle(14), Bands(13))

        Bands(14).fGain = uscrEqO.Value
        BB = BASS_FXSetParameters(EQHandle(15), Bands(14))

        Bands(15).fGain = uscrEqP.Value
        BB = BASS_FXSetParameters(EQHandle(16), Bands(15))

        ' The tooltips are refreshed last, so they show the gains that were just applied.
        doEqToolTip()
    End Sub

    Private Sub btnZeroEq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZeroEq.Click
        uscrEqA.Value = 0
        uscrEqB.Value = 0
        uscrEqC.Value = 0
        uscrEqD.Value = 0
        uscrEqE.Value = 0
        uscrEqF.Value = 0
        uscrEqG.Value = 0
        uscrEqH.Value = 0
        uscrEqI.Value = 0
        uscrEqJ.Value = 0
        uscrEqK.Value = 0
        uscrEqL.Value = 0
        uscrEqM.Value = 0
        uscrEqN.Value = 0
        uscrEqO.Value = 0
        uscrEqP.Value = 0

        ' One UpdateEqualizer call applies all sixteen zeroed gains at once.
        UpdateEqualizer()
    End Sub
    ''' <summary>
    ''' Each band's tooltip shows its centre frequency and its gain.
    ''' </summary>
    Private Sub doEqToolTip()
        ' Slider i is paired with Bands(i), so this order must match the order used in
        ' UpdateEqualizer. Slider H at 3 shows "960 Hz: 3 dB".
        Dim eq() As Infragistics.Win.UltraWinScrollBar.UltraScrollBar = {uscrEqA, uscrEqB, uscrEqC, uscrEqD, uscrEqE, uscrEqF, uscrEqG, uscrEqH, _
            uscrEqI, uscrEqJ, uscrEqK, uscrEqL, uscrEqM, uscrEqN, uscrEqO, uscrEqP}
        For i As Integer = 0 To 15 Step 1
            ttpTips.SetToolTip(eq(i), Bands(i).fCenter & " Hz: " & eq(i).Value & " dB")
        Next
    End Sub
#End Region

#Region "MENUS AND WINDOWS"
    ' Exit goes through tmrExit, so the menu has closed before the window does.
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        tmrExit.Enabled = True
    End Sub

    Private Sub tmrExit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrExit.Tick
        ' The timer is switched off first, so Close runs only once.
        tmrExit.Enabled = False
        Me.Close()
    End Sub

    Private Sub mnuDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDonate.Click
        Dim donate As New frmDonate
        ' The dialog is modal and owned by this form.
        donate.ShowDialog(Me)
    End Sub

    Private Sub btnVis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVis.Click
        ' The window is reused unless it was never made or has been disposed, in which case a new
        ' one is built. Channel receives a function rather than a handle, so each call reads the
        ' current strmFX, and the window still follows the new stream after Stop and Play replace
        ' it.
        If VisWin Is Nothing OrElse VisWin.IsDisposed Then VisWin = New frmVis
        VisWin.Channel = Function() strmFX
        VisWin.Show()
    End Sub
#End Region
End Class
