' Restores and saves the main window's settings, and runs its startup, licence check and close
' confirmation. On load the file grid gets its dropdown lists and sort arrows, then saved settings
' are applied and the form moves to the current step. A file passed on the command line may be
' added, the grid is sorted by Status, and the licence is checked last. CanClose is shared between
' EvalLicense and FormClosing, so a cancelled registration can end the program without the exit
' prompt. Every permitted close writes the settings back through SaveSettings.
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports Infragistics.Win.Misc
Imports Infragistics.Win
Imports Infragistics.Shared
Imports TagLib
Imports Infragistics.Win.UltraWinDataSource
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' User painting with all painting in WM_PAINT, redraw on resize and double buffering lets the
    ''' form draw itself without flicker when resized.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        Panel1.BackgroundImage = GetPrefferedImage()
    End Sub
    ''' <summary>
    ''' CurrentStep starts at 1 and is handed to MoveToStep on load; while it is still 1, closing
    ''' needs no confirmation.
    ''' </summary>
    Dim NumSteps As Integer = 4, CurrentStep As Integer = 1
    Dim Title As String = "Rag and Bone", BitRate As String = "128kbps", Genre As String = "Indie", Album As String = "Icky Thump", TrackNumber As String = "09", Artist As String = "The White Stripes", Year As String = "2007"
    Dim productID As Integer = 20001

    ''' <summary>
    ''' IsTrial stays True unless the validator reports a licence. IsLoaded turns True only at the
    ''' end of Load, after settings and the first step are applied.
    ''' </summary>
    Dim IsTrial As Boolean = True, CanClose As Boolean = False, IsLoaded As Boolean = False
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' On step 1 there is no work to lose, so the prompt is skipped and only the settings are
        ' saved.
        If CurrentStep = 1 Then CanClose = True
        If Not CanClose Then
            Dim msgBox As New MyMsgBox
            ' Yes saves settings and lets the form close; No cancels the close and leaves CanClose
            ' False, so the next close asks again.
            If msgBox.Show("Are you sure you want to exit and loose any changes you have made?", "CLOSE THIS PROGRAM", MyMsgBox.MyMsgBoxButtons.YesNo, MyMsgBox.MyMsgBoxButtonDefault.Button2) = Windows.Forms.DialogResult.Yes Then
                CanClose = True
                SaveSettings()
            Else
                e.Cancel = True
            End If
            msgBox.Dispose()
        Else
            SaveSettings()
        End If
    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CheckForIllegalCrossThreadCalls = False

        ' The three value lists start empty and are bound to the Artist, Album and Genre columns,
        ' giving those cells dropdown lists to fill later.
        grdFiles.DisplayLayout.ValueLists.Add("Artists")
        grdFiles.DisplayLayout.ValueLists.Add("Albums")
        grdFiles.DisplayLayout.ValueLists.Add("Genres")
        grdFiles.DisplayLayout.Bands(0).Columns("Artist").ValueList = grdFiles.DisplayLayout.ValueLists("Artists")
        grdFiles.DisplayLayout.Bands(0).Columns("Album").ValueList = grdFiles.DisplayLayout.ValueLists("Albums")
        grdFiles.DisplayLayout.Bands(0).Columns("Genre").ValueList = grdFiles.DisplayLayout.ValueLists("Genres")

        grdFiles.DrawFilter = New SortIndicatorDrawFilter(My.Resources.ArrowUp, My.Resources.ArrowDown)

        StepBar1.Width = 334
        LoadSettings()
        VScrollBar1.Visible = False

        MoveToStep(CurrentStep)
        Try
            ' With no arguments, CommandLineArgs(0) throws and the empty Catch turns that into a
            ' no-op. Only the first argument is used, and the extension test ignores case, so
            ' "Song.MP3" is accepted.
            Dim strFile As String = My.Application.CommandLineArgs(0)
            If System.IO.File.Exists(strFile) Then
                If strFile.ToLower.EndsWith(".mp3") OrElse strFile.ToLower.EndsWith(".wma") OrElse strFile.ToLower.EndsWith(".ogg") OrElse strFile.ToLower.EndsWith(".m4a") OrElse strFile.ToLower.EndsWith(".m4p") OrElse strFile.ToLower.EndsWith(".flac") Then
                    AddFile(strFile)
                End If
            End If
        Catch ex As Exception

        End Try
        Try
            grdFiles.DisplayLayout.Bands(0).SortedColumns.Clear()
        Catch ex As Exception

        End Try

        ' Adds Status as an ascending sort (descending False) rather than a group-by;
        ' EnsureSortedAndFiltered applies it to existing rows right away.
        grdFiles.DisplayLayout.Bands(0).SortedColumns.Add("Status", False, False)
        grdFiles.DisplayLayout.Rows.EnsureSortedAndFiltered()
        IsLoaded = True
        EvalLicense()

    End Sub
    Private Sub EvalLicense()
        ' The licence is tied to the product ID and the upper-cased machine name, and is stored in
        ' an INI file.
        val = New ProductRegistration.Validator("AudioBot", productID, My.Computer.Name.ToUpper, ProductRegistration.LicenseStorageType.INI_FILE, "")
        If Not val.IsLicensed Then
            Dim frm As New frmRegistration(val, "http://www.vendor.example", False)
            ' CanClose is set before Application.Exit so the FormClosing raised by the exit skips
            ' the prompt and just saves settings.
            If frm.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                CanClose = True
                Application.Exit()
            End If
            If val.IsTrial Then
                ' The %DAYS% placeholder in the label's designer text is replaced by the
                ' validator's remaining days, and both trial labels stay visible.
                lblTrialInfo.Text = lblTrialInfo.Text.Replace("%DAYS%", val.DaysLeft)
                lblTrialAdd.Text = "The number of files that can be converted at a single time is limited to 25 in the trial version"
            Else
                lblTrialAdd.Visible = False
                lblTrialInfo.Visible = False
            End If

        Else
            lblTrialAdd.Visible = False
            lblTrialInfo.Visible = False
            IsTrial = False
        End If

    End Sub

    ''' <summary>
    ''' Each column name must exist in band 0, or the Columns indexer throws.
    ''' </summary>
    Public Sub AutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("NewFileName").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("Title").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("Artist").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("Album").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("Genre").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("BitRate").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("SongName").PerformAutoResize()
        grdFiles.DisplayLayout.Bands(0).Columns("TrackNumber").PerformAutoResize()
    End Sub
    Private Sub LoadSettings()
        ' A saved size is used only if it is at least the minimum size. An unset setting holds
        ' its default, the designer size.
        If My.Settings.HeightWidth.Height >= Me.MinimumSize.Height Then
            Me.Height = My.Settings.HeightWidth.Height
        End If
        If My.Settings.HeightWidth.Width >= Me.MinimumSize.Width Then
            Me.Width = My.Settings.HeightWidth.Width
        End If
        If My.Settings.WasFullScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

        Try
            ' Each saved format is added with the same string as value and display text. The empty
            ' Catch covers a collection that was never stored.
            If My.Settings.FileNameFormats.Count >= 1 Then
                Dim str As String
                For Each str In My.Settings.FileNameFormats
                    ddFileFormat.Items.Add(str, str)
                Next
            End If
        Catch ex As Exception

        End Try
        ' An empty saved pattern falls back to the same default that SaveSettings writes when the
        ' dropdown is empty.
        If My.Settings.FileNameFormat <> "" Then
            ddFileFormat.Text = My.Settings.FileNameFormat
        Else
            ddFileFormat.Text = "[tracknumber] - [artist] - [songtitle]"
        End If

        chkSortFiles.Checked = My.Settings.SortFiles
        If My.Settings.TargetDir <> "" Then
            txtTargetDir.Text = My.Settings.TargetDir
        Else
            ' With no saved target, output defaults to the current user's Music folder.
            txtTargetDir.Text = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        End If
        Try
            If My.Settings.DirFormats.Count >= 1 Then
                Dim str As String
                For Each str In My.Settings.DirFormats
                    ddDirFormat.Items.Add(str, str)
                Next
            End If
        Catch ex As Exception

        End Try

        If My.Settings.DirFormat <> "" Then
            ddDirFormat.Text = My.Settings.DirFormat
        Else
            ddDirFormat.Text = "[artist]\[album]"
        End If

        chkMovePics.Checked = My.Settings.MovePics

        chkDeleteDir.Checked = My.Settings.DeleteFolders


        ' The "Flourish" default only changes the in-memory setting; it reaches disk when
        ' SaveSettings calls Save.
        If My.Settings.BGImage = "" Then
            My.Settings.BGImage = "Flourish"
        End If
    End Sub
    Private Sub SaveSettings()
        My.Settings.HeightWidth = New Size(Me.Width, Me.Height)
        My.Settings.ScreenLocation = Me.Location
        ' WasFullScreen records the maximized state, so LoadSettings maximizes the window again on
        ' the next start.
        If Me.WindowState = FormWindowState.Maximized Then My.Settings.WasFullScreen = True Else My.Settings.WasFullScreen = False
        Try
            My.Settings.FileNameFormats.Clear()
        Catch ex As Exception

        End Try
        ' The lists are rebuilt from the dropdowns' DisplayText in item order, so typed or added
        ' patterns persist exactly as the user sees them.
        Dim sc1 As New System.Collections.Specialized.StringCollection
        For i As Integer = 0 To ddFileFormat.Items.Count - 1
            sc1.Add(ddFileFormat.Items(i).DisplayText)
        Next
        Try
            My.Settings.FileNameFormats = sc1
        Catch ex As Exception

        End Try
        Try
            My.Settings.DirFormats.Clear()
        Catch ex As Exception

        End Try
        Dim sc2 As New System.Collections.Specialized.StringCollection
        For i As Integer = 0 To ddDirFormat.Items.Count - 1
            sc2.Add(ddDirFormat.Items(i).DisplayText)
        Next
        Try
            My.Settings.DirFormats = sc2
        Catch ex As Exception

        End Try
        ' An empty dropdown text stores the default pattern, so LoadSettings never gets back a
        ' blank format.
        My.Settings.FileNameFormat = IIf(ddFileFormat.Text <> "", ddFileFormat.Text, "[tracknumber] - [artist] - [songtitle]")
        My.Settings.DirFormat = IIf(ddDirFormat.Text <> "", ddDirFormat.Text, "[artist]\[album]")
        My.Settings.TargetDir = txtTargetDir.Text.Trim()
        My.Settings.MovePics = chkMovePics.Checked
        My.Settings.DeleteFolders = chkDeleteDir.Checked
        My.Settings.SortFiles = chkSortFiles.Checked
        ' Save writes all the values above at once; nothing set before this line is kept if the
        ' program ends first.
        My.Settings.Save()
        sc1 = Nothing
        sc2 = Nothing
    End Sub
End Class
