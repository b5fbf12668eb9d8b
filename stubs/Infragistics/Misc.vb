' Stand-in for the Infragistics WinForms controls (buttons and labels), which no package registry
' serves. Written from the calls that AudioBot makes, on top of System.Windows.Forms.
Imports System.Text.RegularExpressions
Imports Infragistics.Win

Namespace Infragistics.Win.Misc

    ''' <summary>A button that takes its colours and background image from Appearance.</summary>
    Public Class UltraButton
        Inherits Button

        Public Sub New()
            FlatStyle = FlatStyle.Flat
        End Sub

        Public Property Appearance As New Appearance
        Public Property HotTrackAppearance As New Appearance
        Public Property PressedAppearance As New Appearance
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property ShowFocusRect As Boolean
        Public Property ShowOutline As Boolean
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseHotTracking As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Not Appearance.BackColor.IsEmpty AndAlso BackColor <> Appearance.BackColor Then BackColor = Appearance.BackColor
            If Not Appearance.ForeColor.IsEmpty AndAlso ForeColor <> Appearance.ForeColor Then ForeColor = Appearance.ForeColor
            If BackgroundImage IsNot Appearance.ImageBackground Then
                BackgroundImage = Appearance.ImageBackground
                BackgroundImageLayout = ImageLayout.Stretch
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As New Appearance
        Public Property HotTrackAppearance As New Appearance
        Public Property UseHotTracking As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean
    End Class

End Namespace

Namespace Infragistics.Win.FormattedLinkLabel

    ''' <summary>A label whose Value holds text with simple markup; the markup is not shown.</summary>
    Public Class UltraFormattedLinkLabel
        Inherits Label

        Private _value As Object

        Public Property Appearance As New Appearance

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
                Text = Net.WebUtility.HtmlDecode(Regex.Replace(If(value, "").ToString(), "<[^>]*>", ""))
            End Set
        End Property
    End Class

End Namespace
