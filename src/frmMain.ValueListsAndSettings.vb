' Adds several pieces to the main wizard form. It fills the grid's Artists, Albums and Genres
' drop-down lists from the loaded file rows, opens the About dialog, and saves the background
' choice. It also shows a Settings panel that takes over the step header and navigation buttons
' while it is open. btnSettings_Click and btnOK_Click work as a pair: the first disables Next,
' Back and Cancel, and the second rebuilds the header from CurrentStep and re-enables buttons
' according to IsComplete. HideTabHeaders is a creation filter that stops tab header elements from
' being built.
Imports System.Media
Imports System.Drawing.BufferedGraphicsManager
Imports System.Environment
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTabs
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports System.Windows.Forms
Imports System.ComponentModel


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Gets all Artists, Albums and Genres and puts them in the Value Lists.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetValueList()
        ' All three lists are emptied first so a rebuild reflects only the rows now in dsFiles and
        ' drops values that are no longer present.
        grdFiles.DisplayLayout.ValueLists("Artists").ValueListItems.Clear()
        grdFiles.DisplayLayout.ValueLists("Albums").ValueListItems.Clear()
        grdFiles.DisplayLayout.ValueLists("Genres").ValueListItems.Clear()
        Dim row As Infragistics.Win.UltraWinDataSource.UltraDataRow
        For Each row In dsFiles.Rows
            ' Each column has its own Try, and exceptions are discarded, so a failure costs only
            ' that column's item for this row; the other columns and later rows still load. Values
            ' equal to "!" are never added.
            Try
                If Not row("Artist") = "!" Then
                    ' FindStringExact returns -1 only when the text is not yet listed, so each
                    ' distinct value appears once however many files share it.
                    If grdFiles.DisplayLayout.ValueLists("Artists").FindStringExact(row("Artist")) = -1 Then
                        ' The raw value becomes the item's data value and its string form the
                        ' displayed text.
                        grdFiles.DisplayLayout.ValueLists("Artists").ValueListItems.Add(row("Artist"), CStr(row("Artist")))
                    End If
                End If
            Catch ex As Exception
            End Try
            Try
                If Not row("Album") = "!" Then
                    If grdFiles.DisplayLayout.ValueLists("Albums").FindStringExact(row("Album")) = -1 Then
                        grdFiles.DisplayLayout.ValueLists("Albums").ValueListItems.Add(row("Album"), CStr(row("Album")))
                    End If
                End If
            Catch ex As Exception
            End Try
            Try
                If Not row("Genre") = "!" Then
                    If grdFiles.DisplayLayout.ValueLists("Genres").FindStringExact(row("Genre")) = -1 Then
                        grdFiles.DisplayLayout.ValueLists("Genres").ValueListItems.Add(row("Genre"), CStr(row("Genre")))
                    End If
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Shows the About screen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim aboutForm As New frmAbout
        ' Shown modally, so the main form waits until the About dialog closes.
        aboutForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Changes the background image based on the selected option.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub radBGs_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radBGs.ValueChanged
        ' The guard stops value changes that fire before the form has loaded from overwriting the
        ' saved background choice.
        If IsLoaded Then
            My.Settings.BGImage = radBGs.CheckedItem.DataValue
            Panel1.BackgroundImage = GetPrefferedImage()
        End If
    End Sub

    ''' <summary>
    ''' Shows the Settings panel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        ' Navigation is disabled while the panel is open so the wizard step can't change behind
        ' it; btnOK_Click restores the buttons.
        btnNext.Enabled = False
        btnCancel.Enabled = False
        btnBack.Enabled = False
        lblStepTitle.Text = "Settings"
        lblStepDescription.Text = "Select a background style to use for AudioBot."
        ' Preloads the radio group with the saved choice so the panel opens showing the current
        ' background.
        radBGs.Value = My.Settings.BGImage
        pnlSettings.BringToFront()
        pnlSettings.Visible = True
    End Sub

    ''' <summary>
    ''' Closes the Settings panel
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Restore the titleheader
        Dim info As StepInformation = GetStepInformation(CurrentStep)
        lblStepTitle.Text = info.Title
        lblStepDescription.Text = info.Description
        pnlSettings.Visible = False
        ' Once the wizard is complete, only Cancel comes back; Next and Back stay disabled.
        If Not IsComplete Then
            btnNext.Enabled = True
            btnBack.Enabled = True
            btnCancel.Enabled = True
        Else
            btnCancel.Enabled = True
        End If
    End Sub

    Private Sub Panel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint, Panel2.Paint, Panel3.Paint, Panel4.Paint, Panel5.Paint, Panel6.Paint, Panel8.Paint, Panel9.Paint, Panel10.Paint, Panel11.Paint, pnlStep1.Paint, pnlStep2.Paint, pnlStep3.Paint, pnlStep4.Paint

    End Sub
End Class

''' <summary>
''' Prevents the tabs from being visible.
''' </summary>
''' <remarks></remarks>
Public Class HideTabHeaders
    Implements Infragistics.Win.IUIElementCreationFilter

    ''' <summary>
    ''' Nothing is adjusted after children are created; all the work happens in
    ''' BeforeCreateChildElements.
    ''' </summary>
    Public Sub AfterCreateChildElements(ByVal parent As Infragistics.Win.UIElement) Implements Infragistics.Win.IUIElementCreationFilter.AfterCreateChildElements
        Return
    End Sub

    ''' <summary>
    ''' Returning True tells the control that this element's children are already handled, so a tab
    ''' header area gets none and its tabs are never drawn; every other element returns False and is
    ''' built as usual.
    ''' </summary>
    Public Function BeforeCreateChildElements(ByVal parent As Infragistics.Win.UIElement) As Boolean Implements Infragistics.Win.IUIElementCreationFilter.BeforeCreateChildElements
        If TypeOf parent Is Infragistics.Win.UltraWinTabControl.TabHeaderAreaUIElement Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
