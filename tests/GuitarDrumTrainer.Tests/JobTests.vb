
''' <summary>
''' One test for each job of shared/JOBS.md.
''' </summary>
Public Class JobTests
    Inherits Harness

    ''' <summary>
    ''' Each test gets a fresh Harness instance, as xUnit builds one per test, so the form is
    ''' already made, shown and pumped for 50 ms before the body runs, and Device holds everything
    ''' written to standard error since then.
    ''' </summary>
    <Fact>
    Public Sub Start_ShowsTheLaidOutWindowAndInitialisesTheAudio()
        Assert.True(f.Visible)
        Assert.NotEqual("", f.Text)
        ' Menu captions are compared with their ampersands removed, so mnemonic markers do not
        ' affect the check.
        Assert.Equal({"File", "Help"}, f.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text.Replace("&", "")))
        Assert.Equal({f.mnuExit}, f.mnuItemFile.MenuItems.Cast(Of MenuItem))
        Assert.Equal({f.MenuItem2, f.mnuDonate}, f.MenuItem1.MenuItems.Cast(Of MenuItem))
        Assert.Equal({"Exit", "-", "Donate..."}, {f.mnuExit.Text, f.MenuItem2.Text, f.mnuDonate.Text}.Select(Function(t) t.Replace("&", "")))
        Assert.True(f.pgrProperties.Visible)
        ' The layout is checked pairwise over every control in pnlPlayer: each must be visible
        ' with a positive size, lie inside the panel's client area and intersect no other control;
        ' each message names the failing control.
        Dim controls = f.pnlPlayer.Controls.Cast(Of Control).ToList()
        For Each c In controls
            Assert.True(c.Visible AndAlso c.Width > 0 AndAlso c.Height > 0, c.Name)
            Assert.True(f.pnlPlayer.ClientRectangle.Contains(c.Bounds), c.Name & " lies outside the panel")
            Assert.False(controls.Any(Function(o) o IsNot c AndAlso o.Bounds.IntersectsWith(c.Bounds)), c.Name & " overlaps another control")
        Next
        ' The device reports its start during Load on standard error, which the harness captures
        ' in Device.
        Assert.Contains("initialised", Device.ToString())
    End Sub

    <Fact>
    Public Sub Open_ShowsTheLengthAndEnablesThePlayer()
        Dim wav As String = MakeWav(3)
        ' OpenFile returns the text of any message box that came up, so Null means the file opened
        ' without one.
        Assert.Null(OpenFile(wav))
        Assert.Equal(wav, f.txtFileName.Text)
        ' MakeWav(3) writes 3 × 44100 frames, so the length shown is exactly three seconds.
        Assert.Equal("0:00:03", f.Label1.Text)
        ' And does not short-circuit, so every Enabled is read, and the assertion fails if any one
        ' control is disabled.
        Assert.True(f.btnPlay.Enabled And f.uscrSeek.Enabled And f.btnSkipP2.Enabled And f.btnSetStart.Enabled And f.uscrStartLoop.Enabled)
    End Sub

    <Fact>
    Public Sub Tags_ShowTheID3v1TagAndTheVorbisComments()
        OpenFile(Fixture("tagged.mp3"))
        ' The assignment converts SelectedObject implicitly, so if the grid holds another kind of
        ' object the test fails with a cast error rather than an assertion.
        Dim id3 As ID3Tag = f.pgrProperties.SelectedObject
        Assert.Equal({"Practice Riff", "The Testers", "Loop Album", "2024", "slow part", "7", "17"}, {id3.Title, id3.Artist, id3.Album, id3.Year, id3.Comment, id3.Track, id3.Genre})
        OpenFile(Fixture("tagged.ogg"))
        Dim ogg As OggTag = f.pgrProperties.SelectedObject
        Assert.Equal({"Ogg Riff", "Vorbis Band", "Ogg Album", "2023", "Blues", "3", "drum fill"}, {ogg.Title, ogg.Artist, ogg.Album, ogg.Date, ogg.Genre, ogg.TrackNumber, ogg.Comment})
    End Sub

    <Fact>
    Public Sub Play_ShowsTheTimesAndMovesTheBars()
        ' A 48 kHz file is used so the position check below shows whether playback follows the
        ' file's own rate.
        OpenAndPlay(MakeWav(5, 48000))
        Pump(400)
        ' After about 400 ms of a 5-second file, whole seconds are expected: 0 elapsed, 4
        ' remaining.
        Assert.Contains("Elapsed: 0:00:00", f.Label1.Text)
        Assert.Contains("Remain: 0:00:04", f.Label1.Text)
        Assert.Contains("Total: 0:00:05", f.Label1.Text)
        Assert.Contains("Sample Rate: 48,000", f.Label1.Text)
        ' The elapsed time follows the clock: the tempo stream plays at the file's own sample rate.
        Assert.InRange(Position() / (48000 * 4.0), 0.3, 2.0)
        ' And evaluates both bars, so both must have left zero.
        Assert.True(f.uscrSeek.Value > 0 And f.upgProgress.Value > 0)
        Assert.False(f.btnPlay.Enabled)
    End Sub

    <Fact>
    Public Sub Pause_PausesAndTheSecondPressResumes()
        OpenAndPlay(MakeWav(5))
        f.btnPause.PerformClick()
        Assert.Equal("Resume", f.btnPause.Text)
        ' Position clears Label1 and waits for the timer to refill it, so each reading is fresh;
        ' while paused, two readings 300 ms apart must match.
        Dim paused As Long = Position()
        Pump(300)
        Assert.Equal(paused, Position())
        f.btnPause.PerformClick()
        Assert.Equal("Pause", f.btnPause.Text)
        Pump(300)
        Assert.True(Position() > paused)
    End Sub

    <Fact>
    Public Sub Stop_StopsAndResetsTheBars()
        OpenAndPlay(MakeWav(5))
        ' Stop is pressed while paused so the test also checks that Stop puts the Pause caption
        ' back.
        f.btnPause.PerformClick()
        f.btnStop.PerformClick()
        Assert.Equal("Pause", f.btnPause.Text)
        Assert.True(f.btnPlay.Enabled)
        Assert.Equal(0, f.uscrSeek.Value)
        Assert.Equal(0, f.upgProgress.Value)
        Assert.Contains("stopped", Device.ToString())
    End Sub

    <Fact>
    Public Sub Volume_FollowsTheBarTheBoxAndTheLabel()
        ' UserScroll sets Value and then calls the protected OnScroll through reflection, so the
        ' form's Scroll handler runs as after a drag.
        UserScroll(f.uscrVolume, 30)
        Assert.Equal(30D, f.nudVol.Value)
        Assert.Contains("output volume 30%", Device.ToString())
        ' Setting the box in code must move the bar as well, so the link works both ways.
        f.nudVol.Value = 70
        Assert.Equal(70, f.uscrVolume.Value)
        ' ClickLabel invokes the protected OnClick, raising Click without a mouse; clicking this
        ' label is expected to reset the volume to 50.
        ClickLabel(f.lblVolume)
        Assert.Equal(50, f.uscrVolume.Value)
        Assert.Equal(50D, f.nudVol.Value)
        ' EndsWith on the trimmed log checks that the reset is the last device line written.
        Assert.EndsWith("output volume 50%", Device.ToString().Trim())
    End Sub

    <Fact>
    Public Sub Pan_FollowsOnThePlayingStream()
        OpenAndPlay(MakeWav(5))
        UserScroll(f.uscrPan, -40)
        Assert.Equal(-40D, f.nudPan.Value)
        Assert.Contains("pan -40", Device.ToString())
        f.nudPan.Value = 25
        Assert.Contains("pan 25", Device.ToString())
        ClickLabel(f.lblPan)
        Assert.Equal(0, f.uscrPan.Value)
        Assert.EndsWith("pan 0", Device.ToString().Trim())
    End Sub

    <Fact>
    Public Sub Speed_SetsTheTempoAndTheClockRunsAtIt()
        ' A 20-second file leaves room for both 600 ms measuring windows during playback.
        OpenAndPlay(MakeWav(20))
        Dim a As Long = Position()
        Pump(600)
        ' normal is the byte advance at the starting tempo, the baseline for the ratio.
        Dim normal As Long = Position() - a
        f.btnDoubleSpeed.PerformClick()
        Assert.Equal("100", f.upgSpeed.Text)
        a = Position()
        Pump(600)
        Dim ratio As Double = (Position() - a) / normal
        ' At +100% tempo bytes should pass about twice as fast; the 1.6 to 2.4 band allows for
        ' timer and pump jitter.
        Assert.InRange(ratio, 1.6, 2.4)
        f.btnNormalSpeed.PerformClick()
        Assert.Equal("0", f.upgSpeed.Text)
        Assert.EndsWith("tempo 0%", Device.ToString().Trim())
        f.btnHalfSpeed.PerformClick()
        Assert.Equal(-20D, f.nudSpeed.Value)
        Assert.Contains("tempo -20%", Device.ToString())
        ClickLabel(f.lblPlusMinusSign)
        Assert.Equal("0", f.upgSpeed.Text)
        Assert.EndsWith("tempo 0%", Device.ToString().Trim())
    End Sub

    <Fact>
    Public Sub Pitch_FollowsOnThePlayingStream()
        OpenAndPlay(MakeWav(5))
        f.nudPitch.Value = -3.5D
        Assert.Contains("pitch -3.5 semitones", Device.ToString())
        ClickLabel(f.lblPitchShifter)
        Assert.EndsWith("pitch 0 semitones", Device.ToString().Trim())
    End Sub

    <Fact>
    Public Sub SeekAndSkip_MoveThePosition()
        OpenAndPlay(MakeWav(30))
        f.btnPause.PerformClick()
        ' One second of 44.1 kHz stereo 16-bit audio is 44100 × 2 channels × 2 bytes = 176400
        ' bytes.
        Dim second As Long = 44100 * 4
        Dim p As Long = Position()
        f.btnSkipP10.PerformClick()
        ' While paused only the skip moves the position, so +10 s must add exactly 1,764,000
        ' bytes.
        Assert.Equal(p + 10 * second, Position())
        f.btnSkipM5.PerformClick()
        f.btnSkipP5.PerformClick()
        f.btnSkipM2.PerformClick()
        f.btnSkipP2.PerformClick()
        f.btnSkipM10.PerformClick()
        ' With the earlier +10 the skips sum to zero: +10 −5 +5 −2 +2 −10, and every step stays
        ' inside the 30-second file, so no clamping occurs.
        Assert.Equal(p, Position())
        f.nudSkipCustom.Value = 7
        f.btnSkipCustom.PerformClick()
        Assert.Equal(p + 7 * second, Position())
        UserScroll(f.uscrSeek, 20 * second)
        ' The seek bar's value is in bytes, so 20 s is 3,528,000.
        Assert.Equal(20 * second, Position())
    End Sub

    <Fact>
    Public Sub Loop_JumpsFromTheEndMarkerBackToTheStart()
        OpenAndPlay(MakeWav(20))
        Pump(300)
        f.btnSetStart.PerformClick()
        Pump(700)
        f.btnSetEnd.PerformClick()
        ' Start was set after about 300 ms, so its fraction is nonzero; end, about 700 ms later,
        ' is still within the first two seconds.
        Assert.Matches("^00:00:00\.[1-9]", f.txtStartLoop.Text)
        Assert.Matches("^00:00:0[01]\.", f.txtEndLoop.Text)
        f.chkLoop.Checked = True
        Dim passes As Integer = 0, last As Long = 0
        For i As Integer = 1 To 20
            Dim p As Long = Position()
            ' Each reading must lie between the markers, allowing one extra second past the end
            ' for the time before the jump back.
            Assert.InRange(p, f.uscrStartLoop.Value, f.uscrEndLoop.Value + 44100 * 4)
            ' A drop in position means playback jumped back to the start; passes counts these.
            If p < last Then passes += 1
            last = p
        Next
        Assert.True(passes > 0)
        f.btnPause.PerformClick()
        f.btnGoLoopEnd.PerformClick()
        Assert.Equal(CLng(f.uscrEndLoop.Value), Position())
        f.btnGoLoopStart.PerformClick()
        Assert.Equal(CLng(f.uscrStartLoop.Value), Position())
        ' 10 s is 1,764,000 bytes; set by scrolling, the end text shows whole seconds with no
        ' fraction.
        UserScroll(f.uscrEndLoop, 10 * 44100 * 4)
        Assert.Equal("00:00:10", f.txtEndLoop.Text)
    End Sub

    <Fact>
    Public Sub Equaliser_SetsEachBandAndZeroResetsThem()
        OpenAndPlay(MakeWav(5))
        Dim bars = {f.uscrEqA, f.uscrEqB, f.uscrEqC, f.uscrEqD, f.uscrEqE, f.uscrEqF, f.uscrEqG, f.uscrEqH, f.uscrEqI, f.uscrEqJ, f.uscrEqK, f.uscrEqL, f.uscrEqM, f.uscrEqN, f.uscrEqO, f.uscrEqP}
        Dim hz = {80, 120, 160, 240, 320, 480, 640, 960, 1280, 1920, 2560, 3840, 5120, 7680, 10240, 15360}
        For i As Integer = 0 To 15
            ' Bar i gets gain i − 8, so the gains run from −8 to +7 dB.
            UserScroll(bars(i), i - 8)
        Next
        ' The last setting of each effect handle is what it plays with.
        Dim bands As New Dictionary(Of String, String)
        For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(Device.ToString(), "EQ band (\d+): (\d+ Hz), bandwidth 9 semitones, gain (\S+) dB")
            bands(m.Groups(1).Value) = m.Groups(2).Value & " " & m.Groups(3).Value
        Next
        ' The "+0;-0;0" format gives a sign to nonzero gains, e.g. the last band becomes "15360 Hz
        ' +7"; both sides are sorted so band numbering order does not matter.
        Assert.Equal(hz.Select(Function(h, i) h & " Hz " & (i - 8).ToString("+0;-0;0")).OrderBy(Function(x) x), bands.Values.OrderBy(Function(x) x))
        f.btnZeroEq.PerformClick()
        Assert.True(bars.All(Function(b) b.Value = 0))
        Assert.EndsWith("15360 Hz, bandwidth 9 semitones, gain 0 dB", Device.ToString().Trim())
    End Sub

    <Fact>
    Public Sub Vis_ShowsTheLevelsOfWhatPlays()
        OpenAndPlay(MakeWav(5))
        f.btnVis.PerformClick()
        Dim vis As frmVis = Application.OpenForms.OfType(Of frmVis).Single()
        ' WaitFor returns the condition's final value, so the assertion fails if both meters do
        ' not rise within its default 5 seconds.
        Assert.True(WaitFor(Function() vis.pgbLeft.Value > 0 And vis.pgbRight.Value > 0))
        f.btnStop.PerformClick()
        Assert.True(WaitFor(Function() vis.pgbLeft.Value = 0 And vis.pgbRight.Value = 0))
        f.btnPlay.PerformClick()
        Assert.True(WaitFor(Function() vis.pgbLeft.Value > 0 And vis.pgbRight.Value > 0))
        vis.Close()
    End Sub

    <Fact>
    Public Sub Donate_StartsTheBrowserWithTheAddressesAndCloses()
        Dim log As String = IO.Path.Combine(IO.Path.GetTempPath(), "iexplore.log")
        ' The log file is deleted first so the test sees only lines written now; exactly two are
        ' expected, one per button that starts the browser.
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        File.Delete(log)
        Dim donate As frmDonate = Nothing
        ' The first opening fills in the amount, presses both buttons, then No thanks, which must
        ' close the dialog so PerformClick below can return.
        WhenModal("frmDonate", Sub(d)
                      donate = d
                      donate.nudPayPal.Value = 35.25D
                      donate.btnPayPal.PerformClick()
                      donate.btnShareit.PerformClick()
                      donate.btnNoThanks.PerformClick()
                  End Sub)
        f.mnuDonate.PerformClick()
        Dim stayedOpen As Boolean = False
        ' On the second opening Button1 is pressed; if the dialog is still modal on a later tick,
        ' stayedOpen is set and the dialog closed.
        WhenModal("frmDonate", Sub(d)
                                   CType(d, frmDonate).Button1.PerformClick()
                                   ' Closes the dialog if Button1 did not, so the test goes on.
                                   WhenModal("frmDonate", Sub(again)
                                                              stayedOpen = True
                                                              again.Close()
                                                          End Sub)
                               End Sub)
        f.mnuDonate.PerformClick()
        Assert.False(stayedOpen)
        ' Or evaluates both sides, and either a disposed or a hidden dialog counts as closed.
        Assert.True(donate.IsDisposed Or Not donate.Visible)
        Assert.Equal("Click to donate $35.25 through PayPal", donate.btnPayPal.Text)
        Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length = 2))
        Dim urls As String() = File.ReadAllLines(log)
        Assert.StartsWith("https://www.paypal.com/", urls.Single(Function(u) u.Contains("amount=35.25")))
        Assert.Contains("shareit.com", urls.Single(Function(u) Not u.Contains("paypal")))
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindowAndFreesTheAudio()
        f.mnuExit.PerformClick()
        ' Exit must hide the window and the device must report freeing its output.
        Assert.True(WaitFor(Function() Not f.Visible))
        Assert.Contains("output device freed", Device.ToString())
    End Sub
End Class
