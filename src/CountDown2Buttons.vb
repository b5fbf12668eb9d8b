' Shows a panel that counts down whole seconds from Seconds and hides itself when the count
' reaches zero. Setting State, or calling StartCountDown or StopCountDown, drives a one-second
' timer, and each tick decrements cnt and rewrites the label. Both routines reset cnt from
' _Seconds, so a restart counts from the full value.
Imports System.ComponentModel
Imports System.Timers


Public Class CountDown2Buttons

  Public Shared Event ButtonClicked(ByVal sender As Object, ByVal e As EventArgs)
  Enum CountDownState
    Started
    Stopped
  End Enum
  Private cnt As Integer
  ''' <summary>
  ''' Ticks every 1000 ms, and because New sets SynchronizingObject, Elapsed runs on the control's
  ''' thread, where it can update the label.
  ''' </summary>
  Private WithEvents tmr As New System.Timers.Timer(1000)

#Region "Design Properties"
  Private _Seconds As Integer = 5
  <DefaultValue(5)> _
  <Description("The number of seconds to count down from.")> _
  <Category("Design")>
  Public Property Seconds() As Integer
    Get
      Return _Seconds
    End Get
    Set(ByVal value As Integer)
      _Seconds = value
      cnt = value
    End Set
  End Property

  Private _state As CountDownState = CountDownState.Stopped
  <DefaultValue(CountDownState.Stopped)> _
  <Description("Specifies the state of the countdown timer.")> _
  <Category("Design")> _
  Public Property State() As CountDownState
    Get
      Return _state
    End Get
    Set(ByVal value As CountDownState)
      ' StartCountDown and StopCountDown assign _state directly rather than through this property,
      ' so this setter is not re-entered.
      _state = value
      Select Case value
        Case CountDownState.Started
          StartCountDown()
        Case CountDownState.Stopped
          StopCountDown()
      End Select
    End Set
  End Property

#End Region


#Region "Public Procedures"

  Public Sub New()
    InitializeComponent()
    tmr.SynchronizingObject = Me
  End Sub

  Public Sub StartCountDown()
    pnlCountDown.BringToFront()
    cnt = _Seconds
    _state = CountDownState.Started
    lblCountDown.Text = _
        "Continue in " & cnt & _
        IIf(cnt <= 1, " sec...", " secs...")
    pnlCountDown.Visible = True
    tmr.Start()
  End Sub

  Public Sub StopCountDown()
    tmr.Stop()
    pnlCountDown.Visible = False
    cnt = _Seconds
    _state = CountDownState.Stopped
  End Sub

#End Region


#Region "Timer Event Handlers"

  Private Sub tmr_Elapsed(ByVal sender As Object, ByVal e As ElapsedEventArgs) Handles tmr.Elapsed
    cnt -= 1
    ' With Seconds = 5 the label shows 5, 4, 3, 2, 1, and the fifth tick reaches 0 and hides the
    ' panel.
    If cnt <= 0 Then
      StopCountDown()
    Else
      lblCountDown.Text = _
          "Continue in " & cnt & _
          IIf(cnt <= 1, " sec...", " secs...")
    End If
  End Sub

#End Region

End Class
