Imports AudioBot
Imports ProductRegistration

''' <summary>AudioFile, the folder search of Add Folder, the registration dialog's trial flow and spinner, and the grid's sort arrow.</summary>
Public Class ClassTests

    ''' <summary>
    ''' Builds a file of 200 zero bytes followed by a 128-byte ID3v1 block: "TAG" at 0, the artist
    ''' at 33, and the given values at 125 and 126, the last two bytes of the comment field.
    ''' </summary>
    Private Shared Function WithId3v1(ByVal artist As String, ByVal comment28 As Byte, ByVal track As Byte) As String
        Dim file As String = Path.Combine(NewFolder(), "song.mp3")
        Dim tag(127) As Byte
        Text.Encoding.ASCII.GetBytes("TAG").CopyTo(tag, 0)
        Text.Encoding.ASCII.GetBytes(artist).CopyTo(tag, 33)
        ' A zero at byte 125 marks ID3v1.1, which makes byte 126 the track number; a non-zero byte
        ' leaves both as comment text, ID3v1.0 with no track.
        tag(125) = comment28
        tag(126) = track
        ' The 200 leading bytes keep the tag in the file's last 128 bytes, where ID3v1 is read
        ' from, rather than at its start.
        IO.File.WriteAllBytes(file, New Byte(199) {}.Concat(tag).ToArray())
        Return file
    End Function

    <Fact>
    Public Sub AudioFileReadsTheId3v1TagOrNothing()
        Dim reader As New AudioFile
        ' Zero then 7 must read as track 7, and the slash in the artist must come back as written.
        Dim v11 = reader.GetAudioFileInfo(WithId3v1("A/B", 0, 7))
        Assert.Equal(7, v11.Track)
        Assert.Equal("A/B", v11.Artist)

        ' Both bytes are non-zero, so the block is v1.0 and the track must stay 0 while the artist
        ' is still read.
        Dim v10 = reader.GetAudioFileInfo(WithId3v1("Solo Artist", 65, 66))
        Assert.Equal(0, v10.Track)
        Assert.Equal("Solo Artist", v10.Artist)

        ' 300 zero bytes have no "TAG" marker in their last 128 bytes, so the reader must give
        ' track 0 and an empty artist; the 10-byte file below is shorter than any tag.
        Dim untagged As String = Path.Combine(NewFolder(), "plain.mp3")
        IO.File.WriteAllBytes(untagged, New Byte(299) {})
        Assert.Equal(0, reader.GetAudioFileInfo(untagged).Track)
        Assert.Equal("", reader.GetAudioFileInfo(untagged).Artist)
        IO.File.WriteAllBytes(untagged, New Byte(9) {})
        Assert.Equal("", reader.GetAudioFileInfo(untagged).Artist)
    End Sub

    <Fact>
    Public Sub AddFolderSearchFindsEachPatternInSubfolders()
        Dim folder As String = NewFolder()
        ' Files at three depths with one non-matching .txt; names are sorted before comparing
        ' because the search order is not fixed.
        For Each name In {"a.mp3", "sub/b.mp3", "sub/deeper/c.flac", "notes.txt"}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, name)))
            IO.File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Dim found = frmMain.GetFilesUsingLINQ(folder, New List(Of String) From {"*.mp3", "*.flac"})
        Assert.Equal({"a.mp3", "b.mp3", "c.flac"}, found.Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
    End Sub

    ''' <summary>
    ''' A negative startedDaysAgo writes no INI file, so there is no trial; otherwise it writes a
    ''' 30-day trial started that many days ago, in the Start and Days form the validator parses, as
    ''' AudioBot.ini, the name the validator builds from its product name.
    ''' </summary>
    Private Shared Function TrialValidator(ByVal startedDaysAgo As Integer) As Validator
        Dim folder As String = NewFolder()
        If startedDaysAgo >= 0 Then
            IO.File.WriteAllLines(Path.Combine(folder, "AudioBot.ini"), {"[Trial]", "Start=" & Date.Today.AddDays(-startedDaysAgo).ToString("yyyy-MM-dd"), "Days=30"})
        End If
        Return New Validator("AudioBot", 20001, "TEST", LicenseStorageType.INI_FILE, folder)
    End Function

    <Fact>
    Public Sub ContinueStartsAThirtyDayTrial()
        Run(Sub()
                ' With no file yet, DaysLeft can equal 30 only if Continue starts a 30-day trial
                ' dated today.
                Dim validator = TrialValidator(-1)
                Dim dialog As New frmRegistration(validator, "http://localhost/", False)
                Answer(Click("Continue"))
                Assert.Equal(DialogResult.OK, dialog.ShowDialog())
                Assert.True(validator.IsTrial)
                Assert.Equal(30, validator.DaysLeft)
                Assert.False(validator.IsLicensed)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialLocksTheTrialOption()
        Run(Sub()
                ' Started 31 days ago with 30 days gives DaysLeft 30 - 31 = -1, which the dialog
                ' must treat as expired.
                Dim dialog As New frmRegistration(TrialValidator(31), "http://localhost/", False)
                dialog.Show()
                Assert.False(dialog.radTrial.Enabled)
                Assert.True(dialog.radProductKey.Checked)
                Assert.Equal("The trial period has expired", dialog.lblDaysLeft.Text)
                Assert.False(dialog.CountDown2Buttons1.btnNext.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheTrialShowsItsDaysLeft()
        Run(Sub()
                ' Ten days into a 30-day trial gives 30 - 10 = 20 days left.
                Dim dialog As New frmRegistration(TrialValidator(10), "http://localhost/", False)
                dialog.Show()
                Assert.True(dialog.radTrial.Checked)
                Assert.Equal("(Only 20 more day(s) left)", dialog.lblDaysLeft.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AKeyGetsTheXMarkAndNextStaysDisabled()
        Run(Sub()
                ' The validator refuses every key, so even a well-formed 16-character key must
                ' show the X and keep Next disabled, while Cancel must still close the dialog.
                Dim dialog As New frmRegistration(TrialValidator(1), "http://localhost/", False)
                dialog.Show()
                dialog.txtProductKey.Text = "ABCD1234EFGH5678"
                Assert.Equal(CheckOrX.CheckOrXType.X, dialog.CheckOrX1.DisplayedIcon)
                Assert.False(dialog.CountDown2Buttons1.btnNext.Enabled)
                dialog.CountDown2Buttons1.btnCancel.PerformClick()
                Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSpinnerShowsEveryFrameOnTheUiThread()
        Run(Sub()
                Dim form As New Form
                Dim spinner As New AeroWaitSpinner With {.SpinnerSize = AeroWaitSpinner.SpinnerSizeType.Small}
                form.Controls.Add(spinner)
                form.Show()
                Dim frames As New List(Of String), threads As New HashSet(Of Integer)
                ' Changes to Nothing are skipped; each real frame records the thread it arrived on
                ' and its bytes, so identical images count as one frame.
                AddHandler spinner.BackgroundImageChanged, Sub()
                                                               If spinner.BackgroundImage Is Nothing Then Return
                                                               threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
                                                               frames.Add(Convert.ToBase64String(CType(New ImageConverter().ConvertTo(spinner.BackgroundImage, GetType(Byte())), Byte())))
                                                           End Sub
                spinner.State = AeroWaitSpinner.SpinnerState.Started
                ' The spinner must cycle through every image in imgSmall: at least that many
                ' changes, all on the test's own thread, and each image distinct.
                Dim count As Integer = spinner.imgSmall.Images.Count
                Assert.True(WaitFor(Function() frames.Count >= count))
                Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId}, threads)
                Assert.Equal(count, frames.Distinct().Count())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSortArrowIsDrawnWithItsWhiteMadeTransparent()
        Dim arrow As New Bitmap(16, 16), header As New Bitmap(40, 40)
        Using g = Graphics.FromImage(arrow)
            g.Clear(Color.White)
            g.FillRectangle(Brushes.Black, 6, 6, 4, 4)
        End Using
        Using g = Graphics.FromImage(header)
            g.Clear(Color.Red)
            ' An ascending column gives the element a sort indicator to draw; the column's header
            ' is passed as the element's context.
            Dim column As New Infragistics.Win.UltraWinGrid.UltraGridColumn("Artist", sortIndicator:=Infragistics.Win.UltraWinGrid.SortIndicator.Ascending)
            Dim params As New Infragistics.Win.UIElementDrawParams With {.Graphics = g,
                .Element = New Infragistics.Win.UltraWinGrid.SortIndicatorUIElement(New Rectangle(10, 0, 12, 20), column.Header)}
            ' The same bitmap is passed as both arrows, so whichever one the filter picks for an
            ' ascending sort, the pixels below hold.
            Assert.True(New SortIndicatorDrawFilter(arrow, arrow).DrawElement(Infragistics.Win.DrawPhase.BeforeDrawElement, params))
        End Using
        ' The arrow lands at (6, 8): its black middle is drawn, its white corner leaves the header's red.
        Assert.Equal(Color.Black.ToArgb(), header.GetPixel(14, 16).ToArgb())
        ' Pixel (7, 9) maps to arrow pixel (1, 1) in the white border, while (14, 16) above maps
        ' to (8, 8) inside the black 4-by-4 square at (6, 6).
        Assert.Equal(Color.Red.ToArgb(), header.GetPixel(7, 9).ToArgb())
    End Sub

End Class
