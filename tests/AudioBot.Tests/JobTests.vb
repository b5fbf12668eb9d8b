Imports AudioBot
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars

''' <summary>One test for each job of the program, through frmMain as the program starts it.</summary>
Public Class JobTests

    ''' <summary>
    ''' StartMain shows frmMain and clicks Continue on the licence dialog its Load opens; the INI
    ''' lands in the sandbox because Ui points XDG_CONFIG_HOME there before any test runs.
    ''' </summary>
    <Fact>
    Public Sub J01_StartRunsTheLicenceCheckAndShowsStepOne()
        ' Run posts the body to the one STA thread that owns every form, waits at most two
        ' minutes, disposes every form left open and rethrows any failure.
        Run(Sub()
                Dim main = StartMain()
                Assert.True(IO.File.Exists(Path.Combine(Sandbox, "config", "AudioBot.ini")))
                Assert.True(main.pnlStep1.Visible)
                Assert.Equal("Step 1", main.lblStepNum.Text)
                Assert.Equal("File Name Format and Folders", main.lblStepTitle.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub J02_TheTrialShowsItsDaysAndFileLimitOnTheMainForm()
        Run(Sub()
                Dim main = StartMain()
                ' The trial label is compared in full, but the file-limit label only has to
                ' contain the number 25.
                Assert.Equal("Trial version. Only 30 day(s) left!", main.lblTrialInfo.Text)
                Assert.Contains("limited to 25", main.lblTrialAdd.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub J03_StepOneBuildsTheExamplesAndInsertsTags()
        Run(Sub()
                Dim main = StartMain()
                ' Setting Text alone rebuilds lblExample from a fixed sample song, here its artist
                ' and album joined by the literal ' - ' plus .mp3.
                main.ddFileFormat.Text = "[artist] - [album]"
                Assert.Equal("The White Stripes - Icky Thump.mp3", main.lblExample.Text)

                Dim key As New KeyPressEventArgs("?"c)
                ' The handler gets a '?' key directly; it must mark the key handled so the
                ' character never reaches the text, and show a tooltip naming it.
                CallPrivate(main, "ddFileFormat_KeyPress", main.ddFileFormat, key)
                Assert.True(key.Handled)
                Assert.Equal("The '?' character is not valid for file names", main.ttm1.GetUltraToolTip(main.ddFileFormat).ToolTipText)

                ' With Tag at 0 the clicked tool inserts its tag at the very start, so [album]
                ' lands before the existing format.
                main.ddFileFormat.Tag = 0
                Dim album As ToolBase = CType(main.tbm1.Tools("FileNameMenu"), PopupMenuTool).Tools("album")
                CallPrivate(main, "tbm1_ToolClick", main.tbm1, New ToolClickEventArgs(album))
                Assert.Equal("[album][artist] - [album]", main.ddFileFormat.Text)
                ' Leaving the combo files the format among its items; J10 needs the same step for
                ' the format to be listed again after a restart.
                CallPrivate(main, "ddFileFormat_Leave", main.ddFileFormat, EventArgs.Empty)
                Assert.Contains("[album][artist] - [album]", main.ddFileFormat.Items.Select(Function(item) item.DisplayText))

                main.chkSortFiles.Checked = True
                Assert.True(main.Panel10.Enabled)
                Assert.False(main.grdFiles.DisplayLayout.Bands(0).Columns("NewDirectoryLocation").Hidden)
                main.txtTargetDir.Text = "/music"
                main.ddDirFormat.Text = "[genre]"
                ' The sample song's genre fills [genre]; Path.Combine keeps the expected value
                ' right on any separator.
                Assert.Equal(Path.Combine("/music", "Indie"), main.lblDirExample.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' c.flac is the MP3 copied under a .flac name; unticking flac must keep it out, while b.mp3
    ''' beside it shows that subfolders are searched.
    ''' </summary>
    <Fact>
    Public Sub J04_AddFolderAddsTheTickedTypesSortedByStatus()
        Run(Sub()
                Dim folder As String = NewFolder()
                MakeMp3(Path.Combine(folder, "a.mp3"), "Song A", "Band", "Album", 1)
                MakeMp3(Path.Combine(folder, "sub", "b.mp3"), "Song B", "", "Album", 2)
                IO.File.Copy(Path.Combine(folder, "a.mp3"), Path.Combine(folder, "sub", "c.flac"))
                Dim main = StartMain()
                main.btnNext.PerformClick()
                ' Returning False for any other dialog keeps this answer queued until frmAddFolder
                ' opens.
                Answer(Function(form)
                           Dim dialog = TryCast(form, frmAddFolder)
                           If dialog Is Nothing Then Return False
                           dialog.txtFolder.Text = folder
                           Controls(dialog).OfType(Of CheckBox)().First(Function(box) box.Text = "flac").Checked = False
                           Return Click("OK")(dialog)
                       End Function)
                main.btnAddFolder.PerformClick()
                ' b.mp3 lacks an artist, so its '!' status puts it before a.mp3.
                Assert.Equal({"b.mp3", "a.mp3"}, main.grdFiles.Rows.Select(Function(row) CStr(row.Cells("CurrentFileName").Value)).ToArray())
                Assert.Equal("!", Cell(main, "b.mp3", "Status"))

                Answer(Click("Yes"))
                main.btnClearList.PerformClick()
                Assert.Equal(0, main.grdFiles.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub J05_EditingATagCellRenamesTheRowAndMarksItForTagging()
        Run(Sub()
                Dim main = StartMain()
                main.ddFileFormat.Text = "[tracknumber] - [artist] - [songtitle]"
                ' The file has no artist, so AddFile marks it '!' and leaves it unselected;
                ' DataBind makes the rows readable through the grid.
                main.AddFile(MakeMp3(Path.Combine(NewFolder(), "c.mp3"), "Song C", "", "Album C", 3))
                main.grdFiles.DataBind()
                Dim row = main.grdFiles.Rows.First()
                Assert.Equal("!", row.Cells("Status").Value)
                Assert.Equal(False, row.Cells("Selected").Value)

                ' A missing tag shows '!' in its cell; activating the cell must blank it so the
                ' user types into an empty value.
                CallPrivate(main, "grdFiles_BeforeCellActivate", main.grdFiles, New CancelableCellEventArgs(row.Cells("Artist")))
                Assert.Equal("", row.Cells("Artist").Value)
                ' One edit rebuilds NewFileName with the track padded to 03, marks the row OK* as
                ' edited and complete, and selects it.
                row.Cells("Artist").Value = "New Band"
                Assert.Equal("03 - New Band - Song C.mp3", row.Cells("NewFileName").Value)
                Assert.Equal("OK*", row.Cells("Status").Value)
                Assert.Equal(True, row.Cells("Selected").Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub J06_StepThreeSummarisesTheChoices()
        Run(Sub()
                Dim main = StartMain()
                ' The target must exist, or step 1 would stop to ask about creating it.
                main.txtTargetDir.Text = NewFolder()
                main.chkSortFiles.Checked = True
                main.btnNext.PerformClick()
                main.AddFile(MakeMp3(Path.Combine(NewFolder(), "a.mp3"), "Song A", "Band", "Album", 1))
                main.AddFile(MakeMp3(Path.Combine(NewFolder(), "b.mp3"), "Song B", "Band", "Album", 2))
                ' dsFiles is the table behind the grid; unticking one row leaves one selected, and
                ' step 3 counts only selected rows.
                main.dsFiles.Rows.First()("Selected") = False
                main.btnNext.PerformClick()
                Assert.True(main.pnlStep3.Visible)
                Assert.Equal("1", main.lblNumFiles.Text)
                Assert.Equal("Yes", main.lblSortFiles.Text)
                Assert.Equal(main.ddFileFormat.Text, main.lblFileFormat.Text)
                Assert.Equal(main.txtTargetDir.Text, main.lblTargetDirPath.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Three Next clicks go to step 2, then to step 3, and then start the run; the queued Answer
    ''' clicks OK on the completion message.
    ''' </summary>
    <Fact>
    Public Sub J07_OrganizingMovesTheFilesOnABackgroundThread()
        Run(Sub()
                Dim source As String = NewFolder(), target As String = NewFolder()
                Dim main = StartMain()
                main.txtTargetDir.Text = target
                main.ddFileFormat.Text = "[tracknumber] - [artist] - [songtitle]"
                ' The backslash in the folder format makes two folder levels, as the expected Band
                ' then Album path shows.
                main.ddDirFormat.Text = "[artist]\[album]"
                main.chkSortFiles.Checked = True
                main.btnNext.PerformClick()
                main.AddFile(MakeMp3(Path.Combine(source, "a.mp3"), "Song A", "Band", "Album", 1))
                main.btnNext.PerformClick()
                main.btnNext.PerformClick()
                Dim seen As New List(Of String)
                Answer(Click("OK", seen))
                ' WaitFor pumps messages while the worker runs; btnCancel reading Finish marks the
                ' end.
                Assert.True(WaitFor(Function() main.btnCancel.Text = "Finish"))
                Assert.Equal({"SUCCESSFULLY COMPLETED - AudioBot"}, seen)
                Assert.True(IO.File.Exists(Path.Combine(target, "Band", "Album", "01 - Band - Song A.mp3")))
                ' The file left the source folder, and the emptied folder itself is gone.
                Assert.False(Directory.Exists(source))
                Assert.Contains("Organizing Completed Successfully", IO.File.ReadAllText(Path.Combine(Application.StartupPath, "AudioBot.log")))
                main.btnCancel.PerformClick()
                ' No answer is queued, so Finish must close and dispose the form without asking
                ' anything.
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub J08_TheSettingsPanelChangesTheBackground()
        Run(Sub()
                Dim main = StartMain()
                main.btnNext.PerformClick()
                main.btnSettings.PerformClick()
                Assert.True(main.pnlSettings.Visible)
                Dim before = main.Panel1.BackgroundImage
                ' Choosing whichever background is not saved now makes the change happen whatever
                ' an earlier test left; the setting is written at once and Panel1 gets another
                ' image.
                main.radBGs.Value = If(AudioBot.My.MySettings.Default.BGImage = "Lotus", "FloralGrunge", "Lotus")
                Assert.Equal(main.radBGs.Value, AudioBot.My.MySettings.Default.BGImage)
                Assert.NotSame(before, main.Panel1.BackgroundImage)
                main.btnOK.PerformClick()
                Assert.False(main.pnlSettings.Visible)
                ' The doubled ampersand is how one ampersand is written in a label.
                Assert.Equal("Select Files to Rename && Organize", main.lblStepTitle.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub J09_AboutShowsTheProgramAndCloses()
        Run(Sub()
                Dim main = StartMain()
                Dim seen As New List(Of String)
                ' Only an frmAbout holding a control that reads AudioBot is accepted, and its
                ' title is recorded before OK is clicked.
                Answer(Function(form) TypeOf form Is frmAbout AndAlso Controls(form).Any(Function(c) c.Text = "AudioBot") AndAlso Click("OK", seen)(form))
                main.btnAbout.PerformClick()
                Assert.Equal({"About AudioBot"}, seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub J10_SettingsComeBackOnTheNextStart()
        Run(Sub()
                Dim target As String = NewFolder()
                Dim first = StartMain()
                first.ddFileFormat.Text = "[artist] [songtitle]"
                ' Leave is called so the format joins the item list that the second start must
                ' show.
                CallPrivate(first, "ddFileFormat_Leave", first.ddFileFormat, EventArgs.Empty)
                first.ddDirFormat.Text = "[genre]"
                first.txtTargetDir.Text = target
                first.chkSortFiles.Checked = True
                first.chkMovePics.Checked = False
                first.Width = 950
                ' On step 1 closing asks nothing, so the form is disposed at once.
                first.Close()
                Assert.True(first.IsDisposed)
                ' Reload drops the values held in memory and rereads the stored ones, so the
                ' second form sees only what closing the first one saved.
                AudioBot.My.MySettings.Default.Reload()

                Dim second = StartMain()
                Assert.Equal("[artist] [songtitle]", second.ddFileFormat.Text)
                Assert.Contains("[artist] [songtitle]", second.ddFileFormat.Items.Select(Function(item) item.DisplayText))
                Assert.Equal("[genre]", second.ddDirFormat.Text)
                Assert.Equal(target, second.txtTargetDir.Text)
                Assert.True(second.chkSortFiles.Checked)
                Assert.False(second.chkMovePics.Checked)
                Assert.Equal(950, second.Width)
            End Sub)
    End Sub

    <Fact>
    Public Sub J11_ClosingAsksOnlyAfterStepOne()
        Run(Sub()
                Dim main = StartMain()
                main.btnNext.PerformClick()
                Dim seen As New List(Of String)
                Answer(Click("No", seen))
                ' After Next, closing asks first; No cancels the close and the form stays alive.
                main.Close()
                Assert.Equal({"CLOSE THIS PROGRAM - AudioBot"}, seen)
                Assert.False(main.IsDisposed)
                main.btnBack.PerformClick()
                ' Back on step 1, Cancel closes without asking, so seen keeps its single title.
                main.btnCancel.PerformClick()
                Assert.True(main.IsDisposed)
                Assert.Single(seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub J12_AFileFromASecondStartIsAddedToTheRunningWindow()
        Run(Sub()
                Dim main = StartMain()
                Dim app = AudioBot.My.MyProject.Application
                ' MainForm is not public on WindowsFormsApplicationBase, so reflection makes the
                ' test's window the program's main form for the handler.
                GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(app, main)
                Dim song As String = MakeMp3(Path.Combine(NewFolder(), "next.mp3"), "Next", "Band", "Album", 4)
                ' The arguments carry the song path as the second start's command line, with
                ' BringToForeground starting False so the handler must set it.
                Dim args As New Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({song}), False)
                CallPrivate(app, "MyApplication_StartupNextInstance", app, args)
                Assert.Equal("next.mp3", main.grdFiles.Rows.Single().Cells("CurrentFileName").Value)
                Assert.True(args.BringToForeground)
            End Sub)
    End Sub

    <Fact>
    Public Sub J13_BackAndNextMoveBetweenSteps()
        Run(Sub()
                Dim main = StartMain()
                main.btnNext.PerformClick()
                Assert.True(main.pnlStep2.Visible)
                Assert.False(main.pnlStep1.Visible)
                Assert.Equal("Step 2", main.lblStepNum.Text)
                Assert.Equal("Select files and folders", main.lblStepBarDescription.Text)
                ' Next moves the panels, both labels and the step bar together.
                Assert.Equal(StepBar.Steps.Step2, main.StepBar1.CurrentStep)
                main.btnBack.PerformClick()
                Assert.True(main.pnlStep1.Visible)
                Assert.Equal("Step 1", main.lblStepNum.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub J14_AStepSmallerThanItsContentScrolls()
        Run(Sub()
                Dim main = StartMain()
                main.Size = New Size(500, 400)
                ' At 500 by 400 the content no longer fits, so both bars appear.
                Assert.True(main.VScrollBar1.Visible)
                Assert.True(main.HScrollBar1.Visible)
                Dim top As Integer = main.Panel3.Top
                ' The scroll goes from value 0 to 30, and Panel3 must move up by the same 30
                ' pixels.
                CallPrivate(main, "VScrollBar1_Scroll", main.VScrollBar1, New ScrollEventArgs(ScrollEventType.SmallIncrement, 0, 30))
                Assert.Equal(top - 30, main.Panel3.Top)
                main.Size = New Size(1000, 800)
                Assert.False(main.VScrollBar1.Visible)
            End Sub)
    End Sub

End Class
