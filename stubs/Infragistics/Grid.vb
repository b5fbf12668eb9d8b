' Stand-in for the Infragistics WinForms grid, which no package registry serves. Written from the
' calls that AudioBot makes: a System.Windows.Forms.DataGridView over an UltraDataSource.
Imports System.ComponentModel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win.UltraWinScrollBar

Namespace Infragistics.Win.UltraWinGrid

    Public Enum AllowAddNew
        [Default]
        No
        Yes
    End Enum

    Public Enum AllowColMoving
        [Default]
        NotAllowed
    End Enum

    Public Enum AllowColSwapping
        [Default]
        NotAllowed
    End Enum

    Public Enum AllowMultiCellOperation
        [Default]
        None
    End Enum

    Public Enum CellClickAction
        [Default]
        Edit
        EditAndSelectText
        RowSelect
    End Enum

    Public Enum ColumnAutoSizeMode
        [Default]
        None
        AllRowsInBand
    End Enum

    Public Enum ColumnSizingArea
        [Default]
        EntireColumn
    End Enum

    Public Enum FixedHeaderIndicator
        [Default]
        Button
    End Enum

    Public Enum HeaderClickAction
        [Default]
        SortSingle
    End Enum

    Public Enum RowConnectorStyle
        [Default]
        None
    End Enum

    Public Enum ScrollBounds
        [Default]
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        [Default]
        Immediate
    End Enum

    Public Enum ViewStyle
        [Default]
        SingleBand
    End Enum

    Public Enum Scrollbars
        [Default]
        None
        Automatic
    End Enum

    Public Enum SortIndicator
        [Default]
        None
        Ascending
        Descending
    End Enum

    Public Class ColumnHeader
        Private _caption As String

        Friend Sub New(ByVal column As UltraGridColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As UltraGridColumn
        Public Property Appearance As New Appearance
        Public Property Fixed As Boolean
        Public Property FixedHeaderIndicator As FixedHeaderIndicator
        Public Property VisiblePosition As Integer

        Public Property Caption As String
            Get
                Return If(_caption, Column.Key)
            End Get
            Set(ByVal value As String)
                _caption = value
            End Set
        End Property
    End Class

    ''' <summary>The sort arrow of a column header, handed to the grid's DrawFilter.</summary>
    Public Class SortIndicatorUIElement
        Inherits UIElement

        Public Sub New(ByVal rect As Rectangle, ByVal header As ColumnHeader)
            MyBase.New(rect, header)
        End Sub
    End Class

    Public Class UltraGridColumn
        Private _hidden As Boolean
        Friend Grid As UltraGrid

        Public Sub New(ByVal key As String, Optional ByVal visiblePosition As Integer = -1, Optional ByVal valueList As Object = Nothing,
                       Optional ByVal sortIndex As Integer = -1, Optional ByVal sortIndicator As SortIndicator = SortIndicator.None, Optional ByVal hidden As Boolean = False)
            Me.Key = key
            Header = New ColumnHeader(Me)
            Me.SortIndicator = sortIndicator
            _hidden = hidden
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As ColumnHeader
        Public Property CellAppearance As New Appearance
        Public Property CellClickAction As CellClickAction
        Public Property AutoCompleteMode As Infragistics.Win.AutoCompleteMode
        Public Property AutoSizeMode As ColumnAutoSizeMode
        Public Property MaxWidth As Integer
        Public Property MinWidth As Integer
        Public Property EditorComponent As Control
        Public Property SortIndicator As SortIndicator
        ''' <summary>
        ''' In this stub, a ValueList only becomes auto-complete text for the cell's text box,
        ''' through View_EditingControlShowing. Infragistics shows the list's items as a drop-down
        ''' in the cell.
        ''' </summary>
        Public Property ValueList As ValueList

        Public Property Hidden As Boolean
            Get
                Return _hidden
            End Get
            Set(ByVal value As Boolean)
                _hidden = value
                If Grid IsNot Nothing Then Grid.ApplyLayout()
            End Set
        End Property

        ''' <summary>Fits the column's width to its header and cells.</summary>
        Public Sub PerformAutoResize()
            If Grid IsNot Nothing AndAlso Grid.ViewColumn(Key) IsNot Nothing Then Grid.View.AutoResizeColumn(Grid.ViewColumn(Key).Index, DataGridViewAutoSizeColumnMode.AllCells)
        End Sub
    End Class

    Public Class ColumnsCollection
        Inherits List(Of UltraGridColumn)

        Public Overloads Sub AddRange(ByVal columns() As Object)
            For Each column As UltraGridColumn In columns
                Add(column)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UltraGridColumn
            Get
                Return Find(Function(column) column.Key = key)
            End Get
        End Property
    End Class

    Public Class SortedColumnsCollection
        Inherits List(Of UltraGridColumn)

        Private ReadOnly band As UltraGridBand

        Friend Sub New(ByVal band As UltraGridBand)
            Me.band = band
        End Sub

        ''' <summary>
        ''' The stub ignores groupBy and only sorts rows. In Infragistics, True makes the column a
        ''' group-by column, with rows grouped under it.
        ''' </summary>
        Public Overloads Sub Add(ByVal key As String, ByVal descending As Boolean, ByVal groupBy As Boolean)
            Dim column As UltraGridColumn = band.Columns(key)
            column.SortIndicator = If(descending, SortIndicator.Descending, SortIndicator.Ascending)
            Remove(column)
            Add(column)
        End Sub

        Public Overloads Sub Clear()
            For Each column In band.Columns
                column.SortIndicator = SortIndicator.None
            Next
            MyBase.Clear()
        End Sub
    End Class

    Public Class UltraGridBand
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            SortedColumns = New SortedColumnsCollection(Me)
        End Sub

        Public ReadOnly Property Columns As New ColumnsCollection
        Public ReadOnly Property SortedColumns As SortedColumnsCollection
        Public Property ColHeaderLines As Integer
    End Class

    Public Class BandsCollection
        Inherits List(Of UltraGridBand)

        Private ReadOnly grid As UltraGrid

        Friend Sub New(ByVal grid As UltraGrid)
            Me.grid = grid
        End Sub

        Public Overloads Sub Add(ByVal band As UltraGridBand)
            MyBase.Add(band)
            For Each column In band.Columns
                column.Grid = grid
            Next
        End Sub
    End Class

    Public Class GroupByBox
        Public Property Appearance As New Appearance
        Public Property BandLabelAppearance As New Appearance
        Public Property PromptAppearance As New Appearance
        Public Property BorderStyle As UIElementBorderStyle
    End Class

    ''' <summary>
    ''' In this stub, the view never reads these appearance, border and permission settings.
    ''' Infragistics styles and configures the grid from them.
    ''' </summary>
    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As New Appearance
        Public Property ActiveRowAppearance As New Appearance
        Public Property CardAreaAppearance As New Appearance
        Public Property CellAppearance As New Appearance
        Public Property GroupByRowAppearance As New Appearance
        Public Property HeaderAppearance As New Appearance
        Public Property HotTrackHeaderAppearance As New Appearance
        Public Property HotTrackRowAppearance As New Appearance
        Public Property RowAppearance As New Appearance
        Public Property RowSelectorHeaderAppearance As New Appearance
        Public Property SelectedRowAppearance As New Appearance
        Public Property TemplateAddRowAppearance As New Appearance
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowColMoving As AllowColMoving
        Public Property AllowColSwapping As AllowColSwapping
        Public Property AllowMultiCellOperations As AllowMultiCellOperation
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property BorderStyleRowSelector As UIElementBorderStyle
        Public Property BorderStyleSpecialRowSeparator As UIElementBorderStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property ColumnHeaderTextOrientation As TextOrientationInfo
        Public Property ColumnSizingArea As ColumnSizingArea
        Public Property HeaderClickAction As HeaderClickAction
        Public Property MinRowHeight As Integer
        Public Property RowSelectors As DefaultableBoolean
    End Class

    ''' <summary>The grid's rows in the order they are shown.</summary>
    Public Class RowsCollection
        Implements IEnumerable(Of UltraGridRow)

        Private ReadOnly grid As UltraGrid

        Friend Sub New(ByVal grid As UltraGrid)
            Me.grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return grid.DataRows.Count
            End Get
        End Property

        ''' <summary>Sorts the rows by the band's sorted columns.</summary>
        Public Sub EnsureSortedAndFiltered()
            ' This stub applies only the sort and no row filters. Infragistics also applies the
            ' band's row filters here.
            grid.ApplySort()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of UltraGridRow) Implements IEnumerable(Of UltraGridRow).GetEnumerator
            Return grid.DataRows.Select(Function(row) New UltraGridRow(grid, row)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class UltraGridLayout
        Private ReadOnly grid As UltraGrid
        Private _scrollbars As Scrollbars = Scrollbars.Automatic

        Friend Sub New(ByVal grid As UltraGrid)
            Me.grid = grid
            BandsSerializer = New BandsCollection(grid)
            Rows = New RowsCollection(grid)
        End Sub

        Public ReadOnly Property BandsSerializer As BandsCollection
        Public ReadOnly Property Rows As RowsCollection
        Public ReadOnly Property ValueLists As New ValueListsCollection
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property Appearance As New Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property BorderStyleCaption As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property RowConnectorColor As Color
        Public Property RowConnectorStyle As RowConnectorStyle
        Public Property ScrollBarLook As ScrollBarLook
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyle As ViewStyle

        Public ReadOnly Property Bands As BandsCollection
            Get
                Return BandsSerializer
            End Get
        End Property

        Public Property Scrollbars As Scrollbars
            Get
                Return _scrollbars
            End Get
            Set(ByVal value As Scrollbars)
                _scrollbars = value
                grid.OnUiThread(Sub() grid.View.ScrollBars = If(value = Scrollbars.None, System.Windows.Forms.ScrollBars.None, System.Windows.Forms.ScrollBars.Both))
            End Set
        End Property
    End Class

    Public Class UltraGridRow
        Friend ReadOnly Grid As UltraGrid
        Friend ReadOnly Row As DataRow

        Friend Sub New(ByVal grid As UltraGrid, ByVal row As DataRow)
            Me.Grid = grid
            Me.Row = row
            Cells = New CellsCollection(Me)
        End Sub

        Public ReadOnly Property Cells As CellsCollection
    End Class

    Public Class CellsCollection
        Implements IEnumerable(Of UltraGridCell)

        Private ReadOnly row As UltraGridRow

        Friend Sub New(ByVal row As UltraGridRow)
            Me.row = row
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridCell
            Get
                Return New UltraGridCell(row, row.Grid.DisplayLayout.Bands(0).Columns(key))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of UltraGridCell) Implements IEnumerable(Of UltraGridCell).GetEnumerator
            Return row.Grid.DisplayLayout.Bands(0).Columns.Select(Function(column) New UltraGridCell(row, column)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>What a cell keeps until the grid is bound again.</summary>
    Friend Class CellState
        Public Tag As Object
        Public ToolTipText As String
        Public ReadOnly Appearance As New Appearance
    End Class

    Public Class UltraGridCell
        Public Sub New(ByVal row As UltraGridRow, ByVal column As UltraGridColumn)
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property Column As UltraGridColumn

        Private ReadOnly Property State As CellState
            Get
                Return Row.Grid.StateOf(Row.Row, Column.Key)
            End Get
        End Property

        ''' <summary>Setting it writes the data row and raises the grid's AfterCellUpdate.</summary>
        Public Property Value As Object
            Get
                Return Row.Row(Column.Key)
            End Get
            Set(ByVal value As Object)
                Row.Grid.SetCellValue(Me, value)
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return State.Tag
            End Get
            Set(ByVal value As Object)
                State.Tag = value
            End Set
        End Property

        Public Property ToolTipText As String
            Get
                Return State.ToolTipText
            End Get
            Set(ByVal value As String)
                State.ToolTipText = value
            End Set
        End Property

        Public ReadOnly Property Appearance As Appearance
            Get
                Return State.Appearance
            End Get
        End Property
    End Class

    Public Class CellEventArgs
        Inherits EventArgs

        Public Sub New(ByVal cell As UltraGridCell)
            Me.Cell = cell
        End Sub

        Public ReadOnly Property Cell As UltraGridCell
    End Class

    Public Class CancelableCellEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal cell As UltraGridCell)
            Me.Cell = cell
        End Sub

        Public ReadOnly Property Cell As UltraGridCell
    End Class

    Public Class BeforeCellUpdateEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal cell As UltraGridCell, ByVal newValue As Object)
            Me.Cell = cell
            Me.NewValue = newValue
        End Sub

        Public ReadOnly Property Cell As UltraGridCell
        Public ReadOnly Property NewValue As Object
    End Class

    Public Class BeforeRowsDeletedEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal rows() As UltraGridRow, ByVal displayPromptMsg As Boolean)
            Me.Rows = rows
            Me.DisplayPromptMsg = displayPromptMsg
        End Sub

        Public ReadOnly Property Rows As UltraGridRow()
        ''' <summary>
        ''' The stub only stores DisplayPromptMsg and never shows a prompt. Infragistics shows its
        ''' own delete confirmation when the flag stays True.
        ''' </summary>
        Public Property DisplayPromptMsg As Boolean
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As UltraGridRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As UltraGridRow
        ''' <summary>Always False: this grid raises InitializeRow only for rows it has not shown before.</summary>
        Public ReadOnly Property ReInitialize As Boolean
    End Class

    ''' <summary>Shows an UltraDataSource in a DataGridView laid out as the designer's band says.</summary>
    Public Class UltraGrid
        Inherits Control
        Implements ISupportInitialize

        Friend WithEvents View As New DataGridView
        Private WithEvents source As UltraDataSource
        Private WithEvents table As DataTable
        Private ReadOnly states As New Dictionary(Of DataRow, Dictionary(Of String, CellState))
        Private ReadOnly initialized As New HashSet(Of DataRow)
        Private writing As Boolean
        ''' <summary>A user's edit whose AfterCellUpdate has not been raised yet.</summary>
        Private edited As UltraGridCell

        Public Event InitializeRow As EventHandler(Of InitializeRowEventArgs)
        Public Event BeforeCellActivate As EventHandler(Of CancelableCellEventArgs)
        Public Event BeforeCellUpdate As EventHandler(Of BeforeCellUpdateEventArgs)
        Public Event AfterCellUpdate As EventHandler(Of CellEventArgs)
        Public Event BeforeRowsDeleted As EventHandler(Of BeforeRowsDeletedEventArgs)

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
            View.Dock = DockStyle.Fill
            View.AllowUserToAddRows = False
            View.AllowUserToDeleteRows = False
            View.RowHeadersVisible = False
            View.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            View.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            View.BackgroundColor = Color.White
            Controls.Add(View)
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public Property DrawFilter As IUIElementDrawFilter
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public ReadOnly Property Rows As RowsCollection
            Get
                Return DisplayLayout.Rows
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = CType(value, UltraDataSource)
                table = source.Table
                View.DataSource = source.Binding
            End Set
        End Property

        ''' <summary>The data rows in the order the grid shows them.</summary>
        Friend ReadOnly Property DataRows As List(Of DataRow)
            Get
                If source Is Nothing Then Return New List(Of DataRow)
                Return source.Table.DefaultView.Cast(Of DataRowView)().Select(Function(view) view.Row).ToList()
            End Get
        End Property

        Friend Function ViewColumn(ByVal key As String) As DataGridViewColumn
            Return View.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(column) column.DataPropertyName = key)
        End Function

        Private Function BandColumn(ByVal index As Integer) As UltraGridColumn
            If index < 0 OrElse DisplayLayout.Bands.Count = 0 Then Return Nothing
            Return DisplayLayout.Bands(0).Columns(View.Columns(index).DataPropertyName)
        End Function

        Private Function RowAt(ByVal index As Integer) As UltraGridRow
            Return New UltraGridRow(Me, CType(View.Rows(index).DataBoundItem, DataRowView).Row)
        End Function

        Friend Function StateOf(ByVal row As DataRow, ByVal key As String) As CellState
            If Not states.ContainsKey(row) Then states(row) = New Dictionary(Of String, CellState)
            If Not states(row).ContainsKey(key) Then states(row)(key) = New CellState
            Return states(row)(key)
        End Function

        Friend Sub OnUiThread(ByVal action As Action)
            If InvokeRequired Then BeginInvoke(action) Else action()
        End Sub

        Friend Sub SetCellValue(ByVal cell As UltraGridCell, ByVal value As Object)
            writing = True
            Try
                cell.Row.Row(cell.Column.Key) = If(value, DBNull.Value)
            Finally
                writing = False
            End Try
            RaiseEvent AfterCellUpdate(Me, New CellEventArgs(cell))
        End Sub

        ''' <summary>Lays the view's columns out as the band's columns say.</summary>
        Friend Sub ApplyLayout()
            If DisplayLayout.Bands.Count = 0 Then Return
            Dim position As Integer = 0
            For Each column In DisplayLayout.Bands(0).Columns.OrderBy(Function(c) c.Header.VisiblePosition)
                Dim viewColumn As DataGridViewColumn = Me.ViewColumn(column.Key)
                If viewColumn Is Nothing Then Continue For
                viewColumn.HeaderText = column.Header.Caption
                viewColumn.DisplayIndex = position
                position += 1
                viewColumn.Visible = Not column.Hidden
                viewColumn.ReadOnly = (column.CellClickAction = CellClickAction.RowSelect)
                viewColumn.SortMode = DataGridViewColumnSortMode.Programmatic
                If column.MinWidth > 0 Then viewColumn.MinimumWidth = column.MinWidth
                ' The stub sets the view column's width to MaxWidth. In Infragistics, MaxWidth is
                ' only an upper bound on the column's width.
                If column.MaxWidth > 0 Then viewColumn.Width = column.MaxWidth
                If Not column.CellAppearance.ForeColor.IsEmpty Then viewColumn.DefaultCellStyle.ForeColor = column.CellAppearance.ForeColor
            Next
        End Sub

        ''' <summary>Sorts the shown rows by the sorted columns of the band.</summary>
        Friend Sub ApplySort()
            If source Is Nothing OrElse DisplayLayout.Bands.Count = 0 Then Return
            View.EndEdit()
            source.Table.DefaultView.Sort = String.Join(", ", DisplayLayout.Bands(0).SortedColumns.Select(
                Function(column) "[" & column.Key & "]" & If(column.SortIndicator = SortIndicator.Descending, " DESC", " ASC")))
            View.Invalidate()
        End Sub

        ''' <summary>Raises InitializeRow once for each row the grid has not shown before.</summary>
        Private Sub InitializeRows()
            For Each row In DataRows
                If initialized.Add(row) Then RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(New UltraGridRow(Me, row)))
            Next
            View.Invalidate()
        End Sub

        ''' <summary>Shows the data source's rows anew; each row is initialized again.</summary>
        Public Sub DataBind()
            If source Is Nothing Then Return
            View.EndEdit()
            source.Binding.ResetBindings(False)
            states.Clear()
            initialized.Clear()
            ApplyLayout()
            InitializeRows()
        End Sub

        ''' <summary>Commits an edit in progress to the data source.</summary>
        Public Sub UpdateData()
            If View.IsCurrentCellInEditMode Then View.EndEdit()
            If source IsNot Nothing Then source.Binding.EndEdit()
            RaiseEdited()
        End Sub

        Private Sub RaiseEdited()
            Dim cell As UltraGridCell = edited
            edited = Nothing
            If cell IsNot Nothing Then RaiseEvent AfterCellUpdate(Me, New CellEventArgs(cell))
        End Sub

        Private Sub source_BindingResumed(ByVal sender As Object, ByVal e As EventArgs) Handles source.BindingResumed
            OnUiThread(Sub() source.Binding.ResetBindings(False))
        End Sub

        ''' <summary>The view lets go of its current cell while the rows still exist.</summary>
        Private Sub table_RowsLeaving(ByVal sender As Object, ByVal e As EventArgs) Handles table.TableClearing, table.RowDeleting
            If Not InvokeRequired Then View.CurrentCell = Nothing
        End Sub

        Private Sub View_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles View.DataBindingComplete
            ApplyLayout()
            InitializeRows()
        End Sub

        Private Sub View_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles View.RowsAdded
            ' The data source adds a row before its values are written, so it is initialized afterwards.
            If IsHandleCreated Then BeginInvoke(New Action(AddressOf InitializeRows))
        End Sub

        Private Sub View_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles View.CellBeginEdit
            Dim args As New CancelableCellEventArgs(New UltraGridCell(RowAt(e.RowIndex), BandColumn(e.ColumnIndex)))
            RaiseEvent BeforeCellActivate(Me, args)
            e.Cancel = args.Cancel
        End Sub

        Private Sub View_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles View.CellValidating
            If e.RowIndex < 0 OrElse Not View.IsCurrentCellInEditMode Then Return
            Dim args As New BeforeCellUpdateEventArgs(New UltraGridCell(RowAt(e.RowIndex), BandColumn(e.ColumnIndex)), e.FormattedValue)
            RaiseEvent BeforeCellUpdate(Me, args)
            e.Cancel = args.Cancel
        End Sub

        Private Sub View_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles View.CellValueChanged
            If writing OrElse e.RowIndex < 0 Then Return
            edited = New UltraGridCell(RowAt(e.RowIndex), BandColumn(e.ColumnIndex))
            ' Raised once the view has finished committing the edit, or at once by UpdateData.
            BeginInvoke(New Action(AddressOf RaiseEdited))
        End Sub

        Private Sub View_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles View.CurrentCellDirtyStateChanged
            ' A check box is committed as soon as it is clicked.
            If TypeOf View.CurrentCell Is DataGridViewCheckBoxCell AndAlso View.IsCurrentCellDirty Then View.EndEdit()
        End Sub

        Private Sub View_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles View.CellFormatting
            If e.RowIndex < 0 OrElse e.RowIndex >= View.Rows.Count Then Return
            Dim row As DataRow = CType(View.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            Dim key As String = View.Columns(e.ColumnIndex).DataPropertyName
            If states.ContainsKey(row) AndAlso states(row).ContainsKey(key) AndAlso Not states(row)(key).Appearance.ForeColor.IsEmpty Then
                e.CellStyle.ForeColor = states(row)(key).Appearance.ForeColor
            End If
        End Sub

        Private Sub View_CellToolTipTextNeeded(ByVal sender As Object, ByVal e As DataGridViewCellToolTipTextNeededEventArgs) Handles View.CellToolTipTextNeeded
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            e.ToolTipText = New UltraGridCell(RowAt(e.RowIndex), BandColumn(e.ColumnIndex)).ToolTipText
        End Sub

        Private Sub View_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles View.EditingControlShowing
            Dim box = TryCast(e.Control, TextBox)
            If box Is Nothing Then Return
            Dim list As ValueList = BandColumn(View.CurrentCell.ColumnIndex).ValueList
            If list Is Nothing Then
                box.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
            Else
                Dim values As New AutoCompleteStringCollection
                values.AddRange(list.ValueListItems.Select(Function(item) item.DisplayText).ToArray())
                box.AutoCompleteCustomSource = values
                box.AutoCompleteSource = AutoCompleteSource.CustomSource
                box.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
            End If
        End Sub

        Private Sub View_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles View.KeyDown
            If e.KeyCode <> Keys.Delete OrElse View.IsCurrentCellInEditMode OrElse View.SelectedRows.Count = 0 Then Return
            e.Handled = True
            Dim selected As UltraGridRow() = View.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(row) RowAt(row.Index)).ToArray()
            Dim args As New BeforeRowsDeletedEventArgs(selected, True)
            RaiseEvent BeforeRowsDeleted(Me, args)
            If args.Cancel Then Return
            For Each row In selected
                source.Table.Rows.Remove(row.Row)
            Next
        End Sub

        Private Sub View_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles View.ColumnHeaderMouseClick
            Dim column As UltraGridColumn = BandColumn(e.ColumnIndex)
            If column Is Nothing Then Return
            Dim descending As Boolean = (column.SortIndicator = SortIndicator.Ascending)
            DisplayLayout.Bands(0).SortedColumns.Clear()
            DisplayLayout.Bands(0).SortedColumns.Add(column.Key, descending, False)
            ApplySort()
        End Sub

        ''' <summary>Draws a sorted column's header with its arrow, which the DrawFilter may draw instead.</summary>
        Private Sub View_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles View.CellPainting
            If e.RowIndex <> -1 OrElse e.ColumnIndex < 0 Then Return
            Dim column As UltraGridColumn = BandColumn(e.ColumnIndex)
            If column Is Nothing OrElse column.SortIndicator = SortIndicator.None Then Return
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            e.Handled = True
            Dim rect As New Rectangle(e.CellBounds.Right - 16, e.CellBounds.Top, 12, e.CellBounds.Height)
            Dim params As New UIElementDrawParams With {.Element = New SortIndicatorUIElement(rect, column.Header), .Graphics = e.Graphics}
            ' In this stub, only the sort arrow's BeforeDrawElement phase ever reaches the
            ' DrawFilter. Infragistics offers every UI element and draw phase to it.
            If DrawFilter IsNot Nothing AndAlso (DrawFilter.GetPhasesToFilter(params) And DrawPhase.BeforeDrawElement) <> 0 AndAlso
                DrawFilter.DrawElement(DrawPhase.BeforeDrawElement, params) Then Return
            Dim middle As Integer = rect.Top + rect.Height \ 2
            Dim arrow As Point() = If(column.SortIndicator = SortIndicator.Ascending,
                {New Point(rect.Left, middle + 3), New Point(rect.Right, middle + 3), New Point(rect.Left + 6, middle - 3)},
                {New Point(rect.Left, middle - 3), New Point(rect.Right, middle - 3), New Point(rect.Left + 6, middle + 3)})
            e.Graphics.FillPolygon(Brushes.Gray, arrow)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
