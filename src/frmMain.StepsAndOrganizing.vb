' Runs a step-by-step wizard that ends by retagging, renaming and moving audio files. Next and
' Back call MoveToStep, which checks the current step with IsValid before moving forward and shows
' the panel whose Tag matches the new step. Leaving the second-to-last step starts StartOrganizing
' on a background thread. That thread walks the dsFiles rows, writes tags with TagLib, then moves
' or renames each selected file, changing controls only through Invoke. StartLogFile, Log and
' StopLogFile add a bracketed run to one log file next to the executable, in that order.
' pnlSettings_Resize keeps Panel11 scrollable whenever the settings panel is smaller than it.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each axis is handled on its own. An axis shorter than Panel11 plus a 2 px margin shrinks
    ''' Panel11 to its minimum size and shows that axis's scrollbar. StartSz holds the form size
    ''' from the previous resize, so delta is how much the form grew or shrank since then.
    ''' </summary>
    Private Sub pnlSettings_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSettings.Resize
        ' When Panel11 fits both ways it fills the panel, and the scrollbars are reset and hidden,
        ' so no scroll offset is left over.
        If pnlSettings.Width >= Panel11.Width AndAlso pnlSettings.Height >= Panel11.Height Then
            Panel11.Location = New Point(0, 0)
            Panel11.Dock = DockStyle.Fill
            VScrollbar5.Value = 0
            HScrollbar5.Value = 0
            VScrollbar5.Visible = False
            HScrollbar5.Visible = False
            Exit Sub
        End If

        If pnlSettings.Height < Panel11.Height + 2 Then
            Panel11.Height = Panel11.MinimumSize.Height
            Panel11.Dock = DockStyle.None
            VScrollbar5.Visible = True
            ' This reduces to pnlSettings.Height + 2. For example, with pnlSettings 300 px and a
            ' minimum Panel11 height of 500, LargeChange is 302 and Maximum is 502, so the thumb
            ' spans the visible part.
            VScrollbar5.LargeChange = Panel11.Height + 2 - (Panel11.Height - pnlSettings.Height)
            VScrollbar5.Maximum = Panel11.Height + 2
        Else
            VScrollbar5.Visible = False
        End If

        If VScrollbar5.Visible Then
            If Panel11.Location.Y < 0 Then
                ' Only a panel already scrolled up (negative Y) is pulled back down as the form
                ' grows. For example, a 20 px growth moves Y from -50 to -30, while Y at -10 would
                ' pass 0 and is clamped to 0.
                Dim delta As Integer = Me.Size.Height - Me.StartSz.Height
                Try
                    ' Setting Value below Minimum throws, and that is swallowed here, so the
                    ' scrollbar just keeps its old value.
                    VScrollbar5.Value -= delta
                Catch ex As Exception
                End Try
                If Me.StartSz.Height < Me.Height Then Panel11.Location = New Point(Panel11.Location.X, IIf(Panel11.Location.Y + delta <= 0, Panel11.Location.Y + delta, 0))
            End If
        End If


        If pnlSettings.Width < Panel11.Width + 2 Then
            Panel11.Width = Panel11.MinimumSize.Width
            Panel11.Dock = DockStyle.None
            HScrollbar5.Visible = True
            HScrollbar5.LargeChange = Panel11.Width + 2 - (Panel11.Width - pnlSettings.Width)
            HScrollbar5.Maximum = Panel11.Width + 2
        Else
            HScrollbar5.Visible = False
        End If

      
        If HScrollbar5.Visible Then
            If Panel11.Location.X < 0 Then
                ' This is the same correction as the vertical one, applied to the X offset and the
                ' width growth.
                Dim delta As Integer = Me.Size.Width - Me.StartSz.Width
                Try
                    HScrollbar5.Value -= delta
                Catch ex As Exception
                End Try
                If Me.StartSz.Width < Me.Width Then Panel11.Location = New Point(IIf(Panel11.Location.X + delta <= 0, Panel11.Location.X + delta, 0), Panel11.Location.Y)
            End If
        End If
        ' Stores the current size as the baseline for the next resize's delta.
        StartSz = Me.Size
    End Sub

    ''' <summary>
    ''' With NumSteps of 4, for example, steps 1 and 2 just advance. From step 3 the wizard moves to
    ''' step 4 and starts organizing. On step 4 itself nothing happens, since Next is already
    ''' disabled.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If CurrentStep < NumSteps - 1 Then
            MoveToStep(CurrentStep + 1)
        Else
            If CurrentStep = NumSteps - 1 Then
                btnNext.Enabled = False
                MoveToStep(CurrentStep + 1)

                ' As a background thread it does not keep the process alive if the form closes
                ' while files are being processed.
                Dim t As New Threading.Thread(AddressOf StartOrganizing)
                t.IsBackground = True
                t.Start()
            End If
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Going back skips validation, because MoveToStep only validates forward moves, and it
        ' clamps the step at 1.
        MoveToStep(CurrentStep - 1)
    End Sub


    ''' <summary>
    ''' Runs on the worker thread started by btnNext_Click. Only rows whose Selected is true are
    ''' counted and processed. A problem in one row is logged and sets hasProblems, and the loop
    ''' goes on with the next row.
    ''' </summary>
    Private Sub StartOrganizing()

        StartLogFile()

        ' This runs on a worker thread, so the form's controls are changed on the UI thread
        ' through Invoke.
        Me.Invoke(New MethodInvoker(Sub()
                                        'disable buttons
                                        btnBack.Enabled = False
                                        btnNext.Enabled = False
                                        btnCancel.Enabled = False
                                        btnStop.Enabled = True
                                        btnSettings.Enabled = False

                                        lblPercent.Text = 0
                                        lblCurrentFile.Text = "Initializing..."
                                        lblFileCounter.Text = "0 of " & lblNumFiles.Text
                                    End Sub))

        Dim cnt As Integer = 0, hasProblems As Boolean = False

        Dim percent As Integer = 0

        Dim fsrc As String = ""
        Dim tag As TagLib.Tag
        Dim f As TagLib.File

        ' The total comes from the label, so the percentage is measured against that count rather
        ' than against dsFiles.Rows.
        Dim numFiles As Integer = CInt(lblNumFiles.Text)

        For Each drow As Infragistics.Win.UltraWinDataSource.UltraDataRow In dsFiles.Rows

            Try
                fsrc = drow("FilePath")
            Catch ex As Exception
            End Try

            Try
                ' A pause holds the run here until Resume, or until Stop ends it.
                While IsPaused AndAlso Not IsStopped
                    ' Stop is checked on every wait cycle, so a paused run can still be ended.
                    Threading.Thread.Sleep(10)
                    Me.Invoke(New MethodInvoker(AddressOf Application.DoEvents))
                End While
                ' Jumping to _EXIT skips the remaining rows but still runs the completion UI and
                ' StopLogFile.
                If IsStopped Then GoTo _EXIT

                If CBool(drow("Selected")) Then
                    'here is where we always copy/move/renam files

                    cnt += 1
                    ' Invoke waits for the UI thread, so the lambda reads cnt before the loop
                    ' changes it again.
                    Me.Invoke(New MethodInvoker(Sub() lblFileCounter.Text = cnt & " of " & lblNumFiles.Text))

                    ' The "/" here is floating-point division, and the result is rounded when
                    ' stored in an Integer. For example, 2 of 3 gives 66.67, shown as 67.
                    percent = cnt / numFiles * 100
                    Me.Invoke(New MethodInvoker(Sub() lblPercent.Text = percent & "%"))

                    Me.Invoke(New MethodInvoker(Sub() lblCurrentFile.Text = "Current File: " & drow("FilePath").ToString.Trim))

                    ' Only rows marked "OK*" get their tags rewritten; other selected rows are
                    ' still renamed or moved below.
                    If drow("Status") = "OK*" Then
                        Try
                            f = TagLib.File.Create(drow("FilePath"))

                            ' The tag type is chosen by file extension, compared in lowercase. A
                            ' file with any other extension gets no tag write.
                            If drow("FilePath").ToString.ToLower.EndsWith(".wma") Then
                                tag = f.GetTag(TagLib.TagTypes.Asf)
                            ElseIf drow("FilePath").ToString.ToLower.EndsWith(".mp3") Then
                                Try
                                    ' If reading the ID3v2 tag throws, the ID3v1 tag is used
                                    ' instead.
                                    tag = f.GetTag(TagLib.TagTypes.Id3v2)
                                Catch exx As Exception
                                    tag = f.GetTag(TagLib.TagTypes.Id3v1)
                                End Try
                            ElseIf drow("FilePath").ToString.ToLower.EndsWith(".m4a") OrElse drow("FilePath").ToString.ToLower.EndsWith(".m4p") Then
                                tag = f.GetTag(TagLib.TagTypes.Apple)
                            ElseIf drow("FilePath").ToString.ToLower.EndsWith(".ogg") Then
                                tag = f.GetTag(TagLib.TagTypes.Xiph)
                            ElseIf drow("FilePath").ToString.ToLower.EndsWith(".flac") Then
                                tag = f.GetTag(TagLib.TagTypes.FlacMetadata)
                            End If

                            If Not tag Is Nothing Then
                                tag.Title = drow("Title")
                                tag.Album = drow("Album")
                                ' A DBNull or non-numeric value throws here. The Catch below logs
                                ' it, and the file is not saved.
                                tag.Track = CType(drow("TrackNumber"), UInteger)
                                ' Splitting on "," without trimming turns "A, B" into "A" and "
                                ' B", keeping the leading space.
                                Dim artists() As String = drow("Artist").ToString.Split(",")
                                tag.Artists = artists
                                tag.AlbumArtists = artists
                                tag.Year = CType(drow("Year"), UInteger)
                                Dim genres() As String = drow("Genre").ToString.Split(",")
                                tag.Genres = genres

                                ' The file is written only after every field has been set, so a
                                ' conversion failure leaves the file untouched.
                                f.Save()

                                tag = Nothing
                                f = Nothing
                            End If


                        Catch ex As Exception
                            hasProblems = True
                            Log("Problem with " & fsrc & ": " & ex.Message)
                        End Try
                    End If

                    ' With sorting on, files move to NewDirectoryLocation; otherwise they are
                    ' renamed inside their current folder.
                    If chkSortFiles.Checked Then
                        'make sure directory exists
                        Try
                            ' A missing location is logged but does not set hasProblems.
                            If drow("NewDirectoryLocation") Is DBNull.Value Then
                                Log("Directory location was not created for " & fsrc)
                            ElseIf Not Directory.Exists(drow("NewDirectoryLocation")) Then
                                Directory.CreateDirectory(drow("NewDirectoryLocation"))
                            End If
                        Catch ex As Exception
                            hasProblems = True
                            Log("Problem with " & fsrc & ": " & ex.Message)
                        End Try

                        'MOVE FILE to new destination (new directory or new name)
                        If Not drow("FilePath") = Path.Combine(drow("NewDirectoryLocation"), drow("NewFileName")) Then

                            Try
                                ' File.Move throws when the destination exists, so an existing
                                ' target is deleted first. If that delete fails, the Move fails
                                ' too and is logged.
                                If File.Exists(Path.Combine(drow("NewDirectoryLocation"), drow("NewFileName"))) Then
                                    'we may have a file issue, should we continue or skip this file ? For now, continue
                                    Try
                                        File.Delete(Path.Combine(drow("NewDirectoryLocation"), drow("NewFileName")))

                                    Catch ex As Exception
                                    End Try
                                End If
                                File.Move(drow("FilePath"), Path.Combine(drow("NewDirectoryLocation"), drow("NewFileName")))

                            Catch ex As Exception
                                hasProblems = True
                                Log("Problem with " & fsrc & ": " & ex.Message)
                            End Try
                        End If
                    Else
                        ' If a file with the new name already exists, the row is left as it is
                        ' without a log entry. This also covers a name that is unchanged.
                        If Not File.Exists(Path.Combine(Path.GetDirectoryName(drow("FilePath")), drow("NewFileName"))) Then
                            'RENAME to a new file

                            Try
                                File.Move(drow("FilePath"), Path.Combine(Path.GetDirectoryName(drow("FilePath")), drow("NewFileName")))
                            Catch ex As Exception
                                ' Failures whose message contains "not find" are not logged or
                                ' counted as problems.
                                If Not ex.Message.ToLower.Contains("not find") Then
                                    hasProblems = True
                                    Log("Problem with " & fsrc & ": " & ex.Message)
                                End If
                            End Try
                        End If
                    End If

                    'remove old directory if needed
                    If chkSortFiles.Checked Then
                        ' The old folder comes from the row's original path, which no longer holds
                        ' the file after a move.
                        Dim oldDirectory As String = Path.GetDirectoryName(drow("FilePath"))
                        If chkMovePics.Checked Then
                            ' This runs for every moved row, so the first row from a folder takes
                            ' its albumart files and later rows find none. A failure here is not
                            ' caught locally and reaches the outer Catch.
                            Dim picFiles() As String = Directory.GetFiles(oldDirectory, "albumart*.*")
                            If picFiles.Count >= 1 Then
                                For Each picFile In picFiles
                                    File.Move(picFile, Path.Combine(drow("NewDirectoryLocation"), Path.GetFileName(picFile)))
                                Next
                            End If
                        End If
                        ' The folder is removed only when it holds no files. Directory.Delete
                        ' without recursion throws if subfolders remain, and that is ignored.
                        If chkDeleteDir.Checked AndAlso Directory.GetFiles(oldDirectory).Count = 0 Then
                            Try
                                Directory.Delete(oldDirectory)
                            Catch ex As Exception
                            End Try
                        End If
                    End If

                End If

            Catch ex As Exception
                ' Errors caught by the inner Try blocks set hasProblems too, so any logged problem
                ' gives the "completed with errors" message.
                hasProblems = True
                ' This Catch covers failures outside the inner Try blocks, such as reading a row
                ' field or moving pictures.
                Log("Problem with " & fsrc & ": Unknown Error. Check to make sure the file was renamed or copied successfully.")
            End Try

        Next

