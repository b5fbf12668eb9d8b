' Holds the designer-declared part of the main window: a Dispose override that releases the
' designer's component container, the WithEvents fields bound to the form's controls, and a few
' private state fields. The Imports lets the UltraWinEditors types be named unqualified in this
' part of the class. Because the control fields are WithEvents, assigning a control to one of them
' attaches any Handles-clause handlers to the new instance and detaches them from the old one.
Imports Infragistics.Win.UltraWinEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the container throws, so
        ' the form's own resources are still released.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not on
            ' the finalizer path, where managed objects may already be finalized; the Nothing
            ' check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend rather than Private lets other code in the same assembly reach these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlStep4 As System.Windows.Forms.Panel
    Friend WithEvents VScrollBar4 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents HScrollBar4 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents lblCurrentFile As System.Windows.Forms.Label
    Friend WithEvents lblFileCounter As System.Windows.Forms.Label
    Friend WithEvents ttm1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents tbm1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents txtTargetDir As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ttm2 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents ofd1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fbd1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnUpdate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnStop As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPause As Infragistics.Win.Misc.UltraButton
    Friend WithEvents pnlSettings As System.Windows.Forms.Panel
    Friend WithEvents VScrollbar5 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents HScrollbar5 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents radBGs As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblTrialInfo As System.Windows.Forms.Label
    Friend WithEvents lblTrialAdd As System.Windows.Forms.Label

#Region "Member Variables"
    Private val As ProductRegistration.Validator
    ''' <summary>
    ''' Size is a structure, so StartSz holds 0 by 0 until it is assigned.
    ''' </summary>
    Private StartSz As Size
    ''' <summary>
    ''' As Boolean fields, all three flags start False, so a new form begins not paused, not stopped
    ''' and not complete.
    ''' </summary>
    Private IsPaused, IsStopped, IsComplete As Boolean
    Private LogFilePath As String
    ''' <summary>
    ''' The files found by the last Add Folder. It starts as an empty list, so AddFolder can clear it
    ''' on its first use.
    ''' </summary>
    Private FilesToAdd As New List(Of String)
#End Region

End Class
