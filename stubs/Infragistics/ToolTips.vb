' Stand-in for the Infragistics WinForms tooltip manager, which no package registry serves.
' Written from the calls that AudioBot makes, on top of System.Windows.Forms.ToolTip.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinToolTip

    Public Class UltraToolTipInfo
        Private _toolTipText As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal toolTipText As String, ByVal toolTipImage As ToolTipImage, ByVal toolTipTitle As String, ByVal enabled As DefaultableBoolean)
            _toolTipText = toolTipText
            Me.ToolTipImage = toolTipImage
            Me.ToolTipTitle = toolTipTitle
            Me.Enabled = enabled
        End Sub

        Friend Manager As UltraToolTipManager
        Friend Control As Control

        Public Property ToolTipImage As ToolTipImage
        Public Property ToolTipTitle As String
        Public Property Enabled As DefaultableBoolean

        Public Property ToolTipText As String
            Get
                Return _toolTipText
            End Get
            Set(ByVal value As String)
                _toolTipText = value
                If Manager IsNot Nothing Then Manager.SetUltraToolTip(Control, Me)
            End Set
        End Property
    End Class

    ''' <summary>Shows each control's UltraToolTipInfo when the mouse rests on it, or at once on ShowToolTip.</summary>
    Public Class UltraToolTipManager
        Inherits Component

        Private ReadOnly tip As New ToolTip
        Private ReadOnly infos As New Dictionary(Of Control, UltraToolTipInfo)
        Private shownOn As Control

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Appearance As New Appearance
        Public Property ToolTipTitleAppearance As New Appearance
        Public Property ContainingControl As ContainerControl
        Public Property DisplayStyle As ToolTipDisplayStyle
        Public Property ToolTipImage As ToolTipImage

        Public Property InitialDelay As Integer
            Get
                Return tip.InitialDelay
            End Get
            Set(ByVal value As Integer)
                tip.InitialDelay = value
            End Set
        End Property

        Public Sub SetUltraToolTip(ByVal control As Control, ByVal info As UltraToolTipInfo)
            info.Manager = Me
            info.Control = control
            infos(control) = info
            ' Hover tips set here carry only the text, and a title or error icon appears only
            ' through ShowToolTip, whereas the Infragistics manager shows the title and image on
            ' hover as well.
            tip.SetToolTip(control, If(info.Enabled = DefaultableBoolean.False, Nothing, info.ToolTipText))
        End Sub

        Public Function GetUltraToolTip(ByVal control As Control) As UltraToolTipInfo
            If Not infos.ContainsKey(control) Then SetUltraToolTip(control, New UltraToolTipInfo())
            Return infos(control)
        End Function

        Public Sub ShowToolTip(ByVal control As Control, ByVal screenPoint As Point)
            HideToolTip()
            shownOn = control
            Dim info As UltraToolTipInfo = GetUltraToolTip(control)
            tip.ToolTipTitle = If(info.ToolTipImage = Infragistics.Win.ToolTipImage.Error, "Error", info.ToolTipTitle)
            tip.ToolTipIcon = If(info.ToolTipImage = Infragistics.Win.ToolTipImage.Error, ToolTipIcon.Error, ToolTipIcon.None)
            tip.Show(info.ToolTipText, control, control.PointToClient(screenPoint), 5000)
        End Sub

        Public Sub HideToolTip()
            If shownOn Is Nothing Then Return
            tip.Hide(shownOn)
            tip.ToolTipTitle = ""
            tip.ToolTipIcon = ToolTipIcon.None
            shownOn = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
