' Stand-in for the Infragistics WinForms data source, which no package registry serves. Written
' from the calls that AudioBot makes: the rows live in a System.Data.DataTable.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinDataSource

    Public Class UltraDataColumn
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public Property DataType As Type = GetType(String)
    End Class

    Public Class UltraDataColumnsCollection
        Inherits List(Of UltraDataColumn)

        Private ReadOnly table As DataTable

        Friend Sub New(ByVal table As DataTable)
            Me.table = table
        End Sub

        Public Overloads Sub AddRange(ByVal columns() As Object)
            For Each column As UltraDataColumn In columns
                Add(column)
                table.Columns.Add(column.Key, column.DataType)
            Next
        End Sub
    End Class

    Public Class UltraDataBand
        Friend Sub New(ByVal table As DataTable)
            Columns = New UltraDataColumnsCollection(table)
        End Sub

        Public ReadOnly Property Columns As UltraDataColumnsCollection
    End Class

    ''' <summary>One row of the data source; a cell never written reads DBNull.Value.</summary>
    Public Class UltraDataRow
        Private ReadOnly values() As Object
        Friend Row As DataRow

        ''' <summary>A row that is not yet in a data source, from key and value pairs.</summary>
        Public Sub New(ByVal keysAndValues() As Object)
            values = keysAndValues
        End Sub

        Friend Sub New(ByVal row As DataRow)
            Me.Row = row
        End Sub

        Friend Sub Attach(ByVal table As DataTable)
            Row = table.NewRow()
            For i As Integer = 0 To values.Length - 2 Step 2
                Row(CStr(values(i))) = values(i + 1)
            Next
            table.Rows.Add(Row)
        End Sub

        Default Public Property Item(ByVal key As String) As Object
            Get
                Return Row(key)
            End Get
            Set(ByVal value As Object)
                Row(key) = If(value, DBNull.Value)
            End Set
        End Property
    End Class

    Public Class UltraDataRowsCollection
        Implements IEnumerable(Of UltraDataRow)

        Private ReadOnly table As DataTable

        Friend Sub New(ByVal table As DataTable)
            Me.table = table
        End Sub

        Public Function Add() As UltraDataRow
            Dim row As DataRow = table.NewRow()
            table.Rows.Add(row)
            Return New UltraDataRow(row)
        End Function

        Public Sub AddRange(ByVal rows() As Object)
            For Each row As UltraDataRow In rows
                row.Attach(table)
            Next
        End Sub

        Public Sub Clear()
            table.Rows.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return table.Rows.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of UltraDataRow) Implements IEnumerable(Of UltraDataRow).GetEnumerator
            ' Each pass wraps the table's current rows in new UltraDataRow objects over a copied
            ' list, so one row is a different object on every pass; Infragistics keeps one
            ' UltraDataRow object for each row in the collection.
            Return table.Rows.Cast(Of DataRow)().ToList().Select(Function(row) New UltraDataRow(row)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>Rows and columns for a grid; the grid shows them through Binding.</summary>
    Public Class UltraDataSource
        Inherits Component
        Implements ISupportInitialize

        Friend ReadOnly Table As New DataTable("Band 0")
        Friend ReadOnly Binding As New BindingSource
        ''' <summary>Raised when notifications resume, so that the grid shows every row again.</summary>
        Friend Event BindingResumed As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            Band = New UltraDataBand(Table)
            Rows = New UltraDataRowsCollection(Table)
            Binding.DataSource = Table
        End Sub

        Public ReadOnly Property Band As UltraDataBand
        Public ReadOnly Property Rows As UltraDataRowsCollection
        Public Property UseBindingSource As Boolean

        Public Sub SuspendBindingNotifications()
            Binding.RaiseListChangedEvents = False
        End Sub

        Public Sub ResumeBindingNotifications()
            Binding.RaiseListChangedEvents = True
            RaiseEvent BindingResumed(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
