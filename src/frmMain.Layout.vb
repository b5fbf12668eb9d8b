' Supports the layout of a four-step wizard for renaming and organizing music files. It supplies
' each step's title and description text and picks a background image from a user setting. It
' blocks characters not allowed in file or path names from two format combo boxes, and adds new
' text to their lists when focus leaves. Each step has an outer panel (pnlStep1 to pnlStep4)
' holding an inner content panel. When the outer panel is too small, its Resize handler undocks
' the inner panel and sizes scroll bars, and the matching Scroll handlers slide the inner panel by
' zero or negative offsets. Every Resize handler reads and writes the shared StartSz form size to
' work out how much the form has grown.
Imports System.ComponentModel
Imports System.IO
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinToolTip

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Privates "

    'size value to help the screen look better scrolling and resizing:

#End Region

#Region " Controls "

#End Region

#Region "Push Buttons"

    ''' <summary>
    ''' Plain pair of strings returned by GetStepInformation, giving the heading and help text shown
    ''' for one wizard step.
    ''' </summary>
    Private Structure StepInformation
        Dim Title As String
        Dim Description As String
    End Structure

    ''' <summary>
    ''' StepNum has no declared type, so it arrives as Object and Select Case compares it
    ''' numerically against 1 to 4.
    ''' </summary>
    Private Function GetStepInformation(ByVal StepNum) As StepInformation
        'This function will return the Title and Description for the
        'step currently beeing achived
        Dim info As New StepInformation
        ' Any value outside 1 to 4 matches no case, so the returned structure keeps both fields as
        ' Nothing.
        Select Case StepNum
            Case 1
                info.Title = "File Name Format and Folders"
                info.Description = "Set information defining how you want your music files named and if you want to sort the files into folders."
            Case 2
                ' The doubled ampersand displays as a single '&' in a control that treats '&' as a
                ' mnemonic prefix.
                info.Title = "Select Files to Rename && Organize"
                info.Description = "Add files and folders to be organized and renamed."
            Case 3
                info.Title = "Review and Begin Organizing"
                info.Description = "Review the proposed changes below and then click 'Start' to begin organizing."
            Case 4
                info.Title = "Renaming and Organizing Progress"
                info.Description = "In progress..."
        End Select
        ' A new StepInformation is built on every call, so callers can change the result without
        ' affecting later calls.
        Return info
    End Function

#End Region

