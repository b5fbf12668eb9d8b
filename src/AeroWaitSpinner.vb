' Animates a wait indicator by stepping the control's background image through one of two image
' lists on each timer tick. SpinnerSize picks the list and, through SetNumberOfFrames, the frame
' count where the tick handler wraps. State, StartSpinner and StopSpinner drive the timer. The
' counter cnt is shared by the tick handler and StopSpinner, which resets it so every restart
' begins at the first frame.
Imports System.ComponentModel
Imports System.Timers

Public Class AeroWaitSpinner
    ''' <summary>
    ''' Interval on this timer is in milliseconds. Elapsed is raised on the UI thread.
    ''' </summary>
    Private WithEvents tmr As New System.Timers.Timer() With {.SynchronizingObject = Me}
    ''' <summary>
    ''' One-based frame counter; the tick handler shows image cnt - 1 and then advances it.
    ''' </summary>
    Dim cnt As Integer = 1
    ''' <summary>
    ''' Number of images in the list for the current size; stays 0 until Load or a SpinnerSize
    ''' assignment sets it.
    ''' </summary>
    Dim _numberOfFrames As Integer = 0

    Private _spinnerSize As SpinnerSizeType
    <Description("Sets the spinner size"), Category("Design"), DefaultValue(SpinnerSizeType.Small)> _
    Public Property SpinnerSize() As SpinnerSizeType
        Get
            Return _spinnerSize
        End Get
        Set(ByVal value As SpinnerSizeType)
            _spinnerSize = value

            ' Recounting here keeps the wrap point matched to the newly chosen list, even while
            ' the spinner is running.
            SetNumberOfFrames()
        End Set
    End Property

    Private _state As SpinnerState = SpinnerState.Stopped
    <Category("Design"), Description("Stops or starts the spinner."), DefaultValue(SpinnerState.Stopped)> _
    Public Property State() As SpinnerState
        Get
            Return _state
        End Get
        Set(ByVal value As SpinnerState)
            _state = value

            Select Case value
                Case SpinnerState.Started
                    StartSpinner()
                Case SpinnerState.Stopped
                    StopSpinner()
            End Select
            Me.Refresh()
        End Set
    End Property

    Private _frameSpeed As Double = 32
    <Category("Design"), Description("Specifies the delay between frames. The higher the slower."), DefaultValue(32)> _
    Public Property FrameSpeed() As Double
        Get
            Return _frameSpeed
        End Get
        Set(ByVal value As Double)
            _frameSpeed = value
            ' Set directly on the timer so a change also takes effect on a running spinner; at the
            ' default of 32 milliseconds that is about 31 frames a second.
            tmr.Interval = value
        End Set
    End Property

    Private Sub tmr_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles tmr.Elapsed
        ' Wraps back to the first image once cnt passes the frame count.
        If cnt > _numberOfFrames Then cnt = 1
        ' Example: with 8 images, cnt runs 1 to 8 and shows images 0 to 7; cnt then becomes 9, and
        ' the check above sends it back to 1.
        Select Case _spinnerSize
            Case SpinnerSizeType.Medium
                MyBase.BackgroundImage = imgMedium.Images(cnt - 1)
            Case SpinnerSizeType.Small
                MyBase.BackgroundImage = imgSmall.Images(cnt - 1)
        End Select
        cnt += 1
    End Sub

    Public Sub StartSpinner()
        tmr.Interval = _frameSpeed
        tmr.Start()
    End Sub

    Public Sub StopSpinner()
        tmr.Stop()
        MyBase.BackgroundImage = Nothing
        MyBase.Refresh()
        cnt = 1
    End Sub

    Private Sub AeroWaitSpinner_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetNumberOfFrames()
    End Sub

    Private Sub SetNumberOfFrames()
        Select Case _spinnerSize
            Case SpinnerSizeType.Small
                _numberOfFrames = imgSmall.Images.Count
            Case SpinnerSizeType.Medium
                _numberOfFrames = imgMedium.Images.Count
        End Select
    End Sub

    Public Enum SpinnerSizeType
        Small
        Medium
    End Enum

    Public Enum SpinnerState
        Started
        [Stopped]
    End Enum

End Class
