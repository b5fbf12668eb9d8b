' Stand-in for the Infragistics WinForms toolbars manager (popup menus of tools), which no package
' registry serves. Written from the calls that AudioBot makes, on top of System.Windows.Forms.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinToolbars

    Public Enum DockedPosition
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum ToolbarStyle
        [Default]
        Office2000
    End Enum

    Public Class SharedProps
        Public Property Caption As String
    End Class

    Public MustInherit Class ToolBase
        Protected Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property SharedPropsInternal As New SharedProps
        ''' <summary>The popup menu that holds this tool, or Nothing for a root tool.</summary>
        Public Property Owner As ToolBase
    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
            Tools = New ToolsCollection(Me)
        End Sub

        Public ReadOnly Property Tools As ToolsCollection
    End Class

    Public Class ToolsCollection
        Inherits List(Of ToolBase)

        Private ReadOnly owner As ToolBase

        Public Sub New(ByVal owner As ToolBase)
            Me.owner = owner
        End Sub

        Public Overloads Sub AddRange(ByVal tools() As ToolBase)
            For Each tool In tools
                tool.Owner = owner
                Add(tool)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As ToolBase
            Get
                Return Find(Function(tool) tool.Key = key)
            End Get
        End Property
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal tool As ToolBase)
            Me.Tool = tool
        End Sub

        Public ReadOnly Property Tool As ToolBase
    End Class

    Public Class ToolDropdownEventArgs
        Inherits EventArgs

        Public Sub New(ByVal tool As ToolBase)
            Me.Tool = tool
        End Sub

        Public ReadOnly Property Tool As ToolBase
    End Class

    Public Class MenuSettings
        Public Property Appearance As New Appearance
        Public Property HotTrackAppearance As New Appearance
        Public Property SideStripAppearance As New Appearance
        Public Property IsSideStripVisible As DefaultableBoolean
    End Class

    ''' <summary>Holds the tools; ShowPopup opens a popup tool's items as a context menu.</summary>
    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Public Event ToolClick As EventHandler(Of ToolClickEventArgs)
        Public Event AfterToolCloseup As EventHandler(Of ToolDropdownEventArgs)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Tools As New ToolsCollection(Nothing)
        Public Property Appearance As New Appearance
        Public ReadOnly Property MenuSettings As New MenuSettings
        Public Property DesignerFlags As Integer
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public Property ShowFullMenusDelay As Integer
        Public Property Style As ToolbarStyle
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub ShowPopup(ByVal popupKey As String, ByVal owner As Control, ByVal screenPoint As Point)
            Dim popup = CType(Tools(popupKey), PopupMenuTool)
            Dim menu As New ContextMenuStrip
            ' Every tool in the popup becomes a plain menu item, a nested popup included, so
            ' sub-menus never open as they do in Infragistics; a click on any item raises
            ' ToolClick with that tool.
            For Each tool In popup.Tools
                Dim clicked As ToolBase = tool
                Dim root As ToolBase = Tools(tool.Key)
                Dim caption As String = If(root IsNot Nothing AndAlso root.SharedPropsInternal.Caption IsNot Nothing, root.SharedPropsInternal.Caption, tool.Key)
                menu.Items.Add(caption, Nothing, Sub() RaiseEvent ToolClick(Me, New ToolClickEventArgs(clicked)))
            Next
            AddHandler menu.Closed, Sub() RaiseEvent AfterToolCloseup(Me, New ToolDropdownEventArgs(popup))
            menu.Show(owner, owner.PointToClient(screenPoint))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraToolbarsDockArea
        Inherits Control

        Public Property DockedPosition As DockedPosition
        Public Property ToolbarsManager As UltraToolbarsManager
    End Class

End Namespace
