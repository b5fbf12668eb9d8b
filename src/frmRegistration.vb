' Runs a registration dialog where the user either continues a trial or enters a product key, with
' an optional activation step, all through the Validator passed to the constructor. The Next
' button is routed by the panel currently in front: the first panel starts the trial, registers
' the key directly, or starts online activation. The outcome of online activation arrives later
' through the validator's ActivationComplete event, which switches to the result panel. After a
' failure there, the user can type a response code, and Next checks it locally. The selected panel
' and the Next button's caption together act as the state that decides what the next click does.
Imports ProductRegistration

Public Class frmRegistration

    ''' <summary>
    ''' Copied from the validator once at construction and read only in Load to decide the trial
    ''' state.
    ''' </summary>
    Private licenseData As LicenseData
    ''' <summary>
    ''' Declared WithEvents so valReg_ActivationComplete receives its ActivationComplete event; also
    ''' used for key checks, starting the trial and registering.
    ''' </summary>
    Private WithEvents valReg As Validator
    ''' <summary>
    ''' When True, a valid key leads to DoActivation instead of direct registration, and the Next
    ''' caption becomes "Activate".
    ''' </summary>
    Private _requireActivation As Boolean
    Private _purchaseURL As Object

    ''' <summary>
    ''' Set only by SelectPanel; btnNext_Click branches on it to decide what Next means.
    ''' </summary>
    Private _selectedPanel As PanelToSelectType

    Private Enum PanelToSelectType
        TryOrProductKey
        ActivationResult
    End Enum

    Public Sub New(ByVal validator As Validator, ByVal purchaseURL As String, Optional ByVal requireActivation As Boolean = False)
        InitializeComponent()
        _requireActivation = requireActivation
        licenseData = validator.LicenseData
        valReg = validator
        _purchaseURL = purchaseURL
        SelectPanel(PanelToSelectType.TryOrProductKey)

        If requireActivation Then
            lblRequiresActivation.Visible = True
        End If

        ' Next and Cancel are buttons inside the CountDown2Buttons1 control, so their handlers are
        ' attached here rather than with Handles clauses.
        AddHandler CountDown2Buttons1.btnNext.Click, AddressOf btnNext_Click
        AddHandler CountDown2Buttons1.btnCancel.Click, AddressOf btnCancel_Click
    End Sub


    Private Sub ShowControl(Visible As Boolean, control As Control)
    End Sub
    ''' <summary>
    ''' Next is enabled first, then radio changes may disable it again through their CheckedChanged
    ''' handlers. Example: a Tryout license with DaysLeft 0 disables the trial and checks the
    ''' product key option, while DaysLeft 12 keeps the trial checked and shows the day count.
    ''' </summary>
    Private Sub frmRegistration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CountDown2Buttons1.btnNext.Enabled = True


        If licenseData.TypeOfLicense = LicenseType.Tryout Then
            If licenseData.DaysLeft <= 0 Then

                radTrial.Checked = False
                radTrial.Enabled = False
                radProductKey.Checked = True
                lblDaysLeft.Visible = True
                lblDaysLeft.Text = "The trial period has expired"
                lblDaysLeft.Appearance.FontData.Italic = Infragistics.Win.DefaultableBoolean.False
            Else
                radTrial.Checked = True
                radTrial.Enabled = True
                lblDaysLeft.Visible = True
                ' Replaces the %DAYS% placeholder in the label's designed text; once replaced, the
                ' placeholder is gone from this label's value.
                lblDaysLeft.Value = lblDaysLeft.Value.ToString().Replace("%DAYS%", licenseData.DaysLeft)
            End If

        Else
            radTrial.Checked = True
            lblDaysLeft.Visible = False
        End If

        ' Started only after the radio and label states are settled.
        CountDown2Buttons1.State = CountDown2Buttons.CountDownState.Started
    End Sub


    ''' <summary>
    ''' The default assignment means any value not matched below still brings the first panel
    ''' forward.
    ''' </summary>
    Private Sub SelectPanel(ByVal pts As PanelToSelectType)
        Dim panelToSelect As Panel = pnlTryOrProductKey
        _selectedPanel = pts
        Select Case pts
            Case PanelToSelectType.TryOrProductKey
                panelToSelect = pnlTryOrProductKey
            Case PanelToSelectType.ActivationResult
                panelToSelect = pnlActivationResult
        End Select
        panelToSelect.Dock = DockStyle.Fill
        panelToSelect.BringToFront()
    End Sub

    ''' <summary>
    ''' Leaving the trial option disables Next; it is re-enabled only by the product key handlers
    ''' once a valid key is present.
    ''' </summary>
    Private Sub radTrial_CheckedChanged(sender As Object, e As EventArgs) Handles radTrial.CheckedChanged
        CountDown2Buttons1.btnNext.Enabled = radTrial.Checked
        If radTrial.Checked Then
            CountDown2Buttons1.btnNext.Text = "Continue"
        End If
    End Sub

    ''' <summary>
    ''' On the first panel, a trial starts a 30-day trial and returns OK. A valid key either starts
    ''' activation, leaving the form open for the event, or registers at once and returns OK. On the
    ''' result panel, the caption tells whether activation already succeeded.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs)
        Select Case _selectedPanel
            Case PanelToSelectType.TryOrProductKey
                If radTrial.Checked Then
                    valReg.StartTrial(30)
                    DialogResult = Windows.Forms.DialogResult.OK
                End If
                If radProductKey.Checked Then  ' I have a product key 
                    ' The key is checked again here, even though the Next button is normally
                    ' disabled for invalid keys.
                    If valReg.IsValidKey(txtProductKey.Text) Then
                        If _requireActivation Then
                            DoActivation()
                        Else
                            valReg.RegisterProductKey(txtProductKey.Text, True, -1)
                            DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    End If
                End If
            Case PanelToSelectType.ActivationResult
                ' The caption is the success flag: only the success paths set "Continue", so
                ' changing this literal in one place breaks the branch.
                If CountDown2Buttons1.btnNext.Text = "Continue" Then
                    DialogResult = DialogResult.OK
                Else
                    AeroWaitSpinner1.State = AeroWaitSpinner.SpinnerState.Started

                    EnableDisableControls(False)

                    ' Local activation
                    Dim activationResult = valReg.IsChallengeResponseValid(txtProductKey.Text, txtResponse.Text)
                    If Not activationResult Then
                        AeroWaitSpinner1.State = AeroWaitSpinner.SpinnerState.Stopped
                        EnableDisableControls(True)

                        CheckOrX2.DisplayedIcon = CheckOrX.CheckOrXType.X
                        lblActivationResult.Text = "Local Activation Failed"
                        lblActivationResultText.Text = "The product key was not able to be activated locally." & vbCrLf & vbCrLf &
                            "Please ensure the response key was entered correctly. If you still experience problems contact the support for this product."

                        CountDown2Buttons1.btnNext.Text = "Activate"
                        lblResponse.Visible = True
                        txtResponse.Visible = True
                        Label2.Visible = True
                        lblPurchase.Visible = True
                        lblThanks.Visible = False
                        lblViewDetails.Visible = False
                        SelectPanel(PanelToSelectType.ActivationResult)

                    Else
                        CheckOrX2.DisplayedIcon = CheckOrX.CheckOrXType.Check
                        lblActivationResult.Text = "Local Activation Successful"
                        lblActivationResultText.Text = "The product key was successfully activated locally." & vbCrLf & vbCrLf &
                            "You may now use the software. If you need to transfer this license to another system you may do so by de-activating this license or contacting the vendor of this product."
                        CountDown2Buttons1.btnNext.Text = "Continue"
                        ' The key is registered only after the local check passes, using the same
                        ' arguments as the other registration paths.
                        valReg.RegisterProductKey(txtProductKey.Text, True, -1)
                        AeroWaitSpinner1.State = AeroWaitSpinner.SpinnerState.Stopped
                        EnableDisableControls(True)


                        lblResponse.Visible = False
                        txtResponse.Visible = False
                        Label2.Visible = False
                        lblPurchase.Visible = False
                        lblThanks.Visible = True
                        lblViewDetails.Visible = False
                        SelectPanel(PanelToSelectType.ActivationResult)

                    End If

                End If
        End Select
        

    End Sub

    ''' <summary>
    ''' Returns before activation finishes; controls stay disabled and the spinner runs until
    ''' ActivationComplete re-enables them.
    ''' </summary>
    Private Sub DoActivation()
        AeroWaitSpinner1.State = AeroWaitSpinner.SpinnerState.Started

        EnableDisableControls(False)
        valReg.ActivateProductKey(txtProductKey.Text.Trim())
    End Sub

    ''' <summary>
    ''' The response box is not part of this set, so it stays editable while the others are locked.
    ''' </summary>
    Private Sub EnableDisableControls(enabled As Boolean)

        CountDown2Buttons1.Enabled = enabled
        txtProductKey.Enabled = enabled
        radTrial.Enabled = enabled
        radProductKey.Enabled = enabled
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        ' Do not continue to whatever the next logical step 
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Checking the radio raises radProductKey_CheckedChanged, which updates Next for the current
    ''' key.
    ''' </summary>
    Private Sub txtProductKey_Enter(sender As Object, e As EventArgs) Handles txtProductKey.Enter
        radProductKey.Checked = True
    End Sub

    ''' <summary>
    ''' Validation waits until the mask is full. A partial key shows no icon and disables Next; a
    ''' full invalid key shows X; a full valid key shows a check, enables Next and, if activation is
    ''' required, shows the activation hint.
    ''' </summary>
    Private Sub txtProductKey_TextChanged(sender As Object, e As EventArgs) Handles txtProductKey.TextChanged
        If txtProductKey.MaskFull Then
            If valReg.IsValidKey(txtProductKey.Text) Then
                CheckOrX1.DisplayedIcon = CheckOrX.CheckOrXType.Check
                CountDown2Buttons1.btnNext.Enabled = True

                If _requireActivation Then
                    lblActivationText.Visible = True
                End If
            Else
                CheckOrX1.DisplayedIcon = CheckOrX.CheckOrXType.X
                CountDown2Buttons1.btnNext.Enabled = False

                lblActivationText.Visible = False
            End If
        Else
            CheckOrX1.DisplayedIcon = CheckOrX.CheckOrXType.None
            CountDown2Buttons1.btnNext.Enabled = False

            lblActivationText.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' With activation required, a valid key leaves Next's enabled state as it is, so enabling is
    ''' left to the TextChanged handler; an invalid key always disables it.
    ''' </summary>
    Private Sub radProductKey_CheckedChanged(sender As Object, e As EventArgs) Handles radProductKey.CheckedChanged
        If radProductKey.Checked Then
            If _requireActivation Then
                CountDown2Buttons1.btnNext.Text = "Activate"
            End If
            If Not valReg.IsValidKey(txtProductKey.Text) Then
                CountDown2Buttons1.btnNext.Enabled = False
            Else
                If Not _requireActivation Then
                    CountDown2Buttons1.btnNext.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub lblPurchase_Click(sender As Object, e As EventArgs) Handles lblPurchase.Click
        ' Opens the purchase URL with the desktop's default handler; Mono on Linux no longer opens a
        ' URL given to Process.Start by itself, so xdg-open is asked to.
        Process.Start("xdg-open", _purchaseURL)
    End Sub

    ''' <summary>
    ''' On failure, the result panel offers response-code entry and a details link. On success, the
    ''' key is registered and the caption becomes "Continue", so the next click closes with OK.
    ''' </summary>
    Private Sub valReg_ActivationComplete(result As Boolean, verboseText As String) Handles valReg.ActivationComplete
        ' See if the result is actually valid
        If Not result Then
            AeroWaitSpinner1.State = AeroWaitSpinner.SpinnerState.Stopped
            EnableDisableControls(True)

            CheckOrX2.DisplayedIcon = CheckOrX.CheckOrXType.X
            lblActivationResult.Text = "Online Activation Failed"
            lblActivationResultText.Text = "The product key was not able to be activated online." & vbCrLf & vbCrLf &
                "To activate the product locally, contact support for this product and request a local activation code."
            CountDown2Buttons1.btnNext.Text = "Activate"
            lblResponse.Visible = True
            txtResponse.Visible = True
            lblThanks.Visible = False
            Label2.Visible = True
            lblPurchase.Visible = True
            ' Kept in Tag so lblViewDetails_Click can show it later.
            lblViewDetails.Tag = verboseText
            lblViewDetails.Visible = True

            SelectPanel(PanelToSelectType.ActivationResult)
        Else
            ' License was valid, register the product key
            CheckOrX2.DisplayedIcon = CheckOrX.CheckOrXType.Check
            lblActivationResult.Text = "Online Activation Successful"
            lblActivationResultText.Text = "The product key was successfully activated." & vbCrLf & vbCrLf &
                "You may now use the software. If you need to transfer this license to another system you may do so by de-activating this license or contacting the vendor of this product."
            CountDown2Buttons1.btnNext.Text = "Continue"
            ' Registration happens only after the validator reports a successful online
            ' activation.
            valReg.RegisterProductKey(txtProductKey.Text, True, -1)
            AeroWaitSpinner1.State = AeroWaitSpinner.SpinnerState.Stopped
            EnableDisableControls(True)


            lblResponse.Visible = False
            txtResponse.Visible = False
            lblThanks.Visible = True
            Label2.Visible = False
            lblPurchase.Visible = False
            ' Stored on success too, but the link stays hidden, so the details can only be opened
            ' after a failure.
            lblViewDetails.Tag = verboseText
            lblViewDetails.Visible = False
            SelectPanel(PanelToSelectType.ActivationResult)
        End If
    End Sub

    ''' <summary>
    ''' Shows the verbose activation text from the label's Tag in a modal ErrorDetails window.
    ''' </summary>
    Private Sub lblViewDetails_Click(sender As Object, e As EventArgs) Handles lblViewDetails.Click
        Dim dlg As New ErrorDetails(CType(lblViewDetails.Tag, String))
        dlg.ShowDialog()

    End Sub


End Class
