Public Class SmokeTests
    <Fact>
    Public Sub AudioFileReadsNoTagFromAnEmptyFile()
        Dim path As String = IO.Path.GetTempFileName()
        Dim info = New AudioBot.AudioFile().GetAudioFileInfo(path)
        Assert.Equal(0, info.Track)
        Assert.Equal("", info.Artist)
    End Sub
End Class
