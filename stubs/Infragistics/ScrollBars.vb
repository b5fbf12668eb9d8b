' Stand-in for the Infragistics WinForms scroll bar, which no package registry serves. Written from
' the calls that AudioBot makes: a System.Windows.Forms scroll bar turned as ScrollBarInfo says.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinScrollBar

    ''' <summary>
    ''' Switching orientation builds a new .NET bar that keeps Maximum, LargeChange and SmallChange
    ''' but not Minimum or Value, which start again at the .NET defaults of 0; the Infragistics
    ''' scroll bar stays one control whose values survive an orientation change.
    ''' </summary>
    Public Enum ScrollBarViewStyle
        [Default]
        WindowsVista
        VisualStudio2005
    End Enum

    Public Enum ScrollBarArrowStyle
        [Default]
        ThemedColor
    End Enum

    Public Class ScrollBarLook
        Public Property Appearance As New Appearance
        Public Property ButtonAppearance As New Appearance
        Public Property ThumbAppearance As New Appearance
        Public Property TrackAppearance As New Appearance
        Public Property ScrollBarArrowStyle As ScrollBarArrowStyle
        Public Property ViewStyle As ScrollBarViewStyle
    End Class

    Public Class ScrollBarInfo
        Private ReadOnly owner As UltraScrollBar

        Friend Sub New(ByVal owner As UltraScrollBar)
            Me.owner = owner
        End Sub

        Public Property Enabled As Boolean
        Public Property ScrollBarLook As New ScrollBarLook
        Public Property SetFocusOnClick As Boolean
        Public Property ViewStyle As ScrollBarViewStyle

        Public Property Orientation As Orientation
            Get
                Return If(TypeOf owner.Bar Is VScrollBar, Orientation.Vertical, Orientation.Horizontal)
            End Get
            Set(ByVal value As Orientation)
                owner.SetOrientation(value)
            End Set
        End Property
    End Class

    ''' <summary>A horizontal scroll bar unless ScrollBarInfo.Orientation makes it vertical.</summary>
    Public Class UltraScrollBar
        Inherits Control
        Implements ISupportInitialize

        Friend Bar As ScrollBar

        Public Event Scroll As ScrollEventHandler

        Public Sub New()
            ScrollBarInfo = New ScrollBarInfo(Me)
            SetOrientation(Orientation.Horizontal)
        End Sub

        Friend Sub SetOrientation(ByVal orientation As Orientation)
            Dim old As ScrollBar = Bar
            Bar = If(orientation = Orientation.Vertical, CType(New VScrollBar, ScrollBar), New HScrollBar)
            Bar.Dock = DockStyle.Fill
            If old IsNot Nothing Then
                Bar.Maximum = old.Maximum
                Bar.LargeChange = old.LargeChange
                Bar.SmallChange = old.SmallChange
                Controls.Remove(old)
                old.Dispose()
            End If
            AddHandler Bar.Scroll, Sub(sender, e) RaiseEvent Scroll(Me, e)
            Controls.Add(Bar)
        End Sub

        Public ReadOnly Property ScrollBarInfo As ScrollBarInfo
        Public Property NonAutoSize As Size
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public Property Value As Integer
            Get
                Return Bar.Value
            End Get
            Set(ByVal value As Integer)
                Bar.Value = value
            End Set
        End Property

        Public Property Minimum As Integer
            Get
                Return Bar.Minimum
            End Get
            Set(ByVal value As Integer)
                Bar.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return Bar.Maximum
            End Get
            Set(ByVal value As Integer)
                Bar.Maximum = value
            End Set
        End Property

        Public Property SmallChange As Integer
            Get
                Return Bar.SmallChange
            End Get
            Set(ByVal value As Integer)
                Bar.SmallChange = value
            End Set
        End Property

        Public Property LargeChange As Integer
            Get
                Return Bar.LargeChange
            End Get
            Set(ByVal value As Integer)
                Bar.LargeChange = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
