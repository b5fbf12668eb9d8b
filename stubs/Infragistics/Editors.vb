' Stand-in for the Infragistics WinForms editors (text, combo, check and option set), which no
' package registry serves. Written from the calls that AudioBot makes, on top of System.Windows.Forms.
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        ''' <summary>
        ''' These look settings and NullText are only stored, and the TextBox draws without them,
        ''' while the Infragistics editor renders from them.
        ''' </summary>
        Public Property Appearance As New Appearance
        Public Property NullTextAppearance As New Appearance
        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public Property NullText As String
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An editable drop-down whose list is a collection of ValueListItem.</summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub New()
            AddHandler Items.Changed, Sub()
                                          MyBase.Items.Clear()
                                          For Each item In Items
                                              MyBase.Items.Add(item.DisplayText)
                                          Next
                                      End Sub
        End Sub

        ''' <summary>
        ''' Each change replaces the base list with DisplayText only, so the selection gives back
        ''' text, unlike the Infragistics combo, whose Value is the selected item's DataValue.
        ''' </summary>
        Public Shadows ReadOnly Property Items As New ValueListItemsCollection
        Public Property Appearance As New Appearance
        Public Property ButtonAppearance As New Appearance
        Public Property AlwaysInEditMode As Boolean
        Public Shadows Property AutoCompleteMode As Infragistics.Win.AutoCompleteMode
        Public Property BorderStyle As UIElementBorderStyle
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Public Shadows Property Appearance As New Infragistics.Win.Appearance
        Public Property BackColorInternal As Color
        Public Property GlyphInfo As CheckBoxImageGlyphInfo
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>One radio button for each item; Value is the DataValue of the checked item.</summary>
    Public Class UltraOptionSet
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Private _checkedIndex As Integer = -1

        Public Event ValueChanged As EventHandler

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            AddHandler Items.Changed, AddressOf BuildButtons
        End Sub

        Public ReadOnly Property Items As New ValueListItemsCollection
        Public Property Appearance As New Appearance
        Public Property BackColorInternal As Color
        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public Property GlyphInfo As RadioButtonImageGlyphInfo
        Public Property ItemSpacingVertical As Integer
        Public Property UseOsThemes As DefaultableBoolean

        Public Property CheckedIndex As Integer
            Get
                Return _checkedIndex
            End Get
            Set(ByVal value As Integer)
                If value = _checkedIndex Then Return
                _checkedIndex = value
                For i As Integer = 0 To Controls.Count - 1
                    CType(Controls(i), RadioButton).Checked = (i = value)
                Next
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property CheckedItem As ValueListItem
            Get
                If _checkedIndex < 0 OrElse _checkedIndex >= Items.Count Then Return Nothing
                Return Items(_checkedIndex)
            End Get
        End Property

        Public Property Value As Object
            Get
                Return If(CheckedItem Is Nothing, Nothing, CheckedItem.DataValue)
            End Get
            Set(ByVal value As Object)
                CheckedIndex = Items.IndexOf(Items.FirstOrDefault(Function(item) Object.Equals(item.DataValue, value)))
            End Set
        End Property

        Private Sub BuildButtons(ByVal sender As Object, ByVal e As EventArgs)
            Controls.Clear()
            For i As Integer = 0 To Items.Count - 1
                Dim index As Integer = i
                Dim button As New RadioButton With {.Text = Items(i).DisplayText, .AutoSize = True, .Checked = (i = _checkedIndex),
                                                    .Margin = New Padding(3, 0, 3, ItemSpacingVertical)}
                AddHandler button.Click, Sub() CheckedIndex = index
                Controls.Add(button)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
