Imports System.IO
Imports System.Text

''' <summary>
''' The ID3v1 tag in the last 128 bytes of an MP3 file, shown in the property grid. A file
''' without a tag leaves every property empty.
''' </summary>
Public Class ID3Tag
    Private mFileName As String

    Public Property Title As String = ""
    Public Property Artist As String = ""
    Public Property Album As String = ""
    Public Property Year As String = ""
    Public Property Comment As String = ""
    Public Property Track As String = ""
    Public Property Genre As String = ""

    Public Sub New(ByVal filename As String)
        mFileName = filename
    End Sub

    Public Sub LoadID3V1()
        Dim data(127) As Byte
        Using fs As New FileStream(mFileName, FileMode.Open, FileAccess.Read)
            If fs.Length < 128 Then Exit Sub
            fs.Seek(-128, SeekOrigin.End)
            fs.Read(data, 0, 128)
        End Using
        If Encoding.ASCII.GetString(data, 0, 3) <> "TAG" Then Exit Sub

        Title = GetField(data, 3, 30)
        Artist = GetField(data, 33, 30)
        Album = GetField(data, 63, 30)
        Year = GetField(data, 93, 4)
        ' ID3v1.1 keeps the track number in the last byte of the comment, behind a zero byte.
        If data(125) = 0 And data(126) <> 0 Then
            Comment = GetField(data, 97, 28)
            Track = data(126).ToString
        Else
            Comment = GetField(data, 97, 30)
        End If
        Genre = data(127).ToString
    End Sub

    ''' <summary>
    ''' A field is Latin-1 text padded with zeros or spaces.
    ''' </summary>
    Private Shared Function GetField(ByVal data() As Byte, ByVal start As Integer, ByVal length As Integer) As String
        Return Encoding.GetEncoding(28591).GetString(data, start, length).Split(ChrW(0))(0).TrimEnd()
    End Function
End Class
