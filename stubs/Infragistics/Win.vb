' Stand-in for the Infragistics WinForms controls (namespace Infragistics.Win), which no package
' registry serves. Written from the calls that AudioBot makes, on top of System.Windows.Forms.
Imports System.Collections.ObjectModel

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum ImageBackgroundStyle
        [Default]
        Centered
        Stretched
        Tiled
    End Enum

    Public Enum UIElementButtonStyle
        [Default]
        Borderless
        Flat
        FlatBorderless
        PopUp
        WindowsXPCommandButton
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        None
        Solid
    End Enum

    Public Enum ToolTipImage
        [Default]
        None
        Info
        [Error]
        Warning
    End Enum

    Public Enum ToolTipDisplayStyle
        [Default]
        Borderless
        Borland
    End Enum

    Public Enum AutoCompleteMode
        [Default]
        None
        Suggest
        Append
        SuggestAppend
    End Enum

    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum

    Public Enum GradientStyle
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum GradientAlignment
        [Default]
        Element
    End Enum

    Public Enum TextTrimming
        [Default]
        None
        EllipsisCharacter
    End Enum

    Public Enum TextFlowDirection
        Horizontal
        Vertical
    End Enum

    <Flags()>
    Public Enum DrawPhase
        None = 0
        BeforeDrawElement = 1
        AfterDrawElement = 2
    End Enum

    Public Class TextOrientationInfo
        ''' <summary>
        ''' The degrees and flow direction are dropped in this stub, so text is never turned, unlike
        ''' Infragistics, which keeps them as the Degrees and FlowDirection of the info.
        ''' </summary>
        Public Sub New(ByVal degrees As Integer, ByVal flowDirection As TextFlowDirection)
        End Sub
    End Class

    Public Class CheckBoxImageGlyphInfo
        ''' <summary>
        ''' The glyph bitmap and name are ignored here, so check boxes keep their standard look,
        ''' unlike Infragistics, which draws the given glyphs.
        ''' </summary>
        Public Sub New(ByVal glyphs As Bitmap, ByVal name As String)
        End Sub
    End Class

    Public Class RadioButtonImageGlyphInfo
        ''' <summary>
        ''' As with check boxes, the glyphs are ignored and radio buttons keep their standard look.
        ''' </summary>
        Public Sub New(ByVal glyphs As Bitmap, ByVal name As String)
        End Sub
    End Class

    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
        Public Property BoldAsString As String
        Public Property ItalicAsString As String
        Public Property StrikeoutAsString As String
        Public Property UnderlineAsString As String
        Public Property Italic As DefaultableBoolean
    End Class

    ''' <summary>Colours, images and font of an element; the controls apply the colours and images.</summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderColor3DBase As Color
        Public Property ForeColor As Color
        Public Property Image As Object
        Public Property ImageBackground As Image
        Public Property ImageBackgroundStyle As ImageBackgroundStyle
        Public Property ImageHAlign As HAlign
        Public Property TextHAlignAsString As String
        Public Property TextVAlignAsString As String
        Public Property TextTrimming As TextTrimming
        Public ReadOnly Property FontData As New FontData
    End Class

    Public Class ValueListItem
        Private _displayText As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal dataValue As Object, Optional ByVal displayText As String = Nothing)
            Me.DataValue = dataValue
            _displayText = displayText
        End Sub

        Public Property DataValue As Object

        ''' <summary>Falls back to the text of the value when no display text was given.</summary>
        Public Property DisplayText As String
            Get
                If _displayText IsNot Nothing Then Return _displayText
                Return If(DataValue Is Nothing, "", DataValue.ToString())
            End Get
            Set(ByVal value As String)
                _displayText = value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    ''' <summary>The items of a combo, option set or value list; Changed tells the owner to redraw.</summary>
    Public Class ValueListItemsCollection
        Inherits Collection(Of ValueListItem)

        Public Event Changed As EventHandler

        Public Overloads Function Add(ByVal dataValue As Object, Optional ByVal displayText As String = Nothing) As ValueListItem
            Dim newItem As New ValueListItem(dataValue, displayText)
            Add(newItem)
            Return newItem
        End Function

        Public Sub AddRange(ByVal items() As ValueListItem)
            For Each listItem In items
                Add(listItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ValueListItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ValueList
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property ValueListItems As New ValueListItemsCollection

        ''' <summary>Index of the first item whose text equals the given text (ignoring case), or -1.</summary>
        Public Function FindStringExact(ByVal text As String) As Integer
            For i As Integer = 0 To ValueListItems.Count - 1
                If String.Equals(ValueListItems(i).DisplayText, text, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class ValueListsCollection
        Private ReadOnly lists As New Dictionary(Of String, ValueList)

        Public Function Add(ByVal key As String) As ValueList
            lists(key) = New ValueList(key)
            Return lists(key)
        End Function

        Default Public ReadOnly Property Item(ByVal key As String) As ValueList
            Get
                Return lists(key)
            End Get
        End Property
    End Class

    ''' <summary>A piece of a control's drawing, with the objects it stands for.</summary>
    Public Class UIElement
        Private ReadOnly contexts As Object()

        Public Sub New(ByVal rect As Rectangle, ParamArray contexts As Object())
            Me.Rect = rect
            Me.contexts = contexts
        End Sub

        Public ReadOnly Property Rect As Rectangle

        Public Function GetContext(ByVal type As Type) As Object
            For Each context In contexts
                If context IsNot Nothing AndAlso type.IsInstanceOfType(context) Then Return context
            Next
            Return Nothing
        End Function
    End Class

    Public Structure UIElementDrawParams
        Public Element As UIElement
        Public Graphics As Graphics
    End Structure

    Public Interface IUIElementDrawFilter
        Function GetPhasesToFilter(ByRef drawParams As UIElementDrawParams) As DrawPhase
        Function DrawElement(ByVal drawPhase As DrawPhase, ByRef drawParams As UIElementDrawParams) As Boolean
    End Interface

    Public Interface IUIElementCreationFilter
        Sub AfterCreateChildElements(ByVal parent As UIElement)
        Function BeforeCreateChildElements(ByVal parent As UIElement) As Boolean
    End Interface

End Namespace

Namespace Infragistics.Win.UltraWinTabControl
    Public Class TabHeaderAreaUIElement
        Inherits UIElement

        Public Sub New(ByVal rect As Rectangle)
            MyBase.New(rect)
        End Sub
    End Class
End Namespace
