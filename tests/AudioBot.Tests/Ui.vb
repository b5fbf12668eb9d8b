Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test body on one thread that owns every form, as the program's own UI thread does, and
''' answers the dialogs that the code under test opens.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly timers As New List(Of Windows.Forms.Timer)
    Private stuck As Boolean
    ''' <summary>A folder of its own for each run: settings, the trial INI file, the Music folder and the music files.</summary>
    Public ReadOnly Sandbox As String = StartUiThread()

    Private Function StartUiThread() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "AudioBotTests-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(folder, "config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(folder, "data"))
        ' The default target folder (the user's Music folder) is one of the sandbox's, and it exists.
        Environment.SetEnvironmentVariable("XDG_MUSIC_DIR", Directory.CreateDirectory(Path.Combine(folder, "Music")).FullName)
        Dim t As New Thread(Sub()
                                For Each action In work.GetConsumingEnumerable()
                                    action()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return folder
    End Function

    ''' <summary>Runs the body on the UI thread, then disposes every form it left open.</summary>
    Public Sub Run(ByVal body As Action)
        If stuck Then Throw New InvalidOperationException("An earlier test left the UI thread waiting.")
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         timers.ForEach(Sub(timer) timer.Dispose())
                         timers.Clear()
                         For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                             form.Dispose()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then
            stuck = True
            Throw New TimeoutException("The test did not finish.")
        End If
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Answers the modal dialogs as they open: each handler in turn is given every open dialog until it accepts one.</summary>
    Public Sub Answer(ByVal ParamArray handlers() As Func(Of Form, Boolean))
        Dim pending As New Queue(Of Func(Of Form, Boolean))(handlers)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If pending.Count > 0 AndAlso form.Visible AndAlso form.Modal AndAlso pending.Peek()(form) Then pending.Dequeue()
                                   Next
                               End Sub
        timers.Add(timer)
        timer.Start()
    End Sub

    ''' <summary>Clicks the dialog's visible, enabled button with this text.</summary>
    Public Function Click(ByVal text As String, Optional ByVal seen As List(Of String) = Nothing) As Func(Of Form, Boolean)
        Return Function(form)
                   Dim button As Button = Controls(form).OfType(Of Button)().FirstOrDefault(Function(b) b.Visible AndAlso b.Enabled AndAlso b.Text = text)
                   If button Is Nothing Then Return False
                   If seen IsNot Nothing Then seen.Add(form.Text)
                   ' A dialog that a worker thread shows is clicked on that thread, which also wakes its message loop.
                   If button.InvokeRequired Then button.BeginInvoke(New Action(AddressOf button.PerformClick)) Else button.PerformClick()
                   Return True
               End Function
    End Function

    Public Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(Controls(child)))
    End Function

    ''' <summary>Pumps messages until the condition holds or the time runs out.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>Starts the main form as the program does: its Load runs the licence check, and the trial is continued.
    ''' Controls then throw when a worker thread touches them, as under a debugger.</summary>
    Public Function StartMain() As AudioBot.frmMain
        Dim main As New AudioBot.frmMain
        Answer(Click("Continue"))
        main.Show()
        Application.DoEvents()
        Control.CheckForIllegalCrossThreadCalls = True
        Return main
    End Function

    ''' <summary>Calls a private member of the program's code.</summary>
    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Try
            Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>A new empty folder in the sandbox.</summary>
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Sandbox, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Writes a short MP3 (silent MPEG-1 layer III frames) and gives it these tags; an empty value is left out.</summary>
    Public Function MakeMp3(ByVal file As String, ByVal title As String, ByVal artist As String, ByVal album As String, ByVal track As UInteger,
                            Optional ByVal genre As String = "Rock", Optional ByVal year As UInteger = 2007) As String
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Dim frame(416) As Byte
        frame(0) = &HFF : frame(1) = &HFB : frame(2) = &H90 : frame(3) = &H64
        Using stream = IO.File.Create(file)
            For i As Integer = 1 To 20
                stream.Write(frame, 0, frame.Length)
            Next
        End Using
        Return WithTags(file, title, artist, album, track, genre, year)
    End Function

    ''' <summary>Gives a music file these tags; an empty artist or genre is left out.</summary>
    Private Function WithTags(ByVal file As String, ByVal title As String, ByVal artist As String, ByVal album As String, ByVal track As UInteger,
                              ByVal genre As String, ByVal year As UInteger) As String
        Dim tagged = TagLib.File.Create(file)
        tagged.Tag.Title = title
        If artist <> "" Then tagged.Tag.Performers = {artist}
        tagged.Tag.Album = album
        tagged.Tag.Track = track
        If genre <> "" Then tagged.Tag.Genres = {genre}
        tagged.Tag.Year = year
        tagged.Save()
        Return file
    End Function

    ''' <summary>Writes a short FLAC file (its stream info and no audio) and gives it these tags.</summary>
    Public Function MakeFlac(ByVal file As String, ByVal title As String, ByVal artist As String, ByVal album As String, ByVal track As UInteger) As String
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Dim header(41) As Byte
        Text.Encoding.ASCII.GetBytes("fLaC").CopyTo(header, 0)
        header(4) = &H80 : header(7) = 34
        ' Block sizes 4096; 44100 Hz, 2 channels, 16 bits per sample.
        header(8) = &H10 : header(10) = &H10
        header(18) = &HA : header(19) = &HC4 : header(20) = &H42 : header(21) = &HF0
        IO.File.WriteAllBytes(file, header)
        Return WithTags(file, title, artist, album, track, "Rock", 2007)
    End Function

    Public Function Cell(ByVal main As AudioBot.frmMain, ByVal fileName As String, ByVal key As String) As Object
        Return main.grdFiles.Rows.First(Function(row) CStr(row.Cells("CurrentFileName").Value) = fileName).Cells(key).Value
    End Function
End Module
