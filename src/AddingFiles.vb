Imports System.Threading
Public Class AddingFiles
    Private Const CS_DROPSHADOW As Integer = &H20000
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    Private FilesToAdd As List(Of String)
    Private MyParent As frmMain
    Public Sub New(ByVal files As List(Of String), ByVal mypar As frmMain)

        Me.FilesToAdd = files
        Me.MyParent = mypar
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblTitle.Text = "Adding Files"
        lblText.Text = "Please wait...."

    End Sub
    Private IsCanceled As Boolean = False
    Private IsAdding As Boolean = False
    Dim t As Thread
    Public Sub StartAdding()
        t = New Thread(AddressOf Me.AddFiles)
        t.IsBackground = True
        t.Start()
    End Sub
    Private Sub AddFiles()
        ' This runs on a worker thread, so the labels, the parent grid and the rows are changed on
        ' the UI thread through Invoke.
        ' ResumeGridAndClose undoes these four changes, when cancelled and after the loop.
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.MyParent.grdFiles.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
                                        Me.MyParent.grdFiles.SuspendLayout()
                                        Me.MyParent.grdFiles.Enabled = False
                                        Me.MyParent.dsFiles.SuspendBindingNotifications()
                                    End Sub))
        Dim cnt As Integer = FilesToAdd.Count
        If cnt >= 100 Then
            Me.Invoke(New MethodInvoker(Sub() lblText.Text = "Please wait..."))
        Else
            Me.Invoke(New MethodInvoker(Sub() lblTitle.Text = "Adding File"))
        End If
        Dim fileIndex As Integer
        Dim pumpCount As Integer
        Dim pct As Integer = 0
        Dim lastpct As Integer
        lastpct = 0
        For fileIndex = 0 To cnt - 1
            If IsCanceled Then
                Me.Invoke(New MethodInvoker(AddressOf ResumeGridAndClose))
            End If
            Try
                If cnt < 100 Then
                    Me.Invoke(New MethodInvoker(Sub() lblCount.Text = fileIndex + 1 & " of " & cnt))
                    Me.Invoke(New MethodInvoker(Sub() lblText.Text = FilesToAdd(fileIndex)))
                Else
                    ' VB "/" divides as Double, then rounds into Integer: 200 files at index 10
                    ' gives 5.
                    pct = (fileIndex / cnt) * 100
                    ' Redraw only per 5-point step or at 100.
                    If pct = 100 OrElse pct >= lastpct + 5 Then
                        Me.Invoke(New MethodInvoker(Sub() lblCount.Text = pct & "%"))
                        lastpct = pct
                    End If
                End If
            Catch ex As Exception
                MsgBox("bad error: " & ex.Message)
            End Try
            Me.Invoke(New Action(Of String)(AddressOf Me.MyParent.AddFile), FilesToAdd(fileIndex))
        Next
        IsCanceled = True
        Me.Invoke(New MethodInvoker(Sub() btnCancel.Enabled = False))
        pumpCount = 0
        ' Has the UI thread pump its messages about 150 times with 2 ms sleeps, at least 300 ms,
        ' before the grid resumes.
        While pumpCount <> 150
            pumpCount = pumpCount + 1
            Me.Invoke(New MethodInvoker(AddressOf Application.DoEvents))
            System.Threading.Thread.Sleep(2)
            Me.Invoke(New MethodInvoker(AddressOf Application.DoEvents))
        End While
        Me.Invoke(New MethodInvoker(AddressOf ResumeGridAndClose))
    End Sub

    ''' <summary>
    ''' Undoes the four grid changes made when adding starts, then closes the dialog. Runs on the UI thread.
    ''' </summary>
    Private Sub ResumeGridAndClose()
        Me.MyParent.grdFiles.ResumeLayout()
        Me.MyParent.grdFiles.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.MyParent.grdFiles.Enabled = True
        Me.MyParent.dsFiles.ResumeBindingNotifications()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        IsCanceled = True
    End Sub

    Private Sub AddingFiles_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        ' Activated fires on every refocus, and Shown also comes where no window manager activates
        ' the dialog; this flag starts the thread only once.
        If IsAdding = False Then
            IsAdding = True
            StartAdding()
        End If
    End Sub

    Private Sub AddingFiles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' If the form closes before activating, t is Nothing and the exception is swallowed.
            t.Abort()
        Catch ex As Exception

        End Try
    End Sub
End Class
