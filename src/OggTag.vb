''' <summary>
''' The Vorbis comments of an Ogg file, shown in the property grid.
''' </summary>
Public Class OggTag
    Private mFileName As String

    Public Property Title As String = ""
    Public Property Artist As String = ""
    Public Property Album As String = ""
    ''' <summary>
    ''' The brackets let the property use the name Date, which is a Visual Basic keyword.
    ''' </summary>
    Public Property [Date] As String = ""
    Public Property Genre As String = ""
    Public Property TrackNumber As String = ""
    Public Property Comment As String = ""

    Public Sub New(ByVal filename As String)
        mFileName = filename
    End Sub

    ''' <summary>
    ''' Each property takes one value read from the file's Vorbis comments under its field name. The
    ''' reader is disposed when the Using block ends, so it lives only for this call.
    ''' </summary>
    Public Sub LoadOggTag()
        Using reader As New NVorbis.VorbisReader(mFileName)
            Title = reader.Tags.GetTagSingle("TITLE")
            Artist = reader.Tags.GetTagSingle("ARTIST")
            Album = reader.Tags.GetTagSingle("ALBUM")
            [Date] = reader.Tags.GetTagSingle("DATE")
            Genre = reader.Tags.GetTagSingle("GENRE")
            TrackNumber = reader.Tags.GetTagSingle("TRACKNUMBER")
            Comment = reader.Tags.GetTagSingle("COMMENT")
        End Using
    End Sub
End Class
