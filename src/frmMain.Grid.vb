' Drives the song grid: building each row's new file name and target folder from its tag cells,
' flagging rows with missing tag info, and managing the list through its add, clear, remove and
' select actions. When a row loads, InitializeRow stores each tag cell's loaded value in its Tag
' as a baseline. AfterCellUpdate later compares the cells against that baseline to set Status to
' "!", "OK" or "OK*". The name and folder formats are read from ddFileFormat and ddDirFormat, and
' the target root from txtTargetDir. IsPaused, IsStopped and CanClose are flags these handlers set
' and other code reads.
Imports System.IO
Imports Infragistics.Win.UltraWinGrid

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '========================SONGINFO HEADERS=======================
    '===============================================================

    Private Sub grdFiles_AfterCellUpdate(sender As Object, e As CellEventArgs) Handles grdFiles.AfterCellUpdate
        ' Only edits to the six tag columns rebuild the names and status. Edits to other columns,
        ' such as Selected, fall through untouched.
        Select Case e.Cell.Column.Key
            Case "Album", "Artist", "TrackNumber", "Title", "Genre", "Year"
                If e.Cell.Value IsNot DBNull.Value Then

                    ' Each bracketed placeholder in the chosen format is replaced by the matching
                    ' cell value, so a format such as "[tracknumber] - [songtitle]" with track 7
                    ' and title Intro gives "07 - Intro".
                    Dim NameFormat As String = ""
                    Dim DirFormat As String = ""

                    NameFormat = ddFileFormat.Text
                    NameFormat = NameFormat.Replace("[album]", e.Cell.Row.Cells("Album").Value)
                    NameFormat = NameFormat.Replace("[artist]", e.Cell.Row.Cells("Artist").Value)
                    ' A single-character track number gets a leading zero, so 7 becomes 07 and 12
                    ' stays 12. The "!" placeholder for a missing value is left as it is.
                    NameFormat = NameFormat.Replace("[tracknumber]", IIf(e.Cell.Row.Cells("TrackNumber").Value.ToString.ToCharArray.Count > 1 AndAlso Not e.Cell.Row.Cells("TrackNumber").Value = "!", e.Cell.Row.Cells("TrackNumber").Value, IIf(Not e.Cell.Row.Cells("TrackNumber").Value = "!", "0" & e.Cell.Row.Cells("TrackNumber").Value, e.Cell.Row.Cells("TrackNumber").Value)))
                    NameFormat = NameFormat.Replace("[songtitle]", e.Cell.Row.Cells("Title").Value)
                    NameFormat = NameFormat.Replace("[genre]", e.Cell.Row.Cells("Genre").Value)
                    NameFormat = NameFormat.Replace("[bitrate]", e.Cell.Row.Cells("BitRate").Value)
                    NameFormat = NameFormat.Replace("[year]", e.Cell.Row.Cells("Year").Value)
                    ' The extension comes from the current file and is lowercased, so "song.MP3"
                    ' gives a name ending in ".mp3".
                    NameFormat = NameFormat & Path.GetExtension(e.Cell.Row.Cells("CurrentFileName").Value.ToString.ToLower)
                    ' Characters Windows forbids in file names become underscores, and a double
                    ' quote becomes an apostrophe. A slash or backslash inside a tag value
                    ' therefore cannot create a subfolder in the file name.
                    e.Cell.Row.Cells("NewFileName").Value = NameFormat.Replace("\", "_").Replace("/", "_").Replace(":", "_").Replace("*", "_").Replace("?", "_").Replace("""", "'").Replace("<", "_").Replace(">", "_").Replace("|", "_")

                    DirFormat = ddDirFormat.Text
                    DirFormat = DirFormat.Replace("[album]", e.Cell.Row.Cells("Album").Value)
                    DirFormat = DirFormat.Replace("[artist]", e.Cell.Row.Cells("Artist").Value)
                    ' A single-character track number gets a leading zero here as well.
                    DirFormat = DirFormat.Replace("[tracknumber]", IIf(e.Cell.Row.Cells("TrackNumber").Value.ToString.ToCharArray.Count > 1 AndAlso Not e.Cell.Row.Cells("TrackNumber").Value = "!", e.Cell.Row.Cells("TrackNumber").Value, "0" & e.Cell.Row.Cells("TrackNumber").Value))
                    DirFormat = DirFormat.Replace("[songtitle]", e.Cell.Row.Cells("Title").Value)
                    DirFormat = DirFormat.Replace("[genre]", e.Cell.Row.Cells("Genre").Value)
                    DirFormat = DirFormat.Replace("[bitrate]", e.Cell.Row.Cells("BitRate").Value)
                    DirFormat = DirFormat.Replace("[year]", e.Cell.Row.Cells("Year").Value)

                    ' Backslash is not replaced here, so a backslash in the directory format or in
                    ' a tag value still acts as a folder separator and can produce nested folders
                    ' under the target.
                    DirFormat = DirFormat.Replace("/", "_").Replace(":", "_").Replace("*", "_").Replace("?", "_").Replace("""", "'").Replace("<", "_").Replace(">", "_").Replace("|", "_")

                    e.Cell.Row.Cells("NewDirectoryLocation").Value = IO.Path.Combine(txtTargetDir.Text.Trim, DirFormat)

                    ' A non-empty edit gets the normal text colour, taken from the BitRate column.
                    ' This drops the missing-info colour that InitializeRow gives "!" cells.
                    If e.Cell.Value <> "" Then
                        e.Cell.Appearance.ForeColor = e.Cell.Row.Cells("BitRate").Column.CellAppearance.ForeColor
                    End If

                    ' Commits the computed NewFileName and NewDirectoryLocation values from the
                    ' grid to its data source.
                    grdFiles.UpdateData()

                    e.Cell.Column.PerformAutoResize()

                End If

                ' The status checks run even when the edited value is DBNull, so Status is
                ' refreshed after every tag edit.
                Dim isMissingInfo As Boolean = False
                Dim isTagInfoChanged As Boolean = False

                For Each Cell As UltraGridCell In e.Cell.Row.Cells
                    Select Case Cell.Column.Key
                        Case "Artist", "Album", "Title", "Genre", "TrackNumber", "Year"
                            ' Tag holds the value captured in InitializeRow when the row loaded.
                            ' Any tag cell that differs from it marks the row as changed ("OK*").
                            If (Not Cell.Tag = Cell.Value) Then
                                isTagInfoChanged = True
                            End If
                    End Select
                Next

                Try
                    ' A field counts as missing when it is empty or still "!", but only if either
                    ' format actually uses its placeholder. Any exception while comparing the cell
                    ' also counts as missing.
                    If (Not e.Cell.Row.Cells("Title").Value <> "") OrElse e.Cell.Row.Cells("Title").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[songtitle]") OrElse ddDirFormat.Text.ToLower.Contains("[songtitle]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                Try
                    If (Not e.Cell.Row.Cells("Artist").Value <> "") OrElse e.Cell.Row.Cells("Artist").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[artist]") OrElse ddDirFormat.Text.ToLower.Contains("[artist]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                Try
                    If (Not e.Cell.Row.Cells("Album").Value <> "") OrElse e.Cell.Row.Cells("Album").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[album]") OrElse ddDirFormat.Text.ToLower.Contains("[album]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                Try
                    If (Not e.Cell.Row.Cells("TrackNumber").Value <> "") OrElse e.Cell.Row.Cells("TrackNumber").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[tracknumber]") OrElse ddDirFormat.Text.ToLower.Contains("[tracknumber]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                Try
                    If (Not e.Cell.Row.Cells("Genre").Value <> "") OrElse e.Cell.Row.Cells("Genre").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[genre]") OrElse ddDirFormat.Text.ToLower.Contains("[genre]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                Try
                    ' BitRate cannot be edited into this handler's columns, but it is still
                    ' checked because the formats may use [bitrate].
                    If (Not e.Cell.Row.Cells("BitRate").Value <> "") OrElse e.Cell.Row.Cells("BitRate").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[bitrate]") OrElse ddDirFormat.Text.ToLower.Contains("[bitrate]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                Try
                    If (Not e.Cell.Row.Cells("Year").Value <> "") OrElse e.Cell.Row.Cells("Year").Value = "!" Then
                        If ddFileFormat.Text.ToLower.Contains("[year]") OrElse ddDirFormat.Text.ToLower.Contains("[year]") Then
                            isMissingInfo = True
                        End If
                    End If
                Catch ex As Exception
                    isMissingInfo = True
                End Try

                ' Complete rows are selected automatically. A row with missing info keeps whatever
                ' Selected value it already had.
                If isMissingInfo = False Then
                    e.Cell.Row.Cells("Selected").Value = True
                End If

                ' Missing info takes priority over a change, so an edited row that still lacks a
                ' used field shows "!" rather than "OK*".
                e.Cell.Row.Cells("Status").Value = IIf(isMissingInfo = True, "!", IIf(isTagInfoChanged = True, "OK*", "OK"))
                grdFiles.UpdateData()
                grdFiles.DisplayLayout.Bands(0).Columns("Status").PerformAutoResize()
        End Select

    End Sub

    Private Sub grdFiles_BeforeCellActivate(sender As Object, e As Infragistics.Win.UltraWinGrid.CancelableCellEventArgs) Handles grdFiles.BeforeCellActivate
        Try
            ' The Selected checkbox column is skipped, since its value is a Boolean and not a tag
            ' string.
            If (e.Cell.Column.Key = "Selected") Then Exit Sub
            ' A "!" placeholder is cleared when the cell is activated, so the user starts typing
            ' into an empty cell. Tag is set to "!" so the baseline still matches the value the
            ' row was loaded with.
            If (e.Cell.Value = "!") Then
                Try
                    e.Cell.Tag = "!"
                    e.Cell.Value = ""
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdFiles_BeforeCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles grdFiles.BeforeCellUpdate
    End Sub

    Private Sub grdFiles_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles grdFiles.BeforeRowsDeleted
        ' The grid's own delete prompt is suppressed and replaced by MyMsgBox. Answering No
        ' cancels the deletion of every selected row.
        e.DisplayPromptMsg = False
        Dim m As New MyMsgBox
        Dim result As DialogResult = MyMsgBox.Show("Are you sure you want to remove the selected songs from the list?", "REMOVE SELECTED SONGS", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button1)
        If (result = Windows.Forms.DialogResult.No) Then
            e.Cancel = True
            m.Dispose()
            Exit Sub
        End If
        m.Dispose()
    End Sub

    Private Sub grdFiles_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles grdFiles.InitializeRow
        For Each Cell As UltraGridCell In e.Row.Cells
            ' Each cell is wrapped separately, so a cell that fails to compare or format does not
            ' stop the remaining cells of the row from being set up.
            Try
                Select Case Cell.Column.Key
                    Case "Status"
                        If Cell.Value = "OK*" Then
                            ' Rows whose tags were edited get a tooltip saying the new tag data
                            ' will be written to the file.
                            Cell.ToolTipText = "New ID3\Tag information will be committed to the file"
                        End If
                    Case "Selected"
                        'Do nothing
                    Case Else
                        ' Tag cells holding "!" borrow the Status column's colour to stand out.
                        ' Other cells use the BitRate column's colour and show their value in the
                        ' tooltip.
                        If (Cell.Value = "!") Then
                            Cell.Appearance.ForeColor = Cell.Row.Cells("Status").Column.CellAppearance.ForeColor
                            Cell.ToolTipText = Cell.Column.Header.Caption & ": Missing Tag Info"
                        Else
                            Cell.Appearance.ForeColor = Cell.Row.Cells("BitRate").Column.CellAppearance.ForeColor
                            Cell.ToolTipText = Cell.Column.Header.Caption & ": " & Cell.Value
                        End If
                        ' Only tag cells get a baseline. Status and Selected are never compared. It is
                        ' taken when the row is loaded, so that neither re-initializing after an edit
                        ' nor rebinding an edited ("OK*") row makes an edited value the baseline.
                        If Not e.ReInitialize AndAlso Not e.Row.Cells("Status").Value = "OK*" Then Cell.Tag = Cell.Value
                End Select
            Catch ex As Exception

            End Try
        Next
    End Sub

    Private Sub btnAddFolder_Click(sender As System.Object, e As System.EventArgs) Handles btnAddFolder.Click
        ' The folder and file types are read from the dialog before it is disposed, and only an OK
        ' result adds anything.
        Dim newForm = New frmAddFolder
        If (newForm.ShowDialog = DialogResult.OK) Then
            Dim grabThisFolder As String = newForm.txtFolder.Text
            Dim grabTheseFiles As List(Of String) = newForm.FileTypes
            newForm.Dispose()
            AddFolder(grabThisFolder, grabTheseFiles)
        Else
            newForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The whole folder is scanned with each file type pattern, and FilesToAdd is replaced by the
    ''' result. When nothing is found the grid is left untouched.
    ''' </summary>
    Public Sub AddFolder(fPath As String, fTypes As List(Of String))

        FilesToAdd.Clear()
        FilesToAdd = GetFilesUsingLINQ(fPath, fTypes)

        If (FilesToAdd.Count > 0) Then

            ' AddingFiles receives the file list and this form, and it runs modally. The grid is
            ' only rebound after it closes.
            Dim newForm As New AddingFiles(FilesToAdd, Me)
            newForm.ShowDialog()
            newForm.Dispose()

            grdFiles.DataBind()
            AutoResize()
            SetValueList()
            Try
                ' Clearing the old sort is guarded so that a failure there still lets the Status
                ' sort below be applied.
                grdFiles.DisplayLayout.Bands(0).SortedColumns.Clear()
            Catch ex As Exception

            End Try
            ' Sorts ascending by Status without grouping, and EnsureSortedAndFiltered applies the
            ' sort straight away so rows of the same status sit together.
            grdFiles.DisplayLayout.Bands(0).SortedColumns.Add("Status", False, False)
            grdFiles.DisplayLayout.Rows.EnsureSortedAndFiltered()

        End If

    End Sub

    ''' <summary>
    ''' Directory.GetFiles runs once per pattern, including subfolders. A file that matches two
    ''' patterns is listed twice, and an empty pattern list returns an empty list.
    ''' </summary>
    Public Shared Function GetFilesUsingLINQ(path As String, listOfSearchPatterns As List(Of String)) As List(Of String)
        Dim files As New List(Of String)
        For Each searchPattern In listOfSearchPatterns
            Dim tempList = From foundFile In System.IO.Directory.GetFiles(path, searchPattern, IO.SearchOption.AllDirectories)
            files.AddRange(tempList)
        Next
        Return files
    End Function

    Private Sub btnSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAll.Click
        ' The flag is set on the data source rows, so rows hidden from the grid are selected too.
        For Each row As Infragistics.Win.UltraWinDataSource.UltraDataRow In dsFiles.Rows
            row("Selected") = True
        Next
    End Sub

    Private Sub btnClearList_Click(sender As System.Object, e As System.EventArgs) Handles btnClearList.Click
        ' An empty list returns at once, without asking the user to confirm.
        If dsFiles.Rows.Count < 1 Then Exit Sub
        Dim m As New MyMsgBox
        If m.Show("Are you sure you want to remove all of the songs from the list?", "REMOVE SONGS FROM LIST", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button1) = Windows.Forms.DialogResult.Yes Then
            dsFiles.Rows.Clear()
            grdFiles.DataBind()
        End If
        m.Dispose()

    End Sub

    Private Sub pnlStep3_VisibleChanged(sender As Object, e As System.EventArgs) Handles pnlStep3.VisibleChanged
        ' The summary is refreshed each time the step 3 panel becomes visible, so it reflects
        ' edits made in the earlier steps.
        If pnlStep3.Visible Then
            Dim i = 0
            For Each row As Infragistics.Win.UltraWinDataSource.UltraDataRow In dsFiles.Rows
                ' Only rows whose Selected value is True are counted, so the summary shows how
                ' many files will be processed.
                If CBool(row("Selected")) Then i += 1
            Next
            lblNumFiles.Text = i
            lblFileFormat.Text = ddFileFormat.Text
            lblSortFiles.Text = IIf(chkSortFiles.Checked, "Yes", "No")
            lblTargetDirPath.Text = txtTargetDir.Text.Trim
            lblDirNameFormat.Text = ddDirFormat.Text.Trim
            lblRemoveDirs.Text = IIf(chkDeleteDir.Checked, "Yes", "No")
            lblCopyArt.Text = IIf(chkMovePics.Checked, "Yes", "No")
        End If
    End Sub

    Private Sub btnPause_Click(sender As Object, e As System.EventArgs) Handles btnPause.Click
        ' Only toggles the flag and the button caption. Whatever runs the rename reads IsPaused to
        ' hold or resume.
        If Not IsPaused Then
            btnPause.Text = "RESUME"
            IsPaused = True
        Else
            btnPause.Text = "PAUSE"
            IsPaused = False
        End If
    End Sub

    Private Sub btnStop_Click(sender As System.Object, e As System.EventArgs) Handles btnStop.Click
        Dim m As New MyMsgBox
        ' Button2 is the default here, so pressing Enter does not stop the process. A Yes only
        ' sets IsStopped, and the running process reads it.
        If m.Show("Stopping the rename and organization process may cause unexpected results. Are you sure you want to stop this process?", "STOP RENAME AND ORGANIZING", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button2) = Windows.Forms.DialogResult.Yes Then
            IsStopped = True
        End If
        m.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' On step 1 the form closes without a prompt. On later steps it asks first unless CanClose
        ' is already set.
        If CurrentStep = 1 Then CanClose = True
        If Not CanClose Then
            Dim m As New MyMsgBox
            If m.Show("Are you sure you want to exit and loose any changes you have made?", "CLOSE THIS PROGRAM", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button2) = Windows.Forms.DialogResult.Yes Then
                CanClose = True
                m.Dispose()
                Me.Close()
            Else
                m.Dispose()
            End If
        Else
            Me.Close()
        End If
    End Sub

End Class
