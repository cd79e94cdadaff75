' Stand-in for the Janus GridEX rows, cells, selected items and event arguments, written for this project.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    ''' <summary>One line of the grid: a record (its list item), a group header, a group footer or the total row.</summary>
    Public Class GridEXRow
        Friend Grid As GridEX
        Friend Item As Object
        Friend Records As List(Of GridEXRow)
        Friend GroupKey As String
        Friend Formatted As Boolean
        Friend Captions As Boolean ' the line of a child table's column captions (Hierarchical; no record, no FormattingRow)
        Private _cells As GridEXCellCollection

        Public Property RowType As RowType
        Public Property Table As GridEXTable
        Public Property Position As Integer = -1
        Public Property Group As GridEXGroup
        Public Property GroupValue As Object
        Public Property GroupCaption As String = ""
        Public Property GroupImageIndex As Integer = -1
        Public Property IsChecked As Boolean
        Public Property Indent As Integer
        Public ReadOnly Property RowStyle As New GridEXFormatStyle

        Friend Sub New(ByVal grid As GridEX, ByVal type As RowType, ByVal item As Object)
            Me.Grid = grid
            RowType = type
            Me.Item = item
            Table = grid.RootTable
        End Sub

        ''' <summary>The bound item: a DataRowView for DataSet sources.</summary>
        Public ReadOnly Property DataRow As Object
            Get
                Return Item
            End Get
        End Property

        ''' <summary>
        ''' This gives the same number as Position; in Janus, RowIndex counts the grid's displayed
        ''' rows, group rows included, so it can differ from the record's Position.
        ''' </summary>
        Public ReadOnly Property RowIndex As Integer
            Get
                Return Position
            End Get
        End Property

        Public ReadOnly Property Cells As GridEXCellCollection
            Get
                If _cells Is Nothing Then _cells = New GridEXCellCollection(Me)
                Return _cells
            End Get
        End Property

        Public Property Expanded As Boolean
            Get
                Return RowType <> RowType.GroupHeader OrElse Grid.IsExpanded(GroupKey)
            End Get
            Set(ByVal value As Boolean)
                If RowType = RowType.GroupHeader Then Grid.SetExpanded(GroupKey, value)
            End Set
        End Property

        ''' <summary>The records under a group header (itself for a record).</summary>
        Public Function GetChildRecords() As GridEXRow()
            If Records Is Nothing Then Return New GridEXRow() {Me}
            Return Records.ToArray()
        End Function

        ''' <summary>
        ''' This gives exactly what GetChildRecords gives; in Janus, GetChildRows returns the direct
        ''' child rows, which under a nested group are group rows rather than records.
        ''' </summary>
        Public Function GetChildRows() As GridEXRow()
            Return GetChildRecords()
        End Function

        ''' <summary>
        ''' The body is empty in this stub, so no edit is started; in Janus this puts the row into
        ''' edit mode.
        ''' </summary>
        Public Sub BeginEdit()
        End Sub

        Public Sub EndEdit()
            If TypeOf Item Is IEditableObject Then DirectCast(Item, IEditableObject).EndEdit()
        End Sub

        Public Sub Delete()
            Grid.DeleteItem(Item)
        End Sub

        Public Overrides Function ToString() As String
            If RowType = RowType.GroupHeader Then Return GroupCaption
            Return String.Join(", ", Table.VisibleColumns().Select(Function(c) Cells(c).Text))
        End Function
    End Class

    Public Class GridEXCell
        Private ReadOnly _row As GridEXRow
        Private _text As String
        Private _style As GridEXFormatStyle

        Public ReadOnly Property Column As GridEXColumn
        Public Property ToolTipText As String = ""
        Public Property Image As Image

        Friend Sub New(ByVal row As GridEXRow, ByVal column As GridEXColumn)
            _row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As GridEXRow
            Get
                Return _row
            End Get
        End Property

        ''' <summary>Set by FormattingRow handlers to style this cell.</summary>
        Public Property FormatStyle As GridEXFormatStyle
            Get
                If _style Is Nothing Then _style = New GridEXFormatStyle
                Return _style
            End Get
            Set(ByVal value As GridEXFormatStyle)
                _style = value
            End Set
        End Property

        Friend ReadOnly Property HasStyle As Boolean
            Get
                Return _style IsNot Nothing
            End Get
        End Property

        ''' <summary>The field value of a record, the aggregate of a footer or total row, else Nothing.</summary>
        Public Property Value As Object
            Get
                Select Case _row.RowType
                    Case RowType.Record, RowType.NewRecord
                        Return _row.Grid.ReadField(_row.Item, Column)
                    Case RowType.GroupFooter, RowType.GroupTotalRow, RowType.TotalRow
                        If Column.AggregateFunction = AggregateFunction.None Then Return Nothing
                        Return _row.Grid.Aggregate(_row.Records, Column, Column.AggregateFunction)
                    Case RowType.GroupHeader
                        If _row.Group IsNot Nothing AndAlso _row.Group.Column Is Column Then Return _row.GroupValue
                End Select
                Return Nothing
            End Get
            Set(ByVal value As Object)
                If _row.RowType = RowType.Record OrElse _row.RowType = RowType.NewRecord Then
                    _row.Grid.WriteField(_row.Item, Column, value)
                End If
            End Set
        End Property

        ''' <summary>The shown text: what a handler set, else the value formatted by the column.</summary>
        Public Property Text As String
            Get
                If _text IsNot Nothing Then Return _text
                Dim v As Object = Value
                If v Is Nothing OrElse IsDBNull(v) Then Return ""
                Dim fmt As String = If(_row.RowType = RowType.Record, Column.FormatString, Column.TotalFormatString)
                If fmt = "" Then fmt = Column.FormatString
                If fmt <> "" AndAlso TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(fmt, Nothing)
                If TypeOf v Is Byte() OrElse TypeOf v Is Image Then Return ""
                Return v.ToString()
            End Get
            Set(ByVal value As String)
                _text = value
            End Set
        End Property
    End Class

    Public Class GridEXCellCollection
        Private ReadOnly _row As GridEXRow
        Private ReadOnly _cells As New Dictionary(Of GridEXColumn, GridEXCell)

        Friend Sub New(ByVal row As GridEXRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(ByVal column As Object) As GridEXCell
            Get
                Dim c As GridEXColumn = _row.Table.Columns(column)
                If c Is Nothing Then Throw New ArgumentException("No column " & column.ToString())
                Dim cell As GridEXCell = Nothing
                If Not _cells.TryGetValue(c, cell) Then
                    cell = New GridEXCell(_row, c)
                    _cells(c) = cell
                End If
                Return cell
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _row.Table.Columns.Count
            End Get
        End Property

        Friend Function Existing() As IEnumerable(Of GridEXCell)
            Return _cells.Values
        End Function
    End Class

    ''' <summary>A selected line of the grid.</summary>
    Public Class GridEXSelectedItem
        Private ReadOnly _row As GridEXRow

        Friend Sub New(ByVal row As GridEXRow)
            _row = row
        End Sub
        Public Function GetRow() As GridEXRow
            Return _row
        End Function
        Public ReadOnly Property RowType As RowType
            Get
                Return _row.RowType
            End Get
        End Property
        Public ReadOnly Property Position As Integer
            Get
                Return _row.Position
            End Get
        End Property
        Public ReadOnly Property Table As GridEXTable
            Get
                Return _row.Table
            End Get
        End Property
    End Class

    Public Class GridEXSelectedItemCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of GridEXSelectedItem)
        Private ReadOnly _grid As GridEX

        Friend Sub New(ByVal grid As GridEX, ByVal items As IList(Of GridEXSelectedItem))
            MyBase.New(items)
            _grid = grid
        End Sub
        Public Sub Clear()
            _grid.ClearSelection()
        End Sub
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class ColumnActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub
    End Class

    Public Class ColumnActionCancelEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub
    End Class

    Public Class UpdatingCellEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public Property Value As Object
        Public Property InitialValue As Object
        Public Sub New(ByVal column As GridEXColumn, ByVal initialValue As Object, ByVal value As Object)
            Me.Column = column
            Me.InitialValue = initialValue
            Me.Value = value
        End Sub
    End Class

    Public Class RowActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class RowDragEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub
    End Class
End Namespace