#Region "Events"

    'Changing the background
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' OnPaint and OnPaintBackground both have empty bodies and do not call the base Form
    ''' implementations, so the default background fill and the Paint event are not raised through
    ''' them.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    ''' <summary>
    ''' Maps the BGImage string setting to an embedded resource image; the names are matched exactly
    ''' as written.
    ''' </summary>
    Private Function GetPrefferedImage() As Image
        Select Case My.Settings.BGImage
            Case "Flourish"
                Return My.Resources.BGFlourish
            Case "FloralGrunge"
                Return My.Resources.BGFloralGrunge
            Case "TribalFlames"
                Return My.Resources.BGTribalFlame
            Case "Lotus"
                Return My.Resources.BGLotus
            ' An empty, misspelled or unknown setting value falls back to the Flourish image, so
            ' the function always returns a resource.
            Case Else
                Return My.Resources.BGFlourish
        End Select
    End Function

    ''' <summary>
    ''' Filters each typed character before it reaches the file-name format box and shows an error
    ''' tooltip for a rejected character.
    ''' </summary>
    Private Sub ddFileFormat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddFileFormat.KeyPress
        ' Chr(34) is the double quote. This list includes the backslash, unlike the folder-format
        ' list, because a file name may not contain a path separator.
        Dim illegalChars() As String = {"\", "/", ":", "*", "?", "<", ">", "|", Chr(34)}

        ' Hides any earlier warning first, so the tooltip only stays up after the keystroke that
        ' caused it.
        ttm1.HideToolTip()

        ' KeyChar is turned into a one-character string so it can be compared with the string
        ' array entries.
        If illegalChars.Contains(e.KeyChar.ToString) Then
            e.Handled = True
            Dim toolTipInfo As New UltraToolTipInfo("The '" & e.KeyChar.ToString & "' character is not valid for file names", Infragistics.Win.ToolTipImage.Error, Nothing, Infragistics.Win.DefaultableBoolean.True)
            ttm1.SetUltraToolTip(Me.ddFileFormat, toolTipInfo)
            ' The control's location is converted to screen coordinates through its parent, then
            ' raised by the control's height, so the tooltip appears just above the box rather
            ' than over the text being typed.
            ttm1.ShowToolTip(Me.ddFileFormat, New System.Drawing.Point(Me.ddFileFormat.Parent.PointToScreen(ddFileFormat.Location).X, Me.ddFileFormat.Parent.PointToScreen(ddFileFormat.Location).Y - Me.ddFileFormat.Height))
        End If

    End Sub

    ''' <summary>
    ''' When focus leaves, the typed format becomes a new list entry, unless it is blank or already
    ''' listed, so the list never gains duplicate or empty items.
    ''' </summary>
    Private Sub ddFileFormat_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddFileFormat.Leave
        'Checking the ddComboBox to see if the text in the box is already in the list, if not then add it to the list
        If Me.ddFileFormat.Text.Trim = "" Then Exit Sub

        Dim vl As Infragistics.Win.ValueListItem
        For Each vl In Me.ddFileFormat.Items

            ' Both sides are trimmed, so an entry that differs only by leading or trailing spaces
            ' counts as already present.
            If vl.DisplayText.Trim = Me.ddFileFormat.Text.Trim Then
                Exit Sub
            End If

        Next
        ' The trimmed text is stored, matching the trimmed form used in the comparison above.
        Me.ddFileFormat.Items.Add(Me.ddFileFormat.Text.Trim)

    End Sub

    ''' <summary>
    ''' Works like the file-format filter but for the folder-format box.
    ''' </summary>
    Private Sub ddDirFormat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddDirFormat.KeyPress
        ' The backslash is left out here, so users can type folder separators to describe nested
        ' directories.
        Dim illegalChars() As String = {"/", ":", "*", "?", "<", ">", "|", Chr(34).ToString}

        ttm1.HideToolTip()

        If illegalChars.Contains(e.KeyChar.ToString) Then
            e.Handled = True
            Dim toolTipInfo As New UltraToolTipInfo("The '" & e.KeyChar.ToString & "' character is not valid for path names", Infragistics.Win.ToolTipImage.Error, Nothing, Infragistics.Win.DefaultableBoolean.True)
            ttm1.SetUltraToolTip(Me.ddDirFormat, toolTipInfo)
            ttm1.ShowToolTip(Me.ddDirFormat, New System.Drawing.Point(Me.ddDirFormat.Parent.PointToScreen(ddDirFormat.Location).X, Me.ddDirFormat.Parent.PointToScreen(ddDirFormat.Location).Y - Me.ddDirFormat.Height))
        End If
    End Sub

    ''' <summary>
    ''' Same add-if-new logic as the file-format Leave handler, applied to the folder-format box.
    ''' </summary>
    Private Sub ddDirFormat_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddDirFormat.Leave
        'Checking the ddComboBox to see if the text in the box is already in the list, if not then add it to the list
        If Me.ddDirFormat.Text.Trim = "" Then Exit Sub
        Dim vl As Infragistics.Win.ValueListItem
        For Each vl In Me.ddDirFormat.Items

            If vl.DisplayText.Trim = Me.ddDirFormat.Text.Trim Then
                Exit Sub
            End If

        Next
        Me.ddDirFormat.Items.Add(Me.ddDirFormat.Text.Trim)

    End Sub
    ''' <summary>
    ''' Sorting into folders controls two things at once: whether Panel10's folder settings can be
    ''' edited, and whether the grid shows the proposed folder for each file.
    ''' </summary>
    Private Sub chkSortFiles_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSortFiles.CheckedChanged
        Me.Panel10.Enabled = Me.chkSortFiles.Checked

        ' Band 0 is the grid's top-level row set; the NewDirectoryLocation column is shown only
        ' while sorting is on.
        Me.grdFiles.DisplayLayout.Bands(0).Columns("NewDirectoryLocation").Hidden = Not Me.chkSortFiles.Checked

    End Sub

#Region "Live Resizing"
    ''' <summary>
    ''' Moves the inner step-1 panel opposite to the scroll movement. Scrolling down from 0 to 10
    ''' gives an offset of 0 - 10 = -10, so Panel3 moves from Y 0 to Y -10 and reveals content lower
    ''' down.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll

        ' The panel's top may never go above zero (it must stay at or above the container's top
        ' edge). For example, at Y 0, scrolling from 3 back to 0 would give 3, which fails this
        ' test.
        If Panel3.Location.Y + (e.OldValue - e.NewValue) < 1 Then
            Panel3.Location = New Point(Panel3.Location.X, Panel3.Location.Y + (e.OldValue - e.NewValue))
        Else
            ' When the move would push the panel past its top edge, the scroll bar is snapped to 0
            ' instead of moving the panel.
            e.NewValue = 0
        End If


    End Sub

    ''' <summary>
    ''' Horizontal counterpart of VScrollBar1_Scroll: X is shifted by OldValue - NewValue and kept
    ''' at 0 or below.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll


        If Panel3.Location.X + (e.OldValue - e.NewValue) < 1 Then
            Panel3.Location = New Point(Panel3.Location.X + (e.OldValue - e.NewValue), Panel3.Location.Y)
        Else
            e.NewValue = 0
        End If


    End Sub

    ''' <summary>
    ''' Decides whether step 1's content panel can fill the visible area or needs scroll bars, then
    ''' sizes the bars and keeps the current scroll position sensible as the form grows.
    ''' </summary>
    Private Sub pnlStep1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlStep1.Resize
        ' Scrolling is needed only when the outer panel is narrower or shorter than Panel3 in at
        ' least one direction.
        If pnlStep1.Width >= Panel3.Width _
                AndAlso pnlStep1.Height >= Panel3.Height Then
            'no need for scrolling
            Panel3.Location = New Point(0, 0)
            ' Docking to Fill makes Panel3 follow the outer panel's size again, and the bars are
            ' zeroed so a later scroll starts from the top-left.
            Panel3.Dock = DockStyle.Fill
            VScrollBar1.Value = 0
            HScrollBar1.Value = 0
            Me.VScrollBar1.Visible = False
            Me.HScrollBar1.Visible = False
        Else
            ' The 2-pixel margin shows the bar a little before the content is actually clipped.
            If pnlStep1.Height < Panel3.Height + 2 Then

                ' Returning to the minimum height gives the scroll range a fixed content size.
                ' Undocking is needed so the panel can sit at a negative Y.
                Panel3.Height = Panel3.MinimumSize.Height
                Panel3.Dock = DockStyle.None

                Me.VScrollBar1.Visible = True
                ' This reduces to pnlStep1.Height + 2. For example, a 600-pixel minimum height in
                ' a 400-pixel outer panel gives LargeChange 402 and Maximum 602. The reachable
                ' value is then 602 - 402 + 1 = 201, roughly the 200 hidden pixels.
                Me.VScrollBar1.LargeChange = (Panel3.Height + 2) - (Panel3.Height - pnlStep1.Height)
                Me.VScrollBar1.Maximum = Panel3.Height + 2
            Else
                Me.VScrollBar1.Visible = False
            End If
            If Me.VScrollBar1.Visible = True Then
                'the vertical scrollbar is visible or was just made to be visible:


                If Panel3.Location.Y < 0 Then 'ensure we are scrolling within bounds:
                    ' i is how much the form's height has changed since StartSz was last saved. It
                    ' is positive when the form grew.
                    Dim i As Integer = Me.Size.Height - StartSz.Height
                    Try
                        ' If Value - i falls outside the bar's Minimum to Maximum range, the
                        ' setter throws and the catch leaves the value unchanged.
                        Me.VScrollBar1.Value = Me.VScrollBar1.Value - i
                    Catch snap As Exception
                    End Try
                    'set the location:
                    If StartSz.Height < Me.Height Then
                        'The form has gotten longer
                        Panel3.Location = New Point(Panel3.Location.X, IIf(Panel3.Location.Y + i <= 0, Panel3.Location.Y + i, 0))
                    End If

                End If
            End If

            ' Same width logic as the height branch above, using the form's width and the
            ' horizontal bar.
            If pnlStep1.Width < Panel3.Width + 2 Then

                Panel3.Width = Panel3.MinimumSize.Width
                Panel3.Dock = DockStyle.None

                Me.HScrollBar1.Visible = True
                ' This reduces to pnlStep1.Width + 2, so one large step covers about one visible
                ' width.
                Me.HScrollBar1.LargeChange = (Panel3.Width + 2) - (Panel3.Width - pnlStep1.Width)
                Me.HScrollBar1.Maximum = Panel3.Width + 2

            Else
                Me.HScrollBar1.Visible = False
            End If
            If Me.HScrollBar1.Visible = True Then
                'the horizontal scroll bar is visible or was just made visible: 

                If Panel3.Location.X < 0 Then
                    ' i is the form's width growth since the last saved StartSz, which is shared
                    ' with the height branch and the other steps' handlers.
                    Dim i As Integer = Me.Size.Width - StartSz.Width
                    Try
                        ' An out-of-range result throws and is ignored, so the bar keeps its
                        ' previous value.
                        Me.HScrollBar1.Value = Me.HScrollBar1.Value - i
                    Catch snap As Exception
                    End Try

                    'set the location:
                    If StartSz.Width < Me.Width Then
                        'The form has gotten wider
                        Panel3.Location = New Point(IIf(Panel3.Location.X + i <= 0, Panel3.Location.X + i, 0), Panel3.Location.Y)
                    End If
                End If
            End If


            ' StartSz is saved only in this scrolling branch, so the next resize measures growth
            ' from this size. The other steps' Resize handlers also overwrite it.
            StartSz = Me.Size
        End If
    End Sub
#End Region
#End Region

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                                   Step 2 
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++


#Region "Live Resizing"

    ''' <summary>
    ''' Step-2 copy of the vertical scroll logic, moving Panel6 by OldValue - NewValue and never
    ''' letting its top rise above 0.
    ''' </summary>
    Private Sub VScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar2.Scroll

        If Panel6.Location.Y + (e.OldValue - e.NewValue) < 1 Then
            Panel6.Location = New Point(Panel6.Location.X, Panel6.Location.Y + (e.OldValue - e.NewValue))
        Else
            e.NewValue = 0
        End If


    End Sub

    ''' <summary>
    ''' Step-2 horizontal scroll: Panel6's X is shifted by OldValue - NewValue and the bar is reset
    ''' to 0 if X would become positive.
    ''' </summary>
    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        If Panel6.Location.X + (e.OldValue - e.NewValue) < 1 Then
            Panel6.Location = New Point(Panel6.Location.X + (e.OldValue - e.NewValue), Panel6.Location.Y)
        Else
            e.NewValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Same fill-or-scroll layout as pnlStep1_Resize, applied to pnlStep2, Panel6 and the second
    ''' pair of scroll bars, and sharing StartSz with the other steps.
    ''' </summary>
    Private Sub pnlStep2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlStep2.Resize
        If pnlStep2.Width >= Panel6.Width AndAlso pnlStep2.Height >= Panel6.Height Then
            'no need for scrolling
            Panel6.Location = New Point(0, 0)
            Panel6.Dock = DockStyle.Fill
            VScrollBar2.Value = 0
            HScrollBar2.Value = 0
            Me.VScrollBar2.Visible = False
            Me.HScrollBar2.Visible = False
        Else
            If pnlStep2.Height < Panel6.Height + 2 Then

                Panel6.Height = Panel6.MinimumSize.Height
                Panel6.Dock = DockStyle.None

                Me.VScrollBar2.Visible = True
                ' As in step 1, this equals pnlStep2.Height + 2, and Maximum is the content height
                ' plus the 2-pixel margin.
                Me.VScrollBar2.LargeChange = (Panel6.Height + 2) - (Panel6.Height - pnlStep2.Height)
                Me.VScrollBar2.Maximum = Panel6.Height + 2
            Else
                Me.VScrollBar2.Visible = False
            End If
            If Me.VScrollBar2.Visible = True Then
                'the vertical scrollbar is visible or was just made to be visible:


                If Panel6.Location.Y < 0 Then 'ensure we are scrolling within bounds:
                    ' Because StartSz may have been last saved by another step's handler, this
                    ' change is measured against that size.
                    Dim i As Integer = Me.Size.Height - StartSz.Height
                    Try
                        Me.VScrollBar2.Value = Me.VScrollBar2.Value - i
                    Catch snap As Exception
                    End Try
                    'set the location:
                    If StartSz.Height < Me.Height Then
                        'The form has gotten longer
                        Panel6.Location = New Point(Panel6.Location.X, IIf(Panel6.Location.Y + i <= 0, Panel6.Location.Y + i, 0))
                    End If

                End If
            End If

            If pnlStep2.Width < Panel6.Width + 2 Then

                Panel6.Width = Panel6.MinimumSize.Width
                Panel6.Dock = DockStyle.None

                Me.HScrollBar2.Visible = True
                ' This equals pnlStep2.Width + 2, giving a horizontal range that matches the
                ' hidden width.
                Me.HScrollBar2.LargeChange = (Panel6.Width + 2) - (Panel6.Width - pnlStep2.Width)
                Me.HScrollBar2.Maximum = Panel6.Width + 2

            Else
                Me.HScrollBar2.Visible = False
            End If
            If Me.HScrollBar2.Visible = True Then
                'the horizontal scroll bar is visible or was just made visible: 

                If Panel6.Location.X < 0 Then
                    Dim i As Integer = Me.Size.Width - StartSz.Width
                    Try
                        Me.HScrollBar2.Value = Me.HScrollBar2.Value - i
                    Catch snap As Exception
                    End Try

                    'set the location:
                    If StartSz.Width < Me.Width Then
                        'The form has gotten wider
                        Panel6.Location = New Point(IIf(Panel6.Location.X + i <= 0, Panel6.Location.X + i, 0), Panel6.Location.Y)
                    End If
                End If
            End If


            ' Saves the form size for the next resize pass of any step.
            StartSz = Me.Size
        End If
    End Sub
#End Region

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                                   Step 3 
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
#Region "Live Resizing"

    ''' <summary>
    ''' Step-3 vertical scrolling of Panel8. It keeps Y at 0 or below and snaps the bar to 0 when
    ''' the user scrolls past the top.
    ''' </summary>
    Private Sub VScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar3.Scroll

        If Panel8.Location.Y + (e.OldValue - e.NewValue) < 1 Then
            Panel8.Location = New Point(Panel8.Location.X, Panel8.Location.Y + (e.OldValue - e.NewValue))
        Else
            e.NewValue = 0
        End If


    End Sub

    ''' <summary>
    ''' Step-3 horizontal scrolling of Panel8, using the same offset and snap-to-0 rule as the other
    ''' steps.
    ''' </summary>
    Private Sub HScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        If Panel8.Location.X + (e.OldValue - e.NewValue) < 1 Then
            Panel8.Location = New Point(Panel8.Location.X + (e.OldValue - e.NewValue), Panel8.Location.Y)
        Else
            e.NewValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Fill-or-scroll layout for step 3 (pnlStep3 around Panel8), following the same steps and
    ''' 2-pixel margin as step 1.
    ''' </summary>
    Private Sub pnlStep3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlStep3.Resize
        If pnlStep3.Width >= Panel8.Width AndAlso pnlStep3.Height >= Panel8.Height Then
            'no need for scrolling
            Panel8.Location = New Point(0, 0)
            Panel8.Dock = DockStyle.Fill
            VScrollBar3.Value = 0
            HScrollBar3.Value = 0
            Me.VScrollBar3.Visible = False
            Me.HScrollBar3.Visible = False
        Else
            If pnlStep3.Height < Panel8.Height + 2 Then

                Panel8.Height = Panel8.MinimumSize.Height
                Panel8.Dock = DockStyle.None

                Me.VScrollBar3.Visible = True
                ' This reduces to pnlStep3.Height + 2. Together with Maximum it allows scrolling
                ' through the part of Panel8's minimum height that is hidden.
                Me.VScrollBar3.LargeChange = (Panel8.Height + 2) - (Panel8.Height - pnlStep3.Height)
                Me.VScrollBar3.Maximum = Panel8.Height + 2
            Else
                Me.VScrollBar3.Visible = False
            End If
            If Me.VScrollBar3.Visible = True Then
                'the vertical scrollbar is visible or was just made to be visible:


                If Panel8.Location.Y < 0 Then 'ensure we are scrolling within bounds:
                    Dim i As Integer = Me.Size.Height - StartSz.Height
                    Try
                        ' An out-of-range Value throws and is swallowed, leaving the scroll bar
                        ' where it was.
                        Me.VScrollBar3.Value = Me.VScrollBar3.Value - i
                    Catch snap As Exception
                    End Try
                    'set the location:
                    If StartSz.Height < Me.Height Then
                        'The form has gotten longer
                        Panel8.Location = New Point(Panel8.Location.X, IIf(Panel8.Location.Y + i <= 0, Panel8.Location.Y + i, 0))
                    End If

                End If
            End If

            If pnlStep3.Width < Panel8.Width + 2 Then

                Panel8.Width = Panel8.MinimumSize.Width
                Panel8.Dock = DockStyle.None

                Me.HScrollBar3.Visible = True
                Me.HScrollBar3.LargeChange = (Panel8.Width + 2) - (Panel8.Width - pnlStep3.Width)
                Me.HScrollBar3.Maximum = Panel8.Width + 2

            Else
                Me.HScrollBar3.Visible = False
            End If
            If Me.HScrollBar3.Visible = True Then
                'the horizontal scroll bar is visible or was just made visible: 

                If Panel8.Location.X < 0 Then
                    Dim i As Integer = Me.Size.Width - StartSz.Width
                    Try
                        Me.HScrollBar3.Value = Me.HScrollBar3.Value - i
                    Catch snap As Exception
                    End Try

                    'set the location:
                    If StartSz.Width < Me.Width Then
                        'The form has gotten wider
                        Panel8.Location = New Point(IIf(Panel8.Location.X + i <= 0, Panel8.Location.X + i, 0), Panel8.Location.Y)
                    End If
                End If
            End If


            ' The shared StartSz is updated here as well, so the last handler to run sets the
            ' baseline for the next size change.
            StartSz = Me.Size
        End If
    End Sub
#End Region

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                                   Step 4 
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

#Region "Live Resizing"
    ''' <summary>
    ''' Step-4 vertical scrolling of Panel9, keeping Y at 0 or below.
    ''' </summary>
    Private Sub VScrollBar4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar4.Scroll

        If Panel9.Location.Y + (e.OldValue - e.NewValue) < 1 Then
            Panel9.Location = New Point(Panel9.Location.X, Panel9.Location.Y + (e.OldValue - e.NewValue))
        Else
            e.NewValue = 0
        End If


    End Sub

    ''' <summary>
    ''' Step-4 horizontal scrolling of Panel9, with the same offset and reset rule.
    ''' </summary>
    Private Sub HScrollBar4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar4.Scroll
        If Panel9.Location.X + (e.OldValue - e.NewValue) < 1 Then
            Panel9.Location = New Point(Panel9.Location.X + (e.OldValue - e.NewValue), Panel9.Location.Y)
        Else
            e.NewValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Fill-or-scroll layout for step 4 (pnlStep4 around Panel9), the same as the earlier steps.
    ''' </summary>
    Private Sub pnlStep4_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlStep4.Resize
        If pnlStep4.Width >= Panel9.Width AndAlso pnlStep4.Height >= Panel9.Height Then
            'no need for scrolling
            Panel9.Location = New Point(0, 0)
            Panel9.Dock = DockStyle.Fill
            VScrollBar4.Value = 0
            HScrollBar4.Value = 0
            Me.VScrollBar4.Visible = False
            Me.HScrollBar4.Visible = False
        Else
            If pnlStep4.Height < Panel9.Height + 2 Then

                Panel9.Height = Panel9.MinimumSize.Height
                Panel9.Dock = DockStyle.None

                Me.VScrollBar4.Visible = True
                ' This reduces to pnlStep4.Height + 2, the same sizing rule as the other steps.
                Me.VScrollBar4.LargeChange = (Panel9.Height + 2) - (Panel9.Height - pnlStep4.Height)
                Me.VScrollBar4.Maximum = Panel9.Height + 2
            Else
                Me.VScrollBar4.Visible = False
            End If
            If Me.VScrollBar4.Visible = True Then
                'the vertical scrollbar is visible or was just made to be visible:


                If Panel9.Location.Y < 0 Then 'ensure we are scrolling within bounds:
                    Dim i As Integer = Me.Size.Height - StartSz.Height
                    Try
                        Me.VScrollBar4.Value = Me.VScrollBar4.Value - i
                    Catch snap As Exception
                    End Try
                    'set the location:
                    If StartSz.Height < Me.Height Then
                        'The form has gotten longer
                        Panel9.Location = New Point(Panel9.Location.X, IIf(Panel9.Location.Y + i <= 0, Panel9.Location.Y + i, 0))
                    End If

                End If
            End If

            If pnlStep4.Width < Panel9.Width + 2 Then

                Panel9.Width = Panel9.MinimumSize.Width
                Panel9.Dock = DockStyle.None

                Me.HScrollBar4.Visible = True
                Me.HScrollBar4.LargeChange = (Panel9.Width + 2) - (Panel9.Width - pnlStep4.Width)
                Me.HScrollBar4.Maximum = Panel9.Width + 2

            Else
                Me.HScrollBar4.Visible = False
            End If
            If Me.HScrollBar4.Visible = True Then
                'the horizontal scroll bar is visible or was just made visible: 

                If Panel9.Location.X < 0 Then
                    Dim i As Integer = Me.Size.Width - StartSz.Width
                    Try
                        Me.HScrollBar4.Value = Me.HScrollBar4.Value - i
                    Catch snap As Exception
                    End Try

                    'set the location:
                    If StartSz.Width < Me.Width Then
                        'The form has gotten wider
                        Panel9.Location = New Point(IIf(Panel9.Location.X + i <= 0, Panel9.Location.X + i, 0), Panel9.Location.Y)
                    End If
                End If
            End If


            ' Records the form size for the next resize of any step.
            StartSz = Me.Size
        End If
    End Sub
#End Region

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                                   Step 5 (Unregistered)
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

#Region "Live Resizing"
    ''' <summary>
    ''' Step-5 vertical scrolling of Panel11. Only Scroll handlers exist here for this step, so the
    ''' bars' range and visibility are set elsewhere.
    ''' </summary>
    Private Sub VScrollBar5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollbar5.Scroll

        If Panel11.Location.Y + (e.OldValue - e.NewValue) < 1 Then
            Panel11.Location = New Point(Panel11.Location.X, Panel11.Location.Y + (e.OldValue - e.NewValue))
        Else
            e.NewValue = 0
        End If


    End Sub

    ''' <summary>
    ''' Step-5 horizontal scrolling of Panel11, with the same rule: X stays at 0 or below, otherwise
    ''' the bar resets to 0.
    ''' </summary>
    Private Sub HScrollBar5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollbar5.Scroll
        If Panel11.Location.X + (e.OldValue - e.NewValue) < 1 Then
            Panel11.Location = New Point(Panel11.Location.X + (e.OldValue - e.NewValue), Panel11.Location.Y)
        Else
            e.NewValue = 0
        End If
    End Sub
#End Region

End Class
