Imports System.IO
Imports System.Text

''' <summary>
''' Reads the ID3v1 tag that an MP3 file may carry in its last 128 bytes, starting "TAG". AddFile
''' falls back on it when TagLib gives no track number or several album artists.
''' </summary>
Public Class AudioFile

    Public Class AudioFileInfo
        ''' <summary>The track byte of an ID3v1.1 tag; 0 for an ID3v1.0 tag or none.</summary>
        Public Track As Integer
        ''' <summary>The artist field with its padding trimmed; empty when there is no tag.</summary>
        Public Artist As String = ""
    End Class

    ''' <summary>
    ''' Never throws for a readable file: a file shorter than a tag, or one that cannot be read, gives
    ''' an empty AudioFileInfo.
    ''' </summary>
    Public Function GetAudioFileInfo(ByVal path As String) As AudioFileInfo
        Dim info As New AudioFileInfo
        Dim tag(127) As Byte
        Try
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                If fs.Length < 128 Then Return info
                fs.Seek(-128, SeekOrigin.End)
                fs.Read(tag, 0, 128)
            End Using
        Catch ex As IOException
            Return info
        Catch ex As UnauthorizedAccessException
            Return info
        End Try
        If Encoding.ASCII.GetString(tag, 0, 3) <> "TAG" Then Return info

        ' Title fills bytes 3 to 32 and the artist bytes 33 to 62, padded with zeros or spaces.
        info.Artist = Encoding.GetEncoding("iso-8859-1").GetString(tag, 33, 30).TrimEnd(ChrW(0), " "c)
        ' In ID3v1.1 the comment's last two bytes are a zero and the track number.
        Dim version As ID3v1TagVersionEnum = If(tag(125) = 0 AndAlso tag(126) <> 0, ID3v1TagVersionEnum.Version11, ID3v1TagVersionEnum.Version10)
        If version = ID3v1TagVersionEnum.Version11 Then info.Track = tag(126)
        Return info
    End Function

End Class
