' Lets the user build file-name and folder-name patterns from bracketed tag placeholders, preview
' the resulting folder, and load audio files into the grid with the new name and location each
' would get. The tag buttons save the caret position of their format box in its Tag when the
' pointer enters them. The popup's ToolClick then inserts the chosen placeholder at that position.
' Both the format box and the target box refresh the folder preview from the form's Album, Artist
' and other sample values. AddFile reads each file with TagLib, fills one data row, and applies
' both patterns to the row's values.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form vars"

#End Region

    'File tag button clicked, properly show popup
    Private Sub btnFileTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileTags.Click
        ' PointToScreen on the parent turns the button's location into screen coordinates, and
        ' adding Height + 1 opens the menu one pixel below the button's bottom edge.
        tbm1.ShowPopup("FileNameMenu", btnFileTags, New Point(btnFileTags.Parent.PointToScreen(btnFileTags.Location).X, btnFileTags.Parent.PointToScreen(btnFileTags.Location).Y + btnFileTags.Height + 1))
    End Sub

    'Launches a folder selection dialog so a user can set the target directory for file organization
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim fb1 As New FolderBrowserDialog
        fb1.Description = "Select a target directory for your music files"
        ' With an empty target box, SelectedPath stays unset and the dialog opens at its default.
        ' A typed path that does not exist, or that makes the check throw, opens the dialog at My
        ' Music instead.
        If txtTargetDir.Text <> "" Then
            Try
                If Directory.Exists(txtTargetDir.Text.Trim) Then
                    fb1.SelectedPath = txtTargetDir.Text.Trim
                Else
                    fb1.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
                End If
            Catch ex As Exception
                fb1.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
            End Try
        End If
        ' Only OK replaces the text, and that raises txtTargetDir_TextChanged, so the preview
        ' updates. Cancel leaves the box as it was.
        If fb1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtTargetDir.Text = fb1.SelectedPath
        End If
    End Sub

    Private Sub tbm1_AfterToolCloseup(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolDropdownEventArgs) Handles tbm1.AfterToolCloseup
        ' Both format boxes are reset whichever popup closed.
        ddFileFormat.AlwaysInEditMode = False
        ddDirFormat.AlwaysInEditMode = False
    End Sub

    'Handles with text replacement when a tag button is clicked
    Private Sub tbm1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles tbm1.ToolClick
        ' Only the file-name popup edits ddFileFormat; every other menu key edits the folder
        ' format. The tool key, lowercased, becomes the placeholder, so a key "Artist" gives
        ' "[artist]", which matches the Replace calls below.
        If e.Tool.Owner.Key = "FileNameMenu" Then
            Try
                ' The insert goes at the caret position saved on MouseEnter. Tag then moves past
                ' the insert, so repeated clicks keep their order: "ab" with Tag 1 and "[year]"
                ' gives "a[year]b" and Tag 7. A Tag of -1 or past the end makes Insert throw, and
                ' the placeholder is appended instead.
                ddFileFormat.Text = ddFileFormat.Text.Insert(ddFileFormat.Tag, "[" & e.Tool.Key.ToLower & "]")
                ddFileFormat.Tag += ("[" & e.Tool.Key.ToLower & "]").Length
            Catch ex As Exception
                ddFileFormat.Text &= "[" & e.Tool.Key.ToLower & "]"
            End Try
        Else
            Try
                ' Same insert-and-advance as above, using the caret position saved by
                ' btnDirTags_MouseEnter.
                ddDirFormat.Text = ddDirFormat.Text.Insert(ddDirFormat.Tag, "[" & e.Tool.Key.ToLower & "]")
                ddDirFormat.Tag += ("[" & e.Tool.Key.ToLower & "]").Length
            Catch ex As Exception
                ddDirFormat.Text &= "[" & e.Tool.Key.ToLower & "]"
            End Try
        End If
    End Sub

    'Directory tag button clickes, show popup
    Private Sub btnDirTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDirTags.Click
        tbm1.ShowPopup("FolderNameMenu", btnDirTags, New Point(btnDirTags.Parent.PointToScreen(btnDirTags.Location).X, btnDirTags.Parent.PointToScreen(btnDirTags.Location).Y + btnDirTags.Height + 1))
    End Sub

    'Change to directory format text or target directory updates the directory example preview
    Private Sub ddDirFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddDirFormat.TextChanged
        ' An empty target shows a prompt in place of a preview.
        If txtTargetDir.Text = "" Then
            lblDirExample.Text = IIf(txtTargetDir.Text <> "", txtTargetDir.Text.Trim, "please specify a target directory")
        Else
            Try
                ' Replace is case-sensitive, so only lowercase placeholders are substituted. Any
                ' exception, such as Path.Combine rejecting characters, clears the preview.
                Dim DirTmp As String = ddDirFormat.Text.Replace("[album]", Album).Replace("[artist]", Artist) _
                                    .Replace("[tracknumber]", TrackNumber).Replace("[songtitle]", Title) _
                                    .Replace("[genre]", Genre).Replace("[bitrate]", BitRate).Replace("[year]", Year)
                ' An empty pattern leaves the preview empty. Otherwise, target "D:\Music" with
                ' "[artist]\[album]" and values "A" and "B" gives "D:\Music\A\B". A rooted pattern
                ' replaces the target entirely, because Path.Combine returns it unchanged.
                If DirTmp <> "" Then DirTmp = Path.Combine(IIf(txtTargetDir.Text.Trim <> "", txtTargetDir.Text.Trim, ""), DirTmp)
                lblDirExample.Text = DirTmp
            Catch ex As Exception
                lblDirExample.Text = ""
            End Try
        End If
    End Sub

    'Track cursor position for file format text box to use when inserting text
    Private Sub btnFileTags_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileTags.MouseEnter
        Try
            ' The position is saved before the menu opens, so ToolClick inserts where the caret
            ' was. If reading it fails, -1 is stored, which sends the insert to its append
            ' fallback.
            ddFileFormat.Tag = ddFileFormat.SelectionStart
        Catch ex As Exception
            ddFileFormat.Tag = -1
        End Try
    End Sub

    'Track cursor position for directory format text box to use when inserting text
    Private Sub btnDirTags_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDirTags.MouseEnter
        Try
            ddDirFormat.Tag = ddDirFormat.SelectionStart
        Catch ex As Exception
            ddDirFormat.Tag = -1
        End Try
    End Sub

    'Change to the target directory text updates the directory example in case there is a path in the format
    Private Sub txtTargetDir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTargetDir.TextChanged
        ' Repeats the ddDirFormat_TextChanged logic, because the preview depends on both boxes.
        If txtTargetDir.Text = "" Then
            lblDirExample.Text = IIf(txtTargetDir.Text <> "", txtTargetDir.Text.Trim, "please specify a target directory")
        Else
            Try
                Dim DirTmp As String = ddDirFormat.Text.Replace("[album]", Album).Replace("[artist]", Artist) _
                                    .Replace("[tracknumber]", TrackNumber).Replace("[songtitle]", Title) _
                                    .Replace("[genre]", Genre).Replace("[bitrate]", BitRate).Replace("[year]", Year)
                If DirTmp <> "" Then DirTmp = Path.Combine(IIf(txtTargetDir.Text.Trim <> "", txtTargetDir.Text.Trim, ""), DirTmp)
                lblDirExample.Text = DirTmp
            Catch ex As Exception
                lblDirExample.Text = ""
            End Try
        End If
    End Sub

    'Adds files to the grid from a file dialog that allows a user to select multiple files to add
    Private Sub btnAddFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFiles.Click
        If ofd1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim TotalFiles As Integer
            ' In trial mode, a grid that already holds 25 rows takes nothing more from this
            ' selection.
            If IsTrial Then
                TotalFiles = grdFiles.Rows.Count
                If TotalFiles >= 25 Then
                    Dim msgbox As New MyMsgBox
                    msgbox.Show("The number of files that can be organized is limited in the trial version to 25!", "Trial Version Limitation", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                    Exit Sub
                End If
            End If
            For Each file As String In ofd1.FileNames
                AddFile(file)
                ' The counter rises for every AddFile call, including files AddFile skips without
                ' adding a row. With 20 rows and 10 files chosen, the message appears after the
                ' fifth file. Exit Sub then also skips the bind, resize and re-sort below.
                If IsTrial Then
                    TotalFiles += 1
                    If TotalFiles >= 25 Then
                        Dim msgbox As New MyMsgBox
                        msgbox.Show("The number of files that can be organized is limited in the trial version to 25!", "Trial Version Limitation", MyMsgBox.MyMsgBoxButtons.OK, MyMsgBox.MyMsgBoxButtonDefault.Button1)
                        Exit Sub
                    End If
                End If
            Next file
            grdFiles.DataBind()
            AutoResize()
        End If
        ' Runs even when the dialog was cancelled. Existing sorts are cleared, then rows are
        ' sorted ascending by Status, without grouping.
        SetValueList()
        Try
            grdFiles.DisplayLayout.Bands(0).SortedColumns.Clear()
        Catch ex As Exception
        End Try
        grdFiles.DisplayLayout.Bands(0).SortedColumns.Add("Status", False, False)
        grdFiles.DisplayLayout.Rows.EnsureSortedAndFiltered()
    End Sub

    'Extracts the necessary data for a music file so that the file can be organized
    Public Sub AddFile(ByVal fPath As String)
        Dim tagF As TagLib.File
        Dim tfTag As TagLib.Tag
        ' Files TagLib cannot open are skipped without a row or a message.
        Try
            tagF = TagLib.File.Create(fPath)
            tfTag = Nothing
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            ' The lowercased extension picks the tag format to read. Any other extension leaves
            ' tfTag Nothing, and the file is skipped at the check below.
            If fPath.ToLower.EndsWith(".wma") = True Then
                tfTag = tagF.GetTag(TagLib.TagTypes.Asf)
            ElseIf fPath.ToLower.EndsWith(".mp3") = True Then
                Try
                    ' The Id3v1 read runs only when the Id3v2 read throws.
                    tfTag = tagF.GetTag(TagLib.TagTypes.Id3v2)
                Catch ex As Exception
                    tfTag = tagF.GetTag(TagLib.TagTypes.Id3v1)
                End Try
            ElseIf fPath.ToLower.EndsWith(".m4a") = True OrElse fPath.ToLower.EndsWith(".m4p") = True Then
                tfTag = tagF.GetTag(TagLib.TagTypes.Apple)
            ElseIf fPath.ToLower.EndsWith(".ogg") = True Then
                tfTag = tagF.GetTag(TagLib.TagTypes.Xiph)
            ElseIf fPath.ToLower.EndsWith(".flac") = True Then
                tfTag = tagF.GetTag(TagLib.TagTypes.FlacMetadata)
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        If tfTag Is Nothing Then Exit Sub
        Dim Af As New AudioFile
        Dim AfInfo As New AudioFile.AudioFileInfo
        ' AudioFile is consulted only when the track number is 0 or there are two or more album
        ' artists. It supplies the track, and it replaces the album artists with a single name
        ' only when that name contains "/".
        If tfTag.Track = 0 OrElse tfTag.AlbumArtists.Count >= 2 Then
            AfInfo = Af.GetAudioFileInfo(fPath)
            If tfTag.Track = 0 Then
                tfTag.Track = AfInfo.Track
            End If
            If tfTag.AlbumArtists.Count >= 2 Then
                If AfInfo.Artist.Contains("/") Then tfTag.AlbumArtists = New String() {AfInfo.Artist}
            End If
        End If
        Af = Nothing
        AfInfo = Nothing
        Dim dr As Infragistics.Win.UltraWinDataSource.UltraDataRow
        ' The row is added before the tag content is checked, so every file that gets this far
        ' appears in the grid.
        dr = dsFiles.Rows.Add
        ' A row with an empty tag is left unchecked with status "!" and gets no FilePath or new
        ' location.
        If tfTag.IsEmpty = True Then
            dr("Selected") = False
            dr("Status") = "!"
            dr("CurrentFileName") = IO.Path.GetFileName(fPath)
            dr("NewFileName") = "No Tag Info Found"
        Else
            ' A missing field is written as "!". It only counts as an error when either pattern
            ' uses its placeholder, and the pattern text is lowercased for that check.
            Dim ErrorStatus As Boolean = False
            If tfTag.Title <> "" Then
                dr("SongName") = tfTag.Title
            Else
                dr("SongName") = "!"
                If ddFileFormat.Text.ToLower.Contains("[songtitle]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[songtitle]") Then ErrorStatus = True
            End If
            ' Album artist takes precedence over performer for the Artist column.
            If tfTag.FirstAlbumArtist <> "" Then
                dr("Artist") = tfTag.FirstAlbumArtist
            ElseIf tfTag.FirstArtist <> "" Then
                dr("Artist") = tfTag.FirstArtist
            Else
                dr("Artist") = "!"
                If ddFileFormat.Text.ToLower.Contains("[artist]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[artist]") Then ErrorStatus = True
            End If
            If tfTag.Album <> "" Then
                dr("Album") = tfTag.Album
            Else
                dr("Album") = "!"
                If ddFileFormat.Text.ToLower.Contains("[album]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[album]") Then ErrorStatus = True
            End If
            If tfTag.Title <> "" Then
                dr("Title") = tfTag.Title
            Else
                dr("Title") = "!"
                If ddFileFormat.Text.ToLower.Contains("[title]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[title]") Then ErrorStatus = True
            End If
            ' Track is an unsigned number, so its text is never empty, and 0 is what marks it as
            ' missing.
            If tfTag.Track.ToString <> "" AndAlso tfTag.Track <> 0 Then
                dr("TrackNumber") = tfTag.Track.ToString
            Else
                dr("TrackNumber") = "!"
                If ddFileFormat.Text.ToLower.Contains("[tracknumber]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[tracknumber]") Then ErrorStatus = True
            End If
            If tfTag.FirstGenre <> "" Then
                dr("Genre") = tfTag.FirstGenre
            Else
                dr("Genre") = "!"
                If ddFileFormat.Text.ToLower.Contains("[genre]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[genre]") Then ErrorStatus = True
            End If
            If tagF.Properties.AudioBitrate.ToString <> "" Then
                ' A bitrate of 192, for example, is stored as "192kbps".
                dr("BitRate") = tagF.Properties.AudioBitrate.ToString & "kbps"
            Else
                dr("BitRate") = "!"
                If ddFileFormat.Text.ToLower.Contains("[bitrate]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[bitrate]") Then ErrorStatus = True
            End If
            ' The year is stored as a number, and 0 is treated as missing.
            If tfTag.Year <> 0 Then
                dr("Year") = tfTag.Year
            Else
                dr("Year") = "!"
                If ddFileFormat.Text.ToLower.Contains("[year]") Then ErrorStatus = True
                If ddDirFormat.Text.ToLower.Contains("[year]") Then ErrorStatus = True
            End If
            ' A one-character track number gets a leading zero, so "7" becomes "07" while "12" and
            ' "!" stay as they are. The source extension is appended lowercased, so "x.MP3" gives
            ' ".mp3".
            Dim tmpName As String = ddFileFormat.Text.Replace("[album]", CStr(dr("Album"))).Replace("[artist]", CStr(dr("Artist"))) _
                    .Replace("[tracknumber]", IIf((dr("TrackNumber").ToString.ToCharArray.Count > 1 AndAlso Not dr("TrackNumber") = "!") = True, CStr(dr("TrackNumber")), IIf(dr("TrackNumber") <> "!", "0" & dr("TrackNumber"), CStr(dr("TrackNumber"))))) _
                    .Replace("[songtitle]", CStr(dr("Title"))).Replace("[genre]", CStr(dr("Genre"))) _
                    .Replace("[bitrate]", CStr(dr("BitRate"))).Replace("[year]", CStr(dr("Year"))) & IO.Path.GetExtension(fPath).ToLower
            dr("FilePath") = fPath
            dr("CurrentFileName") = IO.Path.GetFileName(fPath)
            ' Characters Windows forbids in file names become "_", and a double quote becomes a
            ' single quote. For example, "AC/DC - 01.mp3" becomes "AC_DC - 01.mp3".
            dr("NewFileName") = tmpName.Replace("\", "_").Replace("/", "_").Replace(":", "_").Replace("*", "_").Replace("?", "_").Replace("""", "'").Replace("<", "_").Replace(">", "_").Replace("|", "_")
            ' Each value passes through DirPart, so a slash inside a tag cannot create extra
            ' folders, while backslashes typed in the pattern still separate folders.
            Dim tmpDir As String = ddDirFormat.Text.Replace("[album]", DirPart(CStr(dr("Album")))).Replace("[artist]", DirPart(CStr(dr("Artist")))) _
                                        .Replace("[tracknumber]", DirPart(CStr(dr("TrackNumber")))) _
                                        .Replace("[songtitle]", DirPart(CStr(dr("Title")))) _
                                        .Replace("[genre]", DirPart(CStr(dr("Genre")))).Replace("[bitrate]", DirPart(CStr(dr("BitRate")))).Replace("[year]", DirPart(CStr(dr("Year"))))
            ' "\" is left out of this replacement so that the pattern's own folder levels survive.
            tmpDir = tmpDir.Replace("/", "_").Replace(":", "_").Replace("*", "_").Replace("?", "_").Replace("""", "'").Replace("<", "_").Replace(">", "_").Replace("|", "_")
            ' An empty target gives a relative location, and a rooted pattern ignores the target.
            dr("NewDirectoryLocation") = IO.Path.Combine(txtTargetDir.Text.Trim, tmpDir)
            ' Rows with an error start unchecked with status "!", and the others start checked
            ' with "OK".
            dr("Selected") = Not ErrorStatus
            dr("Status") = IIf(ErrorStatus, "!", "OK")
            tagF = Nothing
            ' Runs after every value has been copied into the row, and only empties the tag object
            ' held in memory.
            tfTag.Clear()
        End If
    End Sub

    'Makes a tag value usable as part of a single folder name
    Private Function DirPart(ByVal value As String) As String
        ' "AC/DC" becomes "AC_DC", so the value stays a single folder name.
        Dim part As String = value.Replace("\", "_").Replace("/", "_")
        ' A value made only of dots and spaces, such as "..", becomes "__", so it cannot name the
        ' current or parent folder. Other values keep their dots, and an empty value returns
        ' empty.
        If part.Trim().Trim("."c) = "" Then part = part.Replace(".", "_")
        Return part
    End Function
End Class
