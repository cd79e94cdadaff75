' Stand-in for the Janus GridEX table model (tables, columns, column sets, groups, sort keys, format and
' filter conditions), written for this project. Each change tells the owning grid to rebuild its rows.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    ''' <summary>A list that reports its changes to the grid that owns it.</summary>
    Public Class GridEXItemCollection(Of T)
        Inherits Collection(Of T)
        Friend Changed As Action
        Friend Adding As Action(Of T)

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            If Adding IsNot Nothing Then Adding(item)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            If Adding IsNot Nothing Then Adding(item)
            MyBase.SetItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
        Public Sub AddRange(ByVal items() As T)
            For Each i As T In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GridEXTable
        Private _filter As GridEXFilterCondition
        Friend Grid As GridEX
        Friend Parent As GridEXTable
        ''' <summary>The properties of this table's items and, for a child table, the parent item's property that lists its items.</summary>
        Friend Props As PropertyDescriptorCollection
        Friend ListProperty As PropertyDescriptor

        Public Property Key As String = ""
        Public Property Caption As String = ""
        Public Property DataMember As String = ""
        Public Property AllowEdit As InheritableBoolean = InheritableBoolean.Default
        Public Property AllowAddNew As InheritableBoolean = InheritableBoolean.Default
        Public Property AllowDelete As InheritableBoolean = InheritableBoolean.Default
        Public Property TotalRow As InheritableBoolean = InheritableBoolean.Default
        Public Property CellLayoutMode As CellLayoutMode
        Public Property ColumnSetRowCount As Integer = 1
        Public Property HeaderLines As Integer = 1
        Public Property RowHeight As Integer
        Public Property GroupCondition As GridEXFilterCondition
        Public ReadOnly Property HeaderFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property RowFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property AlternatingRowFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property GroupRowFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property Columns As New GridEXColumnCollection
        Public ReadOnly Property Groups As New GridEXGroupCollection
        Public ReadOnly Property SortKeys As New GridEXSortKeyCollection
        Public ReadOnly Property FormatConditions As New GridEXFormatConditionCollection
        Public ReadOnly Property ChildTables As New GridEXTableCollection
        Public ReadOnly Property ColumnSets As New GridEXColumnSetCollection

        ''' <summary>
        ''' Only Columns, Groups, SortKeys and FormatConditions get a Changed hook, so adding a
        ''' column set or a child table does not make the grid rebuild its rows, and column sets are
        ''' only stored.
        ''' </summary>
        Public Sub New()
            Columns.Adding = Sub(c) c.Table = Me
            Columns.Changed = AddressOf Changed
            Groups.Changed = AddressOf Changed
            SortKeys.Changed = AddressOf Changed
            FormatConditions.Changed = AddressOf Changed
            ChildTables.Adding = Sub(t) t.Parent = Me
        End Sub

        Public Sub New(ByVal key As String)
            Me.New()
            Me.Key = key
            Caption = key
        End Sub

        Public ReadOnly Property GridEX As GridEX
            Get
                If Parent IsNot Nothing Then Return Parent.GridEX
                Return Grid
            End Get
        End Property

        Public Property FilterCondition As GridEXFilterCondition
            Get
                Return _filter
            End Get
            Set(ByVal value As GridEXFilterCondition)
                _filter = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If GridEX IsNot Nothing Then GridEX.StructureChanged()
        End Sub

        ''' <summary>The visible columns in display order.</summary>
        Friend Function VisibleColumns() As List(Of GridEXColumn)
            Dim l As New List(Of GridEXColumn)
            For Each c As GridEXColumn In Columns
                If c.Visible Then l.Add(c)
            Next
            Return l.OrderBy(Function(c) c.Position).ToList()
        End Function
    End Class

    Public Class GridEXTableCollection
        Inherits GridEXItemCollection(Of GridEXTable)

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As GridEXTable
            Get
                Return Me.FirstOrDefault(Function(t) String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class GridEXColumn
        Private _visible As Boolean = True
        Private _width As Integer = 100
        Private _caption As String = ""
        Private _position As Integer = -1
        Private _type As ColumnType
        Friend Table As GridEXTable

        Public Sub New()
        End Sub
        Public Sub New(ByVal key As String)
            Me.Key = key
            DataMember = key
            _caption = key
        End Sub
        Public Sub New(ByVal key As String, ByVal columnType As ColumnType)
            Me.New(key)
            _type = columnType
        End Sub

        Public Property Key As String = ""
        Public Property DataMember As String = ""
        ''' <summary>
        ''' Only Caption, Visible, Width, ColumnType, Position and ButtonStyle report a change to
        ''' the table; setting this property or the other plain properties below does not make the
        ''' grid rebuild, whereas Janus shows such changes on the grid.
        ''' </summary>
        Public Property EditType As EditType
        Private _button As ButtonStyle
        ''' <summary>Any style but NoButton shows the cell as a button that raises ColumnButtonClick.</summary>
        Public Property ButtonStyle As ButtonStyle
            Get
                Return _button
            End Get
            Set(ByVal value As ButtonStyle)
                _button = value
                Changed()
            End Set
        End Property
        Public Property ButtonDisplayMode As CellButtonDisplayMode
        Public Property ButtonText As String = ""
        Public Property FormatString As String = ""
        Public Property FormatMode As FormatMode
        Public Property InputMask As String = ""
        Public Property MaxLength As Integer
        Public Property AggregateFunction As AggregateFunction
        Public Property TotalFormatString As String = ""
        Public Property FilterEditType As FilterEditType
        Public Property HeaderImageIndex As Integer = -1
        Public Property ImageIndex As Integer = -1
        Public Property UseHeaderSelector As Boolean
        Public Property BoundImageSize As Size
        Public Property Selectable As Boolean = True
        Public Property CardCaption As Boolean
        Public Property DefaultValue As Object
        Public Property Tag As Object
        Public Property DataTypeCode As TypeCode = TypeCode.Object
        Public Property DropDown As Object
        Public ReadOnly Property CellStyle As New GridEXFormatStyle
        Public ReadOnly Property HeaderStyle As New GridEXFormatStyle
        ''' <summary>Filter text typed in the grid's filter row (FilterMode Automatic).</summary>
        Public Property FilterText As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                Changed()
            End Set
        End Property
        Public Property ColumnType As ColumnType
            Get
                Return _type
            End Get
            Set(ByVal value As ColumnType)
                _type = value
                Changed()
            End Set
        End Property
        ''' <summary>Display order among the columns; by default the index.</summary>
        Public Property Position As Integer
            Get
                Return If(_position < 0, Index, _position)
            End Get
            Set(ByVal value As Integer)
                _position = value
                Changed()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Table Is Nothing, -1, Table.Columns.IndexOf(Me))
            End Get
        End Property
        Public ReadOnly Property GridEX As GridEX
            Get
                Return If(Table Is Nothing, Nothing, Table.GridEX)
            End Get
        End Property
        Private Sub Changed()
            If Table IsNot Nothing Then Table.Changed()
        End Sub
        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class GridEXColumnCollection
        Inherits GridEXItemCollection(Of GridEXColumn)

        ''' <summary>A column by key, else by data member, else by caption; Nothing if none.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal key As String) As GridEXColumn
            Get
                For Each c As GridEXColumn In Me
                    If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c As GridEXColumn In Me
                    If String.Equals(c.DataMember, key, StringComparison.OrdinalIgnoreCase) OrElse
                       String.Equals(c.Caption, key, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(ByVal key As Object) As GridEXColumn
            Get
                If TypeOf key Is GridEXColumn Then Return DirectCast(key, GridEXColumn)
                If TypeOf key Is String Then Return Item(CStr(key))
                Return MyBase.Item(CInt(key))
            End Get
        End Property
        Public Overloads Function Add(ByVal key As String) As GridEXColumn
            Dim c As New GridEXColumn(key)
            Add(c)
            Return c
        End Function
        Public Overloads Function Add(ByVal key As String, ByVal columnType As ColumnType) As GridEXColumn
            Dim c As New GridEXColumn(key, columnType)
            Add(c)
            Return c
        End Function
        Public Overloads Function Contains(ByVal key As String) As Boolean
            Return Item(key) IsNot Nothing
        End Function
    End Class

    Public Class GridEXColumnSet
        Public Property Key As String = ""
        Public Property Caption As String = ""
        Public Property ColumnCount As Integer = 1
        Public Property Width As Integer = 100
        Public ReadOnly Property Cells As New List(Of Tuple(Of GridEXColumn, Integer, Integer))

        ''' <summary>Places a column in the set's cell grid (row, column; spans are not kept).</summary>
        Public Sub Add(ByVal column As GridEXColumn, ByVal row As Integer, ByVal col As Integer,
                       Optional ByVal rowSpan As Integer = 1, Optional ByVal colSpan As Integer = 1)
            If column IsNot Nothing Then Cells.Add(Tuple.Create(column, row, col))
        End Sub
    End Class

    Public Class GridEXColumnSetCollection
        Inherits GridEXItemCollection(Of GridEXColumnSet)
    End Class

    Public Class GridEXGroup
        Public Property Column As GridEXColumn
        Public Property SortOrder As SortOrder = SortOrder.Ascending
        Public Property GroupPrefix As String
        Public Property HeaderCaption As String = ""

        Public Sub New()
        End Sub
        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal sortOrder As SortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridEXGroupCollection
        Inherits GridEXItemCollection(Of GridEXGroup)
    End Class

    Public Class GridEXSortKey
        Public Property Column As GridEXColumn
        Public Property SortOrder As SortOrder = SortOrder.Ascending

        Public Sub New()
        End Sub
        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal sortOrder As SortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridEXSortKeyCollection
        Inherits GridEXItemCollection(Of GridEXSortKey)
    End Class

    Public Enum LogicalOperator
        [And]
        [Or]
    End Enum

    ''' <summary>A test on one column, optionally joined with further conditions.</summary>
    Public Class GridEXFilterCondition
        Public Property Column As GridEXColumn
        Public Property ConditionOperator As ConditionOperator = ConditionOperator.Equal
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property LogicalOperator As LogicalOperator
        Public ReadOnly Property Conditions As New List(Of GridEXFilterCondition)

        Public Sub New()
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object, ByVal value2 As Object)
            Me.New(column, conditionOperator, value1)
            Me.Value2 = value2
        End Sub

        Public Sub AddCondition(ByVal condition As GridEXFilterCondition)
            Conditions.Add(condition)
        End Sub
        Public Sub AddCondition(ByVal logicalOperator As LogicalOperator, ByVal condition As GridEXFilterCondition)
            condition.LogicalOperator = logicalOperator
            Conditions.Add(condition)
        End Sub

        ''' <summary>True when the row passes this condition and the ones added to it.</summary>
        Public Function Evaluate(ByVal row As GridEXRow) As Boolean
            Dim result As Boolean = True
            If Column IsNot Nothing Then result = Test(row.Cells(Column).Value, ConditionOperator, Value1, Value2)
            For Each c As GridEXFilterCondition In Conditions
                If c.LogicalOperator = LogicalOperator.Or Then
                    result = result OrElse c.Evaluate(row)
                Else
                    result = result AndAlso c.Evaluate(row)
                End If
            Next
            Return result
        End Function

        Friend Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer
            If a Is Nothing OrElse IsDBNull(a) Then Return If(b Is Nothing OrElse IsDBNull(b), 0, -1)
            If b Is Nothing OrElse IsDBNull(b) Then Return 1
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String Then Return CDbl(a).CompareTo(CDbl(b))
            If TypeOf a Is DateTime AndAlso IsDate(b) Then Return CDate(a).CompareTo(CDate(b))
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf b Is String Then Return CDbl(a).CompareTo(CDbl(b))
            Return String.Compare(a.ToString().Trim(), b.ToString().Trim(), StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Shared Function Test(ByVal v As Object, ByVal op As ConditionOperator, ByVal v1 As Object, ByVal v2 As Object) As Boolean
            Dim s As String = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString()).ToUpperInvariant()
            Dim p As String = If(v1 Is Nothing OrElse IsDBNull(v1), "", v1.ToString()).ToUpperInvariant()
            Select Case op
                Case ConditionOperator.Equal : Return Compare(v, v1) = 0
                Case ConditionOperator.NotEqual : Return Compare(v, v1) <> 0
                Case ConditionOperator.GreaterThan : Return Compare(v, v1) > 0
                Case ConditionOperator.GreaterThanOrEqualTo : Return Compare(v, v1) >= 0
                Case ConditionOperator.LessThan : Return Compare(v, v1) < 0
                Case ConditionOperator.LessThanOrEqualTo : Return Compare(v, v1) <= 0
                Case ConditionOperator.Contains : Return s.Contains(p)
                Case ConditionOperator.NotContains : Return Not s.Contains(p)
                Case ConditionOperator.BeginsWith : Return s.StartsWith(p)
                Case ConditionOperator.EndsWith : Return s.EndsWith(p)
                Case ConditionOperator.Like : Return s Like p.Replace("%", "*").Replace("_", "?")
                Case ConditionOperator.IsEmpty : Return s.Trim() = ""
                Case ConditionOperator.NotIsEmpty : Return s.Trim() <> ""
                Case ConditionOperator.Between : Return Compare(v, v1) >= 0 AndAlso Compare(v, v2) <= 0
            End Select
            Return True
        End Function
    End Class

    ''' <summary>A condition that gives its matching rows (or one cell of them) a format style.</summary>
    Public Class GridEXFormatCondition
        Public Property Key As String = ""
        Public Property Column As GridEXColumn
        Public Property ConditionOperator As ConditionOperator = ConditionOperator.Equal
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property TargetColumn As GridEXColumn
        Public Property FilterCondition As GridEXFilterCondition
        Public Property Enabled As Boolean = True
        Public Property AllowMerge As Boolean
        Public ReadOnly Property FormatStyle As New GridEXFormatStyle

        Public Sub New()
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object, ByVal value2 As Object)
            Me.New(column, conditionOperator, value1)
            Me.Value2 = value2
        End Sub

        Public Function Evaluate(ByVal row As GridEXRow) As Boolean
            If Not Enabled Then Return False
            If FilterCondition IsNot Nothing Then Return FilterCondition.Evaluate(row)
            If Column Is Nothing Then Return False
            Return GridEXFilterCondition.Test(row.Cells(Column).Value, ConditionOperator, Value1, Value2)
        End Function
    End Class

    Public Class GridEXFormatConditionCollection
        Inherits GridEXItemCollection(Of GridEXFormatCondition)
    End Class
End Namespace
