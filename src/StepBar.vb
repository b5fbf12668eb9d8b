' A four-step progress bar built from picture boxes that highlights one step at a time. Loading
' selects Step1. ChangeStep resets all four images to normal, highlights the chosen step, stores
' it in CurrentStep and then raises StepChanged. Resizing moves the two middle indicators.
Partial Public Class StepBar

    Public CurrentStep As Steps

#Region "ENUMS"
    Public Enum Steps
        Step1 = 1
        Step2
        Step3
        Step4
    End Enum
#End Region


  Public Event StepChanged(ByVal NewStep As Steps)

  Private Sub StepBar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChangeStep(Steps.Step1)
  End Sub

  ''' <summary>
  ''' A value outside Step1 to Step4 matches no case, so the function returns Nothing.
  ''' </summary>
  Public Function GetStepDescription(ByVal StepNum As Steps) As String
    Select Case StepNum
      Case Steps.Step1
        Return "Configure file names and folder paths"
      Case Steps.Step2
        Return "Select files and folders"
      Case Steps.Step3
        Return "Review changes before starting"
      Case Steps.Step4
        Return "The selected changes are being made"
    End Select
  End Function

    Public Sub ChangeStep(ByVal newStep As Steps)
        'Everything is off to start
        pbStep1.Image = My.Resources.StepNormal
        pbStep2.Image = My.Resources.StepNormal
        pbStep3.Image = My.Resources.StepNormal
        pbStep4.Image = My.Resources.StepNormal

        'Now just adjust what should be on
        Select Case newStep
            Case Steps.Step1
                pbStep1.Image = My.Resources.StepHighlight
            Case Steps.Step2
                pbStep2.Image = My.Resources.StepHighlight
            Case Steps.Step3
                pbStep3.Image = My.Resources.StepHighlight
            Case Steps.Step4
                pbStep4.Image = My.Resources.StepHighlight
        End Select
        ' CurrentStep is set before the event is raised, so handlers that read it see the new
        ' step.
        CurrentStep = newStep
        RaiseEvent StepChanged(newStep)
    End Sub

    Private Sub StepBar_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Width / 3 is floating-point and is rounded into the Integer coordinate; for a width of
        ' 300, step 2 lands at x 93 and step 3 at x 187.
        pbStep2.Location = New Point((Me.Width / 3) - 7, 0)
        pbStep3.Location = New Point(((Me.Width / 3) * 2) - 13, 0)
    End Sub
End Class
