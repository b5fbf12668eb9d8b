Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Imaging


''' <summary>
''' Replaces the grid's sort arrows with images from the caller. The images are held here but never
''' disposed.
''' </summary>
Public Class SortIndicatorDrawFilter
    Implements IUIElementDrawFilter


    Protected ReadOnly ascendingImage As Image
    Protected ReadOnly descendingImage As Image

    Public Sub New(ByVal ascendingImage As Image, ByVal descendingImage As Image)
        Me.ascendingImage = ascendingImage
        Me.descendingImage = descendingImage
    End Sub

#Region "IUIElementDrawFilter Members"

    ' Before the element is drawn, we're going to draw it ourselves.
    Public Overridable Function GetPhasesToFilter(ByRef drawParams As UIElementDrawParams) As DrawPhase Implements IUIElementDrawFilter.GetPhasesToFilter
        ' The type must match exactly, so subclasses of the sort indicator element keep their
        ' default drawing.
        If drawParams.Element.GetType().Equals(GetType(SortIndicatorUIElement)) Then
            Return DrawPhase.BeforeDrawElement
        Else
            Return DrawPhase.None
        End If
    End Function

    Public Overridable Function DrawElement(ByVal phase As DrawPhase, ByRef drawParams As UIElementDrawParams) As Boolean Implements IUIElementDrawFilter.DrawElement
        Dim column As ColumnHeader = drawParams.Element.GetContext(GetType(ColumnHeader))

        ' Do not draw a sort indicator on the check box or status column
        ' If we do, we will see it twice because we are drawing it ourselves.
        '
        If column IsNot Nothing Then
            ' Returning True still suppresses the default arrow, so these headers get no arrow
            ' from this filter.
            If column.Column Is Nothing Then Return True
            If column.Column.Key = "Status" Then Return True
            If column.Column.Key = "Selected" Then Return True
        Else
            Return True
        End If

        Dim useAscending As Boolean
        ' Any state other than Ascending uses the descending image.
        If column.Column.SortIndicator = SortIndicator.Ascending Then
            useAscending = True
        Else
            useAscending = False
        End If



        Dim rect As Rectangle
        Dim ia As ImageAttributes
        Dim cm(0) As ColorMap

        rect = drawParams.Element.Rect

        ' This makes sure white background become transparent in our image
        ia = New ImageAttributes()
        cm(0) = New ColorMap()
        cm(0).OldColor = Color.White
        cm(0).NewColor = Color.Transparent
        ia.SetRemapTable(cm)

        Dim bitmap As Image

        If useAscending Then
            bitmap = ascendingImage
        Else
            bitmap = descendingImage
        End If

        Try
            ' Drawn at 16x16, 4 pixels left of and 8 below the element's corner. An element at
            ' (100, 2) draws at (96, 10).
            drawParams.Graphics.DrawImage(bitmap, New Rectangle(rect.X - 4, rect.Y + 8, 16, 16), 0, 0, bitmap.Width, bitmap.Height, GraphicsUnit.Pixel, ia)
        Catch ex As Exception
            ' Returning False lets the default drawing run when the image cannot be drawn.
            Return False
        Finally
            ia.Dispose()
        End Try

        ' Since this is all custom drawing, we'll return true indicating
        ' that no further default drawing should take place.
        Return True
    End Function

#End Region

End Class
