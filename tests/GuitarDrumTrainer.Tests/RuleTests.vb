''' <summary>
''' The rules, branches and error paths that the jobs rest on.
''' </summary>
Public Class RuleTests
    Inherits Harness

    <Fact>
    Public Sub AFileThatIsNotAudio_GivesTheErrorDescription()
        ' Writes plain text under an .mp3 name, so the BASS library cannot open it as audio.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "not-audio.mp3")
        File.WriteAllText(path, "These are the lyrics, not the song." & New String("x"c, 300))
        Dim message As String = OpenFile(path)
        Assert.False(String.IsNullOrEmpty(message))
        ' The returned message must be the BASS description of its last error code, so the text
        ' comes straight from the library.
        Assert.Equal(New BassLib2.Bass().BASS_GetErrorDescription(BassLib2.Bass.BASS_ErrorGetCode()), message)
        ' After the failure, the property grid still holds an ID3Tag, and its Title is empty.
        Assert.Equal("", CType(f.pgrProperties.SelectedObject, ID3Tag).Title)
    End Sub

    <Fact>
    Public Sub AnMp3WithoutATag_ShowsEmptyValues()
        Dim tagged As Byte() = File.ReadAllBytes(Fixture("tagged.mp3"))
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "untagged.mp3")
        ' Cutting the last 128 bytes removes the ID3v1 block at the end of the file, leaving audio
        ' that still plays but has no tag.
        File.WriteAllBytes(path, tagged.Take(tagged.Length - 128).ToArray())
        Assert.Null(OpenFile(path))
        Dim id3 As ID3Tag = f.pgrProperties.SelectedObject
        Assert.Equal("", id3.Title & id3.Artist & id3.Album & id3.Year & id3.Comment & id3.Track & id3.Genre)
        Assert.True(f.btnPlay.Enabled)
    End Sub

    <Fact>
    Public Sub AnID3v10Tag_KeepsTheWholeCommentAndHasNoTrack()
        Dim data As Byte() = File.ReadAllBytes(Fixture("tagged.mp3"))
        Dim comment As Byte() = Text.Encoding.ASCII.GetBytes("a comment of thirty characters")
        ' The ID3v1 comment field starts 31 bytes from the end. Filling all 30 of its bytes leaves
        ' no zero byte for an ID3v1.1 track number.
        Array.Copy(comment, 0, data, data.Length - 31, 30)
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "id3v10.mp3")
        File.WriteAllBytes(path, data)
        Dim id3 As New ID3Tag(path)
        id3.LoadID3V1()
        Assert.Equal("a comment of thirty characters", id3.Comment)
        Assert.Equal("", id3.Track)
    End Sub

    <Fact>
    Public Sub ASkipBeforeTheStart_IsRefused()
        OpenAndPlay(MakeWav(10))
        Pump(300)
        f.btnPause.PerformClick()
        ' Pausing first keeps the position still between the two readings.
        Dim p As Long = Position()
        f.btnSkipM2.PerformClick()
        Assert.Equal(p, Position())
    End Sub

    <Fact>
    Public Sub TheEndOfASong_StopsThePlayerByItself()
        OpenAndPlay(MakeWav(0.5))
        ' WaitFor polls until playback ends by itself and Play is enabled again.
        Assert.True(WaitFor(Function() f.btnPlay.Enabled))
        Assert.False(f.btnStop.Enabled)
        Assert.Equal(0, f.uscrSeek.Value)
        Assert.Contains("ended", Device.ToString())
    End Sub
End Class
