' A custom message box form with a drop shadow. It shows a title, a text and up to three buttons,
' whose labels, visibility and DialogResult are reset and set again for each requested layout.
' Show stores its arguments in the public fields and calls ConfigureMsgBox, which reads them. It
' then returns the DialogResult of the clicked button from the modal ShowDialog. Dragging Panel1
' with the left mouse button moves the window at half opacity until the button is released.
Option Explicit On

Public Class MyMsgBox

    ''' <summary>
    ''' Window class style flag that CreateParams ORs in to give the form a drop shadow.
    ''' </summary>
    Private Const CS_DROPSHADOW = &H20000

    Public Enum MyMsgBoxButtons
        OK
        OKCancel
        OKCancelSkip
        OKSkip
        SkipCancel
        YesNo
        YesNoRetry
        YesNoSkip
        OKCancelRetry
        RetryCancel
        ReplaceReplaceAllCancel
    End Enum
    Public Enum MyMsgBoxButtonDefault
        Button1
        Button2
        Button3
        None
    End Enum
    Public Enum MyMsgBoxIcon
        None
        Information
        Question
        Warning
        [Error]
    End Enum

    Public DialogName As String
    Public Buttons As MyMsgBoxButtons
    Public DefaultButton As MyMsgBoxButtonDefault
    Public Caption As String
    Public Title As String
    Public IconImage As MyMsgBoxIcon
    Public ShowCheckBox As Boolean
    Public CheckBoxText As String
    Public ShowNeverAgainCheckBox As Boolean
    Private Button1Location As Point
    Private Button2Location As Point
    Private Button3Location As Point
    Private ShowOptions As Boolean
    Public SelectedValue As String

    ''' <summary>
    ''' WinForms reads this when it creates the window handle, so the shadow style is part of the
    ''' class style from the start.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            With cp
                .ClassStyle = .ClassStyle Or CS_DROPSHADOW
                Return cp
            End With
        End Get
    End Property

    ''' <summary>
    ''' The fields must be assigned before ConfigureMsgBox runs, because it reads Caption, Title,
    ''' Buttons and DefaultButton rather than taking parameters. ShowDialog blocks until a button
    ''' with a non-None DialogResult closes the form.
    ''' </summary>
    Public Function Show(ByVal Caption As String, ByVal Title As String, ByVal Buttons As MyMsgBoxButtons, ByVal DefaultButton As MyMsgBoxButtonDefault) As DialogResult
        Me.Caption = Caption
        Me.Title = Title
        Me.Buttons = Buttons
        Me.DefaultButton = DefaultButton
        Me.ConfigureMsgBox()
        Return Me.ShowDialog
    End Function

    Private Sub ConfigureMsgBox()

        lblTitle.Text = Title
        lblText.Text = Caption

        ' Each call restores all three buttons to visible with their default labels and results. A
        ' layout from an earlier Show on the same instance therefore cannot carry over into the
        ' next one.
        btnCancel.Visible = True
        btnSkip.Visible = True
        btnOK.Visible = True
        btnOK.DialogResult = Windows.Forms.DialogResult.OK
        btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
        btnSkip.DialogResult = Windows.Forms.DialogResult.Ignore
        btnOK.Text = "OK"
        btnCancel.Text = "Cancel"
        btnSkip.Text = "Skip"
        ' The designer's places are kept on the first call. The OK layouts move btnOK to the Cancel
        ' place, so every call first puts it back in its own.
        If Button1Location.IsEmpty Then
            Button1Location = btnOK.Location
            Button2Location = btnCancel.Location
        End If
        btnOK.Location = Button1Location

        'Configure the Buttons on the message
        Select Case Buttons
            ' Only OK stays visible, moved to the middle place so a lone button is not left in its
            ' own position.
            Case MyMsgBoxButtons.OK
                btnCancel.Visible = False
                btnSkip.Visible = False
                btnOK.Visible = True
                btnOK.DialogResult = Windows.Forms.DialogResult.OK
                btnOK.Location = Button2Location
            Case MyMsgBoxButtons.OKCancel
                btnSkip.Visible = False
                btnOK.DialogResult = Windows.Forms.DialogResult.OK
                btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
            Case MyMsgBoxButtons.OKCancelRetry
                btnSkip.Text = "Retry"
                btnOK.DialogResult = Windows.Forms.DialogResult.OK
                btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
                btnSkip.DialogResult = Windows.Forms.DialogResult.Retry
            Case MyMsgBoxButtons.OKSkip
                btnCancel.Visible = False
                btnOK.Location = Button2Location
                btnOK.DialogResult = Windows.Forms.DialogResult.OK
                btnSkip.DialogResult = Windows.Forms.DialogResult.Ignore
            Case MyMsgBoxButtons.RetryCancel
                btnOK.Visible = False
                btnSkip.Text = "Retry"
                btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
                btnSkip.DialogResult = Windows.Forms.DialogResult.Retry
            Case MyMsgBoxButtons.SkipCancel
                btnOK.Visible = False
                btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
                btnSkip.DialogResult = Windows.Forms.DialogResult.Ignore
            Case MyMsgBoxButtons.YesNo
                btnSkip.Visible = False
                btnOK.Text = "Yes"
                btnCancel.Text = "No"
                btnOK.DialogResult = Windows.Forms.DialogResult.Yes
                btnCancel.DialogResult = Windows.Forms.DialogResult.No
            Case MyMsgBoxButtons.YesNoRetry
                btnSkip.Text = "Retry"
                btnOK.Text = "Yes"
                btnCancel.Text = "No"
                btnOK.DialogResult = Windows.Forms.DialogResult.Yes
                btnCancel.DialogResult = Windows.Forms.DialogResult.No
                btnSkip.DialogResult = Windows.Forms.DialogResult.Retry
            Case MyMsgBoxButtons.YesNoSkip
                btnSkip.Text = "Skip"
                btnOK.Text = "Yes"
                btnCancel.Text = "No"
                btnOK.DialogResult = Windows.Forms.DialogResult.Yes
                btnCancel.DialogResult = Windows.Forms.DialogResult.No
                btnSkip.DialogResult = Windows.Forms.DialogResult.Ignore
            ' The results are not the labels. Replace All returns Yes, Replace returns Retry and
            ' Cancel returns Cancel, so callers must test those values.
            Case MyMsgBoxButtons.ReplaceReplaceAllCancel
                btnSkip.Text = "Replace"
                btnOK.Text = "Replace All"
                btnCancel.Text = "Cancel"
                btnOK.DialogResult = Windows.Forms.DialogResult.Yes
                btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
                btnSkip.DialogResult = Windows.Forms.DialogResult.Retry
        End Select

        'Configure the default button
        Select Case DefaultButton
            Case MyMsgBoxButtonDefault.Button1
                AcceptButton = btnOK
                btnOK.Appearance.ImageBackground = My.Resources.btnBG_Active
            Case MyMsgBoxButtonDefault.Button2
                AcceptButton = btnCancel
                btnCancel.Appearance.ImageBackground = My.Resources.btnBG_Active
            Case MyMsgBoxButtonDefault.Button3
                AcceptButton = btnSkip
                btnSkip.Appearance.ImageBackground = My.Resources.btnBG_Active
            Case MyMsgBoxButtonDefault.None
                AcceptButton = Nothing
        End Select

        ' This sets the window's own caption, which is separate from the in-form title label set
        ' above.
        Me.Text = Title & " - AudioBot"

    End Sub

    ''' <summary>
    ''' Mouse position in Panel1 coordinates where the drag grabbed the panel, used by
    ''' Panel1_MouseMove to keep that point under the cursor.
    ''' </summary>
    Dim mPrevPos As Point

    ''' <summary>
    ''' For example, a press at (100,50) leaves mPrevPos at (100,50). A move to (110,53) gives mSize
    ''' (10,3), and the form shifts by 10 right and 3 down. mPrevPos is then set to (110,53) minus
    ''' (10,3), back to (100,50). Because the panel moves with the form, the grab point keeps its
    ''' place under the cursor.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Dim mSize As Size
        mSize = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Me.Opacity = 0.5
            Me.Location += mSize
            mPrevPos = e.Location - (mSize)
        Else
            ' With no left button held, mPrevPos follows the pointer, so a later drag starts from
            ' the exact point where the press happened.
            mPrevPos = e.Location
        End If
    End Sub

    ''' <summary>
    ''' Ends the drag's half-transparent look set in Panel1_MouseMove.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Me.Opacity = 1
    End Sub

    ''' <summary>
    ''' Each time the form is activated, keyboard focus goes to the button ConfigureMsgBox made the
    ''' AcceptButton.
    ''' </summary>
    Private Sub MyMsgBox_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim button As Infragistics.Win.Misc.UltraButton = DirectCast(Me.AcceptButton, Infragistics.Win.Misc.UltraButton)
        button.Focus()
    End Sub

End Class