' Reached both when the loop ends and when Stop jumps here.
_EXIT:

        ' The message and the button changes belong to the UI thread too.
        Me.Invoke(New MethodInvoker(Sub()
                                        lblStepDescription.Text = "Complete."
                                        ' IsComplete and CanClose are set on the UI thread before
                                        ' the buttons are restored.
                                        IsComplete = True

                                        Dim msg As New MyMsgBox
                                        If Not hasProblems Then
                                            msg.Show("Rename and organization complete. You can exit this program.", "SUCCESSFULLY COMPLETED", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                                        Else
                                            msg.Show("Rename and organization complete but had a few problems. You can view problem details in the log file " & LogFilePath & ". You can exit this program.", "COMPLETED WITH ERRORS", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                                        End If

                                        msg.Dispose()

                                        btnCancel.Text = "Finish"
                                        ttm2.GetUltraToolTip(btnCancel).ToolTipText = "Click to exit this program"
                                        btnCancel.Enabled = True
                                        btnPause.Enabled = False
                                        btnStop.Enabled = False
                                        btnSettings.Enabled = True
                                        CanClose = True
                                    End Sub))

        ' Runs on the worker after Invoke returns, so the closing log lines come after the user
        ' has seen the result message.
        StopLogFile(hasProblems)
    End Sub
    ''' <summary>
    ''' Each entry reopens and closes the file, so earlier entries are on disk even if the run
    ''' stops. All errors are swallowed, so logging can never halt the organizing loop.
    ''' </summary>
    Sub Log(ByVal str As String)
        Try
            LogFilePath = Path.Combine(Application.StartupPath, "AudioBot.log")
            ' Opening with OpenOrCreate makes the file exist before it is reopened for Append.
            Dim fs As New FileStream(LogFilePath, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            Dim sw As New StreamWriter(fs)
            sw.Close()
            fs.Close()

            fs = New FileStream(LogFilePath, FileMode.Append, FileAccess.Write)
            sw = New StreamWriter(fs)
            ' Each entry is one line: the local timestamp, ": ", then the message.
            sw.Write(DateTime.Now.ToString & ": " & str & vbNewLine)
            sw.Close()
            fs.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub StartLogFile()
        Try
            ' LogFilePath is set again here so the completion message can show where the log is.
            LogFilePath = Path.Combine(Application.StartupPath, "AudioBot.log")
            Dim fs As New FileStream(LogFilePath, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            Dim sw As New StreamWriter(fs)
            sw.Close()
            fs.Close()

            fs = New FileStream(LogFilePath, FileMode.Append, FileAccess.Write)
            sw = New StreamWriter(fs)
            ' The separator and start time open the block of entries for this run.
            sw.Write("==========================================" & vbNewLine)
            sw.Write("Organizing Started: " & DateTime.Now.ToString & vbNewLine)
            sw.Close()
            fs.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The completion line is chosen by HadProblems, and the closing separator pairs with the one
    ''' written by StartLogFile.
    ''' </summary>
    Private Sub StopLogFile(ByVal HadProblems As Boolean)
        Try
            LogFilePath = Path.Combine(Application.StartupPath, "AudioBot.log")
            Dim fs As New FileStream(LogFilePath, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            Dim sw As New StreamWriter(fs)
            sw.Close()
            fs.Close()

            fs = New FileStream(LogFilePath, FileMode.Append, FileAccess.Write)
            sw = New StreamWriter(fs)
            If HadProblems Then
                sw.Write("Organizing Completed With Errors: " & DateTime.Now.ToString & vbNewLine)
            Else
                sw.Write("Organizing Completed Successfully: " & DateTime.Now.ToString & vbNewLine)
            End If
            sw.Write("==========================================" & vbNewLine)
            sw.Close()
            fs.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns False before the form is loaded, because Exit Function returns the default Boolean.
    ''' StepNum is clamped to 1..NumSteps. Each failed check shows a MyMsgBox and returns False.
    ''' Steps 3 and 4, and any other step, pass.
    ''' </summary>
    Private Function IsValid(ByVal StepNum As Integer) As Boolean

        If Not IsLoaded Then Exit Function

        If StepNum >= NumSteps Then
            StepNum = NumSteps
        ElseIf StepNum <= 1 Then
            StepNum = 1
        End If

        Select Case StepNum
            Case 1
                'validate file name format drop down
                If Me.ddFileFormat.Text = "" Then
                    Dim msg As New MyMsgBox
                    msg.Show("The File Format field cannot be empty. Please select a file format option.", "FILE NAME FORMAT MISSING", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    msg.Dispose()
                    Return False
                End If

                ' Only the presence of both brackets is checked. "[artist] - [songtitle]" passes
                ' and "song" fails, but an unknown token like "[x]" also passes.
                If Not (Me.ddFileFormat.Text.Contains("[") AndAlso Me.ddFileFormat.Text.Contains("]")) Then
                    Dim msg As New MyMsgBox
                    msg.Show("The File Format field must contain at least one ID3/Tag property.", "FILE NAME FORMAT INCOMPLETE", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    msg.Dispose()
                    Return False
                End If

                ' An empty directory format does not block the step; only an answer other than Yes
                ' stops it.
                If Me.ddDirFormat.Text = "" Then
                    'check should we continue
                    Dim msg As New MyMsgBox
                    Dim dialogRes As DialogResult = msg.Show("The Directory Format field is empty. All music files will go to the root of your target directory. Is this what you want to do?", "DIRECTORY NAME FORMAT MISSING", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    If dialogRes <> Windows.Forms.DialogResult.Yes Then
                        msg.Dispose()
                        Return False
                    End If
                    msg.Dispose()
                End If


                'validate target directory field
                If txtTargetDir.Text = "" Then
                    Dim msg As New MyMsgBox
                    msg.Show("The Target Directory field cannot be empty. Please select a target directory.", "TARGET DIRECTORY MISSING", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    msg.Dispose()
                    Return False
                End If

                Try
                    ' The existence check and the create both use the trimmed text. Any exception
                    ' from the check lands in the outer Catch as an access error.
                    If Not Directory.Exists(txtTargetDir.Text.Trim) Then
                        Dim msg As New MyMsgBox
                        Dim dialogRes As DialogResult = msg.Show("The specified Target Directory does not exist. Do you want to create it?", "TARGET DIRECTORY DOESN'T EXIST", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                        If dialogRes = Windows.Forms.DialogResult.Yes Then
                            msg.Dispose()
                            Try
                                ' The confirmation box is disposed before this attempt, so a new
                                ' box is made for the error.
                                Directory.CreateDirectory(txtTargetDir.Text.Trim)
                            Catch ex As Exception
                                msg = New MyMsgBox
                                msg.Show("An error occurred while trying to create the Target Directory. Please check the path and make sure it is writeable.", "ERROR CREATING DIRECTORY", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                                msg.Dispose()
                                Return False
                            End Try
                        Else
                            msg.Dispose()
                            Return False
                        End If
                    End If
                Catch ex As Exception
                    Dim msg As New MyMsgBox
                    msg.Show("An error occurred while trying to access Target Directory. Please check the path and make sure it is valid.", "ERROR ACCESSING DIRECTORY", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    msg.Dispose()
                    Return False

                End Try

            Case 2

                ' Pending grid edits are committed first so the Status and Selected values read
                ' below are current.
                grdFiles.UpdateData()

                If grdFiles.Rows.Count < 1 Then
                    Dim msg As New MyMsgBox
                    msg.Show("At least one file must be added to the list.", "NO FILE IN LIST", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    msg.Dispose()
                    Return False
                End If

                Dim showMissingFieldsWarning As Boolean = False
                Dim anyRowSelected As Boolean = False

                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In grdFiles.Rows
                    ' A Status of "!" marks missing tag data, and it only warns when that row is
                    ' also selected.
                    If row.Cells("Status").Value = "!" AndAlso row.Cells("Selected").Value Then showMissingFieldsWarning = True
                    ' Once one selected row is found, the flag stays True for the rest of the
                    ' loop.
                    If Not anyRowSelected Then anyRowSelected = CBool(row.Cells("Selected").Value)
                Next

                If showMissingFieldsWarning Then
                    Dim msg As New MyMsgBox
                    Dim x As DialogResult
                    x = msg.Show("Some songs are selected to be renamed but may have missing ID3/Tag information. This may result in files that are named improperly. Are you sure you want to continue?", "MISSING ID3/TAG INFORMATION", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    ' Only an explicit No stops the step; any other answer continues.
                    If x = Windows.Forms.DialogResult.No Then
                        msg.Dispose()
                        Return False
                    End If

                End If

                If Not anyRowSelected Then
                    Dim msg As New MyMsgBox
                    msg.Show("Please select at least 1 file to be renamed or organized.", "NO FILE SELECTED", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    msg.Dispose()
                    Return False

                End If

            Case 3
                'settings step

            Case 4

            Case Else
                Return True
        End Select

        Return True
    End Function

    Private Sub MoveToStep(ByVal StepNum As Integer)
        ' Validation runs only when moving forward or staying on the same step. The target is then
        ' clamped, so with NumSteps 4, a value of 5 becomes 4 and 0 becomes 1.
        If StepNum >= CurrentStep AndAlso Not IsValid(CurrentStep) Then Exit Sub
        If StepNum >= NumSteps Then
            CurrentStep = NumSteps
        Else
            If StepNum <= 1 Then
                CurrentStep = 1
            Else
                CurrentStep = StepNum
            End If
        End If

        Dim ctrl As Control
        For Each ctrl In Panel4.Controls
            If TypeOf ctrl Is Panel Then
                ' The "Settings" check comes first because comparing that string Tag with the
                ' numeric step would fail when converting "Settings" to a number.
                If Not ctrl.Tag = "Settings" Then
                    If ctrl.Tag = CurrentStep Then
                        ' Each step panel is shown at the same spot, 72 px down, with the title
                        ' and description taken from GetStepInformation for that step.
                        ctrl.Location = New Point(0, 72)
                        ctrl.Visible = True

                        Dim info As StepInformation = GetStepInformation(CurrentStep)
                        lblStepTitle.Text = info.Title
                        lblStepDescription.Text = info.Description

                    Else
                        ctrl.Visible = False
                    End If
                Else
                    ctrl.Visible = False
                End If
            End If
        Next

        ' The step bar is updated after the panels, so it matches CurrentStep after clamping.
        StepBar1.ChangeStep(CurrentStep)
    End Sub


    Private Sub StepBar1_StepChanged(ByVal NewStep As StepBar.Steps) Handles StepBar1.StepChanged
        lblStepNum.Text = "Step " & NewStep
        lblStepBarDescription.Text = StepBar1.GetStepDescription(NewStep)
    End Sub

    ''' <summary>
    ''' Builds a sample file name by putting the Album, Artist, TrackNumber, Title, Genre, BitRate
    ''' and Year fields in place of their placeholders, then adding ".mp3".
    ''' </summary>
    Private Sub ddFileFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddFileFormat.TextChanged
        'update format example
        If ddFileFormat.Text = "" Then
            lblExample.Text = "please provide a file name format"
            Exit Sub
        End If

        Try
            ' Replace is case-sensitive, so a token written as "[Artist]" stays in the preview as
            ' literal text.
            lblExample.Text = ddFileFormat.Text.Replace("[album]", Album).Replace("[artist]", Artist).Replace("[tracknumber]", TrackNumber).Replace("[songtitle]", Title).Replace("[genre]", Genre).Replace("[bitrate]", BitRate).Replace("[year]", Year) & ".mp3"

        Catch ex As Exception
            ' Any exception while building the preview leaves the example blank instead of showing
            ' a partial name.
            lblExample.Text = ""
        End Try
    End Sub

End Class
