Imports AudioBot

''' <summary>The rules that the jobs rest on: names and folders, status, validation, organizing, value lists, the trial cap, settings.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Starts the form with this target and the two formats most rule tests use; '/music' need not
    ''' exist, since only names and paths are built from it.
    ''' </summary>
    Private Shared Function MainWithFormats(ByVal target As String) As frmMain
        Dim main = StartMain()
        main.txtTargetDir.Text = target
        main.ddFileFormat.Text = "[tracknumber] - [artist] - [songtitle]"
        main.ddDirFormat.Text = "[artist]\[album]"
        Return main
    End Function

    <Fact>
    Public Sub AddFileBuildsNamesAndFoldersFromTheTags()
        Run(Sub()
                Dim main = MainWithFormats("/music")
                Dim folder As String = NewFolder()
                ' one.MP3 carries '?', ':' and '/' in its tags; each becomes '_' in the names,
                ' track 7 is padded to 07, and the upper-case extension comes out as .mp3.
                main.AddFile(MakeMp3(Path.Combine(folder, "one.MP3"), "What?", "Band: X", "Live/Dead", 7))
                ' The album '..' turns into '__', so the folder is not named '..', and track 12
                ' needs no padding.
                main.AddFile(MakeMp3(Path.Combine(folder, "two.mp3"), "Two", "Band", "..", 12))
                ' An empty album and track 0 both count as missing: each shows '!', the track's
                ' '!' goes into the file name as it is, and the row is '!' and unselected.
                main.AddFile(MakeMp3(Path.Combine(folder, "three.mp3"), "Three", "Band", "", 0))
                ' A missing genre shows '!' too, yet the row stays OK and selected; neither format
                ' here uses [genre].
                main.AddFile(MakeMp3(Path.Combine(folder, "four.mp3"), "Four", "Band", "Album", 4, genre:=""))

                Assert.Equal("07 - Band_ X - What_.mp3", Cell(main, "one.MP3", "NewFileName"))
                ' The expected folder keeps the format's backslash inside one Path.Combine part.
                Assert.Equal(Path.Combine("/music", "Band_ X\Live_Dead"), Cell(main, "one.MP3", "NewDirectoryLocation"))
                Assert.Equal("12 - Band - Two.mp3", Cell(main, "two.mp3", "NewFileName"))
                Assert.Equal(Path.Combine("/music", "Band\__"), Cell(main, "two.mp3", "NewDirectoryLocation"))

                Assert.Equal("!", Cell(main, "three.mp3", "Album"))
                Assert.Equal("!", Cell(main, "three.mp3", "TrackNumber"))
                Assert.Equal("! - Band - Three.mp3", Cell(main, "three.mp3", "NewFileName"))
                Assert.Equal("!", Cell(main, "three.mp3", "Status"))
                Assert.Equal(False, Cell(main, "three.mp3", "Selected"))

                Assert.Equal("!", Cell(main, "four.mp3", "Genre"))
                Assert.Equal("OK", Cell(main, "four.mp3", "Status"))
                Assert.Equal(True, Cell(main, "four.mp3", "Selected"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EditingGivesOkStarThenOkAgainOrAMissingMark()
        Run(Sub()
                Dim main = MainWithFormats("/music")
                main.AddFile(MakeMp3(Path.Combine(NewFolder(), "a.mp3"), "Song", "Band", "Album", 5))
                main.grdFiles.DataBind()
                Dim row = main.grdFiles.Rows.Single()

                ' Status compares with the file's own tags: a change gives OK* and rebuilds the
                ' folder, and restoring the old album gives OK again.
                row.Cells("Album").Value = "Other"
                Assert.Equal("OK*", row.Cells("Status").Value)
                Assert.Equal(Path.Combine("/music", "Band\Other"), row.Cells("NewDirectoryLocation").Value)
                row.Cells("Album").Value = "Album"
                Assert.Equal("OK", row.Cells("Status").Value)
                ' A track typed as '9' is padded to '09' in the new name.
                row.Cells("TrackNumber").Value = "9"
                Assert.Equal("09 - Band - Song.mp3", row.Cells("NewFileName").Value)
                main.grdFiles.DataBind()
                ' Title is set to its current value, but the track still differs from the file, so
                ' the row stays OK*.
                row.Cells("Title").Value = "Song"
                Assert.Equal("OK*", row.Cells("Status").Value)
                ' Emptying a tag the formats use gives '!' even on an edited row, and the row
                ' stays selected.
                row.Cells("Artist").Value = ""
                Assert.Equal("!", row.Cells("Status").Value)
                Assert.Equal(True, row.Cells("Selected").Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub StepOneChecksTheFormatsAndTheTargetFolder()
        Run(Sub()
                Dim main = MainWithFormats(Path.Combine(NewFolder(), "new"))
                Dim seen As New List(Of String)
                ' IsValid takes the step number; each failing check shows a message box whose
                ' title the queued Click records, so seen lists the checks in the order they
                ' failed.
                Dim valid = Function() CBool(CallPrivate(main, "IsValid", 1))

                main.ddFileFormat.Text = ""
                Answer(Click("OK", seen))
                Assert.False(valid())
                main.ddFileFormat.Text = "no tags"
                Answer(Click("OK", seen))
                Assert.False(valid())
                main.ddFileFormat.Text = "[songtitle]"
                ' An empty folder format raises a question rather than a plain message, and
                ' answering No keeps the step invalid.
                main.ddDirFormat.Text = ""
                Answer(Click("No", seen))
                Assert.False(valid())
                main.ddDirFormat.Text = "[album]"
                Dim target As String = main.txtTargetDir.Text
                main.txtTargetDir.Text = ""
                Answer(Click("OK", seen))
                Assert.False(valid())
                main.txtTargetDir.Text = target
                ' The target 'new' does not exist yet; Yes makes the check create it and pass, and
                ' the second call passes with no dialog, so seen ends with five titles.
                Answer(Click("Yes", seen))
                Assert.True(valid())
                Assert.True(Directory.Exists(target))
                Assert.True(valid())
                Assert.Equal({"FILE NAME FORMAT MISSING", "FILE NAME FORMAT INCOMPLETE", "DIRECTORY NAME FORMAT MISSING", "TARGET DIRECTORY MISSING", "TARGET DIRECTORY DOESN'T EXIST"},
                             seen.Select(Function(title) title.Replace(" - AudioBot", "")).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub StepTwoNeedsASelectedFileAndAsksAboutMissingTags()
        Run(Sub()
                Dim main = MainWithFormats("/music")
                Dim seen As New List(Of String)
                Dim valid = Function() CBool(CallPrivate(main, "IsValid", 2))

                ' An empty list fails at once.
                Answer(Click("OK", seen))
                Assert.False(valid())
                main.AddFile(MakeMp3(Path.Combine(NewFolder(), "a.mp3"), "Song", "", "Album", 1))
                ' a.mp3 has no artist; once ticked it raises the missing-tag question, and No
                ' keeps the step invalid.
                main.dsFiles.Rows.Single()("Selected") = True
                Answer(Click("No", seen))
                Assert.False(valid())
                ' Unticked, the list holds no selected file.
                main.dsFiles.Rows.Single()("Selected") = False
                Answer(Click("OK", seen))
                Assert.False(valid())
                ' b.mp3 is complete and added ticked, so the step passes with no further dialog.
                main.AddFile(MakeMp3(Path.Combine(NewFolder(), "b.mp3"), "Song", "Band", "Album", 2))
                Assert.True(valid())
                Assert.Equal({"NO FILE IN LIST", "MISSING ID3/TAG INFORMATION", "NO FILE SELECTED"}, seen.Select(Function(title) title.Replace(" - AudioBot", "")).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub OrganizingWritesEditedTagsMovesAlbumArtAndRemovesTheEmptiedFolder()
        Run(Sub()
                Dim source As String = NewFolder(), target As String = NewFolder()
                Dim main = MainWithFormats(target)
                main.chkSortFiles.Checked = True
                main.chkMovePics.Checked = True
                main.chkDeleteDir.Checked = True
                main.AddFile(MakeMp3(Path.Combine(source, "a.mp3"), "Song", "Band", "Album", 1))
                ' The FLAC file lies in another folder, so the source holds only a.mp3 and the
                ' picture and is empty once both have moved.
                main.AddFile(MakeFlac(Path.Combine(NewFolder(), "b.flac"), "Other", "Band", "Album", 2))
                IO.File.WriteAllText(Path.Combine(source, "albumart_large.jpg"), "")
                main.grdFiles.DataBind()
                ' Every row's album is edited, so the run must also write the new album into both
                ' files' tags.
                For Each row In main.grdFiles.Rows
                    row.Cells("Album").Value = "Fixed"
                Next
                ' StartOrganizing is called without visiting step 3, so the count that step would
                ' show is filled in by hand.
                main.lblNumFiles.Text = "2"
                Answer(Click("OK"))
                ' The assertions follow the call directly: by the time StartOrganizing returns
                ' here, the files are moved and tagged and the source folder is removed.
                CallPrivate(main, "StartOrganizing")

                Dim moved As String = Path.Combine(target, "Band", "Fixed", "01 - Band - Song.mp3")
                Assert.Equal("Fixed", TagLib.File.Create(moved).Tag.Album)
                Assert.Equal("Fixed", TagLib.File.Create(Path.Combine(target, "Band", "Fixed", "02 - Band - Other.flac")).Tag.Album)
                ' With chkMovePics ticked the picture follows the music into the new folder.
                Assert.True(IO.File.Exists(Path.Combine(target, "Band", "Fixed", "albumart_large.jpg")))
                Assert.False(Directory.Exists(source))
            End Sub)
    End Sub

    <Fact>
    Public Sub WithoutSortingFilesAreRenamedWhereTheyAre()
        Run(Sub()
                Dim source As String = NewFolder()
                Dim main = MainWithFormats(NewFolder())
                ' Without sorting each file stays in its own folder and only gets its new name.
                main.chkSortFiles.Checked = False
                main.AddFile(MakeMp3(Path.Combine(source, "a.mp3"), "Song", "Band", "Album", 3))
                main.AddFile(MakeMp3(Path.Combine(source, "b.mp3"), "Typo", "Band", "Album", 4))
                main.grdFiles.DataBind()
                main.grdFiles.Rows.First(Function(row) CStr(row.Cells("Title").Value) = "Typo").Cells("Year").Value = "20O7"
                main.lblNumFiles.Text = "2"
                Dim seen As New List(Of String)
                Answer(Click("OK", seen))
                CallPrivate(main, "StartOrganizing")
                ' Both files are renamed even though one tag write failed; the failure only
                ' changes the final message.
                Assert.Equal({"03 - Band - Song.mp3", "04 - Band - Typo.mp3"}, Directory.GetFiles(source).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
                ' The year could not be written to the second file's tag.
                Assert.Equal({"COMPLETED WITH ERRORS - AudioBot"}, seen)
            End Sub)
    End Sub

    ''' <summary>Goes through the steps with a.mp3 of the source folder and starts organizing it with Pause pressed.</summary>
    Private Shared Function StartPausedRun(ByVal source As String) As frmMain
        Dim main = MainWithFormats(NewFolder())
        main.btnNext.PerformClick()
        main.AddFile(MakeMp3(Path.Combine(source, "a.mp3"), "Song", "Band", "Album", 1))
        main.btnNext.PerformClick()
        ' The handler is called directly while still on step 3, so the run starts in its paused
        ' state when the next click starts it.
        CallPrivate(main, "btnPause_Click", main.btnPause, EventArgs.Empty)
        main.btnNext.PerformClick()
        Return main
    End Function

    <Fact>
    Public Sub PauseHoldsTheRunUntilResume()
        Run(Sub()
                Dim source As String = NewFolder()
                Dim main = StartPausedRun(source)
                ' For one second the file must stay in place; WaitFor returning False here shows
                ' that nothing ran while paused.
                Assert.False(WaitFor(Function() Not IO.File.Exists(Path.Combine(source, "a.mp3")), 1))
                Assert.Equal("RESUME", main.btnPause.Text)
                ' The completion message is queued before Resume, since it appears once the run
                ' goes on.
                Answer(Click("OK"))
                main.btnPause.PerformClick()
                Assert.True(WaitFor(Function() main.btnCancel.Text = "Finish"))
                Assert.False(IO.File.Exists(Path.Combine(source, "a.mp3")))
            End Sub)
    End Sub

    <Fact>
    Public Sub StopAsksAndEndsAPausedRun()
        Run(Sub()
                Dim source As String = NewFolder()
                Dim main = StartPausedRun(source)
                Dim seen As New List(Of String)
                ' Two answers in order: Yes confirms the stop, then OK closes the end message,
                ' which still reads as a success.
                Answer(Click("Yes", seen), Click("OK", seen))
                main.btnStop.PerformClick()
                Assert.True(WaitFor(Function() main.btnCancel.Text = "Finish"))
                ' The stopped run moved nothing.
                Assert.True(IO.File.Exists(Path.Combine(source, "a.mp3")))
                Assert.Equal({"STOP RENAME AND ORGANIZING - AudioBot", "SUCCESSFULLY COMPLETED - AudioBot"}, seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub ValueListsHoldEachArtistAlbumAndGenreOnce()
        Run(Sub()
                Dim main = MainWithFormats("/music")
                Dim folder As String = NewFolder()
                main.AddFile(MakeMp3(Path.Combine(folder, "a.mp3"), "A", "Band", "Album", 1, "Rock"))
                main.AddFile(MakeMp3(Path.Combine(folder, "b.mp3"), "B", "Band", "Album", 2, "Pop"))
                main.AddFile(MakeMp3(Path.Combine(folder, "c.mp3"), "C", "", "Other", 3, "Rock"))
                ' SetValueList builds the grid's value lists from the rows: each value once, in
                ' the order first met, and the missing artist of c.mp3 is not listed.
                main.SetValueList()
                Dim items = Function(key As String) main.grdFiles.DisplayLayout.ValueLists(key).ValueListItems.Select(Function(item) item.DisplayText).ToArray()
                Assert.Equal({"Band"}, items("Artists"))
                Assert.Equal({"Album", "Other"}, items("Albums"))
                Assert.Equal({"Rock", "Pop"}, items("Genres"))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheTrialAddsNoMoreThanTwentyFiveFiles()
        Run(Sub()
                Dim folder As String = NewFolder()
                ' 27 tagged files, two more than the trial allows.
                Dim names = Enumerable.Range(1, 27).Select(Function(i) Path.GetFileName(MakeMp3(Path.Combine(folder, "song" & i & ".mp3"), "Song " & i, "Band", "Album", CUInt(i)))).ToList()
                Dim main = MainWithFormats(NewFolder())
                main.btnNext.PerformClick()
                main.ofd1.InitialDirectory = folder
                Dim seen As New List(Of String)
                ' The open-file dialog is answered by typing all 27 quoted names into its editable
                ' file-name combo and clicking Open.
                Dim choose = Function(form As Form)
                                 Dim box = Controls(form).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                 If box Is Nothing Then Return False
                                 box.Text = String.Join(" ", names.Select(Function(name) """" & name & """"))
                                 Return Click("Open")(form)
                             End Function
                Answer(choose, Click("OK", seen))
                main.btnAddFiles.PerformClick()
                ' Only the first 25 are added, and a limitation message is shown.
                Assert.Equal(25, main.grdFiles.Rows.Count)
                Answer(choose, Click("OK", seen))
                main.btnAddFiles.PerformClick()
                ' A second attempt adds nothing, as the list is already at the cap, and shows the
                ' message again.
                Assert.Equal(25, main.grdFiles.Rows.Count)
                Assert.Equal({"Trial Version Limitation - AudioBot", "Trial Version Limitation - AudioBot"}, seen)
            End Sub)
    End Sub

End Class
