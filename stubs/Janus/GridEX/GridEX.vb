' Stand-in for the Janus GridEX control, written for this project. It hosts a DataGridView in virtual
' mode: the grid reads the rows of its DataSource, filters, sorts and groups them into its own list of
' lines (records, group headers, group footers, new-record line, total row), and the DataGridView shows and edits them.
' A hierarchical grid shows under each record its child tables' lines (captions, records, total row) in the same places.
' CardView and SingleCard show the records as simple cards instead.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    <DefaultEvent("FormattingRow")>
    Public Class GridEX
        Inherits Control
        Implements ISupportInitialize

        Private WithEvents _grid As New DataGridView
        Private ReadOnly _groupBox As New Label
        Private ReadOnly _cards As New FlowLayoutPanel
        Private ReadOnly _headerMenu As New ContextMenuStrip
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _list As IList
        Private _props As PropertyDescriptorCollection
        Private _lines As New List(Of GridEXRow)
        Private _records As New List(Of GridEXRow)
        Private _dirty As Boolean = True
        Private _renderPending As Boolean
        Private _rendering As Boolean
        Private _pushing As Boolean
        Private ReadOnly _expanded As New Dictionary(Of String, Boolean)
        Private _current As Integer = -1
        Private _menuColumn As GridEXColumn
        Private _view As View
        Private _groupByBoxVisible As Boolean = True
        Private _filterMode As FilterMode
        Private _designLayout As GridEXLayout
        Private ReadOnly _places As New List(Of GridEXColumn)

        Public Event FormattingRow As EventHandler(Of RowLoadEventArgs)
        Public Event LoadingRow As EventHandler(Of RowLoadEventArgs)
        Public Event ColumnButtonClick As EventHandler(Of ColumnActionEventArgs)
        Public Event CellValueChanged As EventHandler(Of ColumnActionEventArgs)
        Public Event CellUpdated As EventHandler(Of ColumnActionEventArgs)
        Public Event UpdatingCell As EventHandler(Of UpdatingCellEventArgs)
        Public Event SelectionChanged As EventHandler
        Public Event CurrentCellChanged As EventHandler
        Public Event RowDoubleClick As EventHandler(Of RowActionEventArgs)
        Public Event RecordsDeleted As EventHandler
        Public Event RowDrag As EventHandler(Of RowDragEventArgs)

        Public Sub New()
            _root = NewRoot()
            _grid.Dock = DockStyle.Fill
            _grid.VirtualMode = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.RowHeadersWidth = 24
            _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _grid.BackgroundColor = SystemColors.Window
            _groupBox.Dock = DockStyle.Top
            _groupBox.Height = 22
            _groupBox.TextAlign = ContentAlignment.MiddleLeft
            _groupBox.BackColor = SystemColors.ControlDark
            _cards.Dock = DockStyle.Fill
            _cards.AutoScroll = True
            _cards.Visible = False
            _cards.BackColor = SystemColors.AppWorkspace
            Controls.Add(_grid)
            Controls.Add(_cards)
            Controls.Add(_groupBox)
            _headerMenu.Items.Add("Group by this column", Nothing, Sub() GroupByMenuColumn())
            _headerMenu.Items.Add("Remove grouping", Nothing, Sub() RootTable.Groups.Clear())
            _headerMenu.Items.Add("Sort ascending", Nothing, Sub() SortBy(_menuColumn, SortOrder.Ascending))
            _headerMenu.Items.Add("Sort descending", Nothing, Sub() SortBy(_menuColumn, SortOrder.Descending))
            _headerMenu.Items.Add("Table view / Card view", Nothing, Sub() View = If(View = View.TableView, View.CardView, View.TableView))
            AddHandler _grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _grid.Click, Sub(s, e) OnClick(e)
            AddHandler _grid.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler _grid.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler _grid.KeyPress, Sub(s, e) OnKeyPress(e)
            UpdateGroupBox()
        End Sub

        Private Function NewRoot() As GridEXTable
            Dim t As New GridEXTable()
            t.Grid = Me
            Return t
        End Function

#Region "Plain settings"
        Private _root As GridEXTable
        Public ReadOnly Property RootTable As GridEXTable
            Get
                Return _root
            End Get
        End Property
        Public Property AllowAddNew As InheritableBoolean = InheritableBoolean.False
        Public Property AllowDelete As InheritableBoolean = InheritableBoolean.False
        Public Property AllowEdit As InheritableBoolean = InheritableBoolean.True
        Public Property AllowCardSizing As Boolean = True
        Public Property AllowColumnDrag As Boolean = True
        Public Property AlternatingColors As Boolean
        Public Property AutoEdit As Boolean
        Public Property AutomaticSort As Boolean = True
        Public Property BackgroundImageDrawMode As BackgroundImageDrawMode
        Public Property BorderStyle As BorderStyle
        Public Property CellSelectionMode As CellSelectionMode = CellSelectionMode.EntireRow
        Public Property CenterSingleCard As Boolean = True
        Public Property ColumnAutoResize As Boolean
        Public Property ColumnHeaders As InheritableBoolean = InheritableBoolean.True
        Public Property ControlStyle As New GridEXControlStyle
        Public Property EditorsControlStyle As New GridEXControlStyle
        Public Property EmptyRows As Boolean
        Public Property ExternalImageList As ImageList
        Public Property ImageList As ImageList
        Public Property FilterRowInfoText As String = ""
        Public Property FlatBorderColor As Color
        Public Property FrozenColumns As Integer
        Public Property GridLineColor As Color = Color.Empty
        Public Property GridLineStyle As GridLineStyle
        Public Property GridLines As GridLines
        Public Property GroupMode As GroupMode
        Public Property GroupTotals As GroupTotals
        Public Property HideColumnsWhenGrouped As InheritableBoolean = InheritableBoolean.False
        Public Property Hierarchical As Boolean
        Public Property RowHeaders As InheritableBoolean = InheritableBoolean.Default
        Private _scrollBars As ScrollBars = ScrollBars.Automatic
        ''' <summary>Applied to the grid: Automatic is the grid's Both, which shows each bar only when it is needed.</summary>
        Public Property ScrollBars As ScrollBars
            Get
                Return _scrollBars
            End Get
            Set(ByVal value As ScrollBars)
                _scrollBars = value
                _grid.ScrollBars = If(value = ScrollBars.Automatic, System.Windows.Forms.ScrollBars.Both, CType(value, System.Windows.Forms.ScrollBars))
            End Set
        End Property
        Public Property SelectionMode As SelectionMode
        Public Property ThemedAreas As ThemedArea
        Public Property TotalRow As InheritableBoolean = InheritableBoolean.False
        Public Property VisualStyle As VisualStyle
        Public Property AlternatingRowFormatStyle As New GridEXFormatStyle
        Public Property CardCaptionFormatStyle As New GridEXFormatStyle
        Public Property CardColumnHeaderFormatStyle As New GridEXFormatStyle
        Public Property FilterRowFormatStyle As New GridEXFormatStyle
        Public Property FocusCellFormatStyle As New GridEXFormatStyle
        Public Property GroupByBoxFormatStyle As New GridEXFormatStyle
        Public Property GroupByBoxInfoFormatStyle As New GridEXFormatStyle
        Public Property GroupRowFormatStyle As New GridEXFormatStyle
        Public Property GroupTotalRowFormatStyle As New GridEXFormatStyle
        Public Property HeaderFormatStyle As New GridEXFormatStyle
        Public Property PreviewRowFormatStyle As New GridEXFormatStyle
        Public Property RowFormatStyle As New GridEXFormatStyle
        Public Property SelectedFormatStyle As New GridEXFormatStyle
        Public Property TotalRowFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property Layouts As New GridEXLayoutCollection
        Public ReadOnly Property DropDowns As New List(Of GridEX)

        Public Property View As View
            Get
                Return _view
            End Get
            Set(ByVal value As View)
                _view = value
                StructureChanged()
            End Set
        End Property
        Public Property GroupByBoxVisible As Boolean
            Get
                Return _groupByBoxVisible
            End Get
            Set(ByVal value As Boolean)
                _groupByBoxVisible = value
                UpdateGroupBox()
            End Set
        End Property
        Public Property FilterMode As FilterMode
            Get
                Return _filterMode
            End Get
            Set(ByVal value As FilterMode)
                _filterMode = value
                StructureChanged()
            End Set
        End Property

        ''' <summary>The layout set in the designer: applied when set, and again when data is bound.</summary>
        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return _designLayout
            End Get
            Set(ByVal value As GridEXLayout)
                _designLayout = value
                If value IsNot Nothing Then LoadLayout(value)
            End Set
        End Property

        Public ReadOnly Property Tables As GridEXTableCollection
            Get
                Dim l As New GridEXTableCollection
                AddTables(RootTable, l)
                Return l
            End Get
        End Property
        Private Sub AddTables(ByVal t As GridEXTable, ByVal l As GridEXTableCollection)
            l.Add(t)
            For Each c As GridEXTable In t.ChildTables
                AddTables(c, l)
            Next
        End Sub

        ''' <summary>The root table's columns.</summary>
        Public ReadOnly Property Columns As GridEXColumnCollection
            Get
                Return RootTable.Columns
            End Get
        End Property

        Public ReadOnly Property CurrentTable As GridEXTable
            Get
                Return If(GetRow()?.Table, RootTable)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
#End Region

#Region "Data binding"
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                SetDataBinding(value, _dataMember)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                SetDataBinding(_dataSource, value)
            End Set
        End Property

        ''' <summary>Binds the grid; a bound grid with no columns yet takes them from the data.</summary>
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            If _list IsNot Nothing AndAlso TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
            _dataSource = dataSource
            _dataMember = If(dataMember, "")
            _list = Nothing
            _props = Nothing
            If dataSource IsNot Nothing Then
                Dim cm As CurrencyManager = Manager()
                _list = If(cm IsNot Nothing, cm.List, ListBindingHelper.GetList(dataSource, _dataMember))
                If TypeOf _list Is ITypedList Then
                    _props = DirectCast(_list, ITypedList).GetItemProperties(Nothing)
                Else
                    _props = ListBindingHelper.GetListItemProperties(_list)
                End If
                If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf OnListChanged
                If RootTable.Columns.Count = 0 Then RetrieveStructure()
            End If
            _current = -1
            StructureChanged()
        End Sub

        Private Function Manager() As CurrencyManager
            If BindingContext Is Nothing OrElse _dataSource Is Nothing Then Return Nothing
            Try
                Return TryCast(BindingContext(_dataSource, _dataMember), CurrencyManager)
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If _dataSource IsNot Nothing AndAlso Manager() IsNot Nothing AndAlso Manager().List IsNot _list Then
                Dim keep As Boolean = RootTable.Columns.Count > 0
                SetDataBinding(_dataSource, _dataMember)
            End If
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                If Not _rendering Then _grid.Invalidate()
            ElseIf e.ListChangedType = ListChangedType.PropertyDescriptorChanged OrElse e.ListChangedType = ListChangedType.Reset Then
                If TypeOf _list Is ITypedList Then _props = DirectCast(_list, ITypedList).GetItemProperties(Nothing)
                StructureChanged()
            Else
                StructureChanged()
            End If
        End Sub

        ''' <summary>Makes the columns (and child tables) from the bound data.</summary>
        Public Sub RetrieveStructure()
            RetrieveStructure(False)
        End Sub

        Public Sub RetrieveStructure(ByVal allTables As Boolean)
            _root = NewRoot()
            If _props IsNot Nothing Then FillTable(_root, _props, _dataMember, New List(Of PropertyDescriptor))
            _expanded.Clear()
            StructureChanged()
        End Sub

        Private Sub FillTable(ByVal t As GridEXTable, ByVal props As PropertyDescriptorCollection, ByVal member As String, ByVal path As List(Of PropertyDescriptor))
            t.Key = If(member.Contains("."), member.Substring(member.LastIndexOf("."c) + 1), member)
            t.Caption = t.Key
            t.DataMember = member
            t.Props = props
            For Each p As PropertyDescriptor In props
                If GetType(IList).IsAssignableFrom(p.PropertyType) AndAlso p.PropertyType IsNot GetType(Byte()) Then
                    If path.Count < 3 Then
                        Dim ct As New GridEXTable With {.ListProperty = p}
                        t.ChildTables.Add(ct)
                        Dim childPath As New List(Of PropertyDescriptor)(path)
                        childPath.Add(p)
                        FillTable(ct, ListBindingHelper.GetListItemProperties(_list, childPath.ToArray()), p.Name, childPath)
                    End If
                    Continue For
                End If
                Dim c As GridEXColumn = t.Columns.Add(p.Name)
                c.Caption = p.DisplayName
                If p.PropertyType Is GetType(Boolean) Then c.ColumnType = ColumnType.CheckBox
                If p.PropertyType Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(p.PropertyType) Then c.ColumnType = ColumnType.Image
                c.DataTypeCode = Type.GetTypeCode(p.PropertyType)
            Next
        End Sub

        Public Sub ClearStructure()
            _root = NewRoot()
            StructureChanged()
        End Sub

        ''' <summary>Forgets the data and the structure.</summary>
        Public Sub Reset()
            _dataSource = Nothing
            _list = Nothing
            _props = Nothing
            ClearStructure()
        End Sub

        ''' <summary>Commits the edit in progress to the data source (from a CellValueChanged handler, the edit is already being ended).</summary>
        Public Sub UpdateData()
            If _grid.IsCurrentCellInEditMode AndAlso Not _pushing Then _grid.EndEdit()
            Dim cm As CurrencyManager = Manager()
            If cm IsNot Nothing Then
                cm.EndCurrentEdit()
            Else
                For Each r As GridEXRow In _records
                    r.EndEdit()
                Next
            End If
        End Sub

        Friend Function ReadField(ByVal item As Object, ByVal c As GridEXColumn) As Object
            Dim p As PropertyDescriptor = Prop(c)
            If p Is Nothing OrElse item Is Nothing Then Return Nothing
            Return p.GetValue(item)
        End Function

        Friend Sub WriteField(ByVal item As Object, ByVal c As GridEXColumn, ByVal value As Object)
            Dim p As PropertyDescriptor = Prop(c)
            If p Is Nothing OrElse item Is Nothing Then Return
            Dim t As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso t IsNot GetType(String)) Then
                value = If(TypeOf item Is DataRowView, CObj(DBNull.Value), Nothing)
            ElseIf Not t.IsInstanceOfType(value) AndAlso t IsNot GetType(Object) Then
                value = Convert.ChangeType(value, t)
            End If
            p.SetValue(item, value)
        End Sub

        Private Function Prop(ByVal c As GridEXColumn) As PropertyDescriptor
            Dim props As PropertyDescriptorCollection = If(c.Table IsNot Nothing AndAlso c.Table.Parent IsNot Nothing, c.Table.Props, _props)
            If props Is Nothing Then Return Nothing
            Return If(props.Find(If(c.DataMember <> "", c.DataMember, c.Key), True), props.Find(c.Key, True))
        End Function

        Friend Sub DeleteItem(ByVal item As Object)
            If TypeOf item Is DataRowView Then
                DirectCast(item, DataRowView).Delete()
            ElseIf _list IsNot Nothing Then
                _list.Remove(item)
            End If
        End Sub
#End Region

#Region "Lines: filter, sort, group"
        Friend Sub StructureChanged()
            _dirty = True
            UpdateGroupBox()
            If IsHandleCreated AndAlso Not _renderPending Then
                _renderPending = True
                BeginInvoke(New MethodInvoker(AddressOf Render))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Render()
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SyncCurrent))
        End Sub

        Public Overrides Sub Refresh()
            _dirty = True
            Render()
            MyBase.Refresh()
        End Sub

        Private Sub EnsureLines()
            If Not _dirty Then Return
            _dirty = False
            Dim recs As New List(Of GridEXRow)
            If _list IsNot Nothing Then
                For Each item As Object In _list
                    Dim r As New GridEXRow(Me, RowType.Record, item)
                    If Passes(r) Then recs.Add(r)
                Next
            End If
            Dim keys As New List(Of GridEXSortKey)
            For Each g As GridEXGroup In RootTable.Groups
                If g.Column IsNot Nothing Then keys.Add(New GridEXSortKey(g.Column, g.SortOrder))
            Next
            keys.AddRange(RootTable.SortKeys.Where(Function(k) k.Column IsNot Nothing))
            Sort(recs, keys)
            _records = recs
            Dim lines As New List(Of GridEXRow)
            AddLines(lines, recs, 0, "")
            If AllowAddNew = InheritableBoolean.True OrElse RootTable.AllowAddNew = InheritableBoolean.True Then lines.Add(New GridEXRow(Me, RowType.NewRecord, Nothing))
            If TotalRow = InheritableBoolean.True OrElse RootTable.TotalRow = InheritableBoolean.True Then
                Dim t As New GridEXRow(Me, RowType.TotalRow, Nothing)
                t.Records = recs
                lines.Add(t)
            End If
            For i As Integer = 0 To lines.Count - 1
                lines(i).Position = i
            Next
            _lines = lines
            If _current >= lines.Count Then _current = lines.Count - 1
            If _current < 0 AndAlso lines.Count > 0 Then _current = 0
        End Sub

        Private Shared Sub Sort(ByVal recs As List(Of GridEXRow), ByVal keys As List(Of GridEXSortKey))
            If keys.Count = 0 Then Return
            Dim idx As New Dictionary(Of GridEXRow, Integer)
            For i As Integer = 0 To recs.Count - 1
                idx(recs(i)) = i
            Next
            recs.Sort(Function(a, b)
                          For Each k As GridEXSortKey In keys
                              Dim r As Integer = GridEXFilterCondition.Compare(a.Cells(k.Column).Value, b.Cells(k.Column).Value)
                              If r <> 0 Then Return If(k.SortOrder = SortOrder.Descending, -r, r)
                          Next
                          Return idx(a).CompareTo(idx(b))
                      End Function)
        End Sub

        Private Function Passes(ByVal r As GridEXRow) As Boolean
            If r.Table.FilterCondition IsNot Nothing AndAlso Not r.Table.FilterCondition.Evaluate(r) Then Return False
            If FilterMode <> FilterMode.None Then
                For Each c As GridEXColumn In r.Table.Columns
                    If c.FilterText <> "" AndAlso Not GridEXFilterCondition.Test(r.Cells(c).Text, ConditionOperator.BeginsWith, c.FilterText, Nothing) Then Return False
                Next
            End If
            Return True
        End Function

        Private Sub AddLines(ByVal lines As List(Of GridEXRow), ByVal recs As List(Of GridEXRow), ByVal level As Integer, ByVal path As String)
            If level >= RootTable.Groups.Count OrElse RootTable.Groups(level).Column Is Nothing Then
                For Each r As GridEXRow In recs
                    r.Indent = level
                    lines.Add(r)
                    If Hierarchical Then AddChildLines(lines, r)
                Next
                Return
            End If
            Dim g As GridEXGroup = RootTable.Groups(level)
            Dim i As Integer = 0
            While i < recs.Count
                Dim v As Object = recs(i).Cells(g.Column).Value
                Dim part As New List(Of GridEXRow)
                While i < recs.Count AndAlso GridEXFilterCondition.Compare(recs(i).Cells(g.Column).Value, v) = 0
                    part.Add(recs(i))
                    i += 1
                End While
                Dim h As New GridEXRow(Me, RowType.GroupHeader, Nothing)
                h.Group = g
                h.GroupValue = v
                h.Records = part
                h.Indent = level
                h.GroupKey = path & "|" & If(v Is Nothing, "", v.ToString())
                h.GroupCaption = If(g.GroupPrefix, g.Column.Caption & ": ") & h.Cells(g.Column).Text & " (" & part.Count & ")"
                lines.Add(h)
                If h.Expanded Then AddLines(lines, part, level + 1, h.GroupKey)
                If GroupTotals <> GroupTotals.Default AndAlso GroupTotals <> GroupTotals.Never AndAlso
                   (h.Expanded OrElse GroupTotals = GroupTotals.Always OrElse GroupTotals = GroupTotals.ExpandedAndCollapsedGroups) Then
                    Dim f As New GridEXRow(Me, RowType.GroupFooter, Nothing)
                    f.Group = g
                    f.Records = part
                    f.Indent = level
                    lines.Add(f)
                End If
            End While
        End Sub

        ''' <summary>Hierarchical: under a record, for each child table a line of its captions, its records
        ''' (that pass its filter, in its sort order, each with its own child lines) and its total row.</summary>
        Private Sub AddChildLines(ByVal lines As List(Of GridEXRow), ByVal parent As GridEXRow)
            ' Child lines are always shown under their record, with nothing to collapse them. In
            ' Janus GridEX's hierarchical mode, a parent row has an expand button that shows or
            ' hides its child rows.
            For Each t As GridEXTable In parent.Table.ChildTables.Where(Function(ct) ct.ListProperty IsNot Nothing)
                Dim recs As New List(Of GridEXRow)
                For Each item As Object In DirectCast(t.ListProperty.GetValue(parent.Item), IList)
                    Dim r As New GridEXRow(Me, RowType.Record, item) With {.Table = t, .Indent = parent.Indent + 1}
                    If Passes(r) Then recs.Add(r)
                Next
                Sort(recs, t.SortKeys.Where(Function(k) k.Column IsNot Nothing).ToList())
                lines.Add(New GridEXRow(Me, RowType.TotalRow, Nothing) With {.Table = t, .Indent = parent.Indent + 1, .Captions = True})
                For Each r As GridEXRow In recs
                    lines.Add(r)
                    AddChildLines(lines, r)
                Next
                If t.TotalRow = InheritableBoolean.True Then lines.Add(New GridEXRow(Me, RowType.TotalRow, Nothing) With {.Table = t, .Records = recs, .Indent = parent.Indent + 1})
            Next
        End Sub

        Friend Function IsExpanded(ByVal key As String) As Boolean
            Dim v As Boolean
            If _expanded.TryGetValue(key, v) Then Return v
            Return GroupMode <> GroupMode.Collapsed
        End Function

        Friend Sub SetExpanded(ByVal key As String, ByVal value As Boolean)
            _expanded(key) = value
            StructureChanged()
        End Sub

        Public Sub ExpandGroups()
            SetAllGroups(True)
        End Sub

        Public Sub CollapseGroups()
            SetAllGroups(False)
        End Sub

        Private Sub SetAllGroups(ByVal value As Boolean)
            EnsureLines()
            Dim keys As New List(Of String)
            Collect(_records, 0, "", keys)
            For Each k As String In keys
                _expanded(k) = value
            Next
            StructureChanged()
        End Sub

        Private Sub Collect(ByVal recs As List(Of GridEXRow), ByVal level As Integer, ByVal path As String, ByVal keys As List(Of String))
            If level >= RootTable.Groups.Count OrElse RootTable.Groups(level).Column Is Nothing Then Return
            For Each grp In recs.GroupBy(Function(r) If(r.Cells(RootTable.Groups(level).Column).Value, "").ToString())
                keys.Add(path & "|" & grp.Key)
                Collect(grp.ToList(), level + 1, path & "|" & grp.Key, keys)
            Next
        End Sub

        Friend Function Aggregate(ByVal recs As List(Of GridEXRow), ByVal c As GridEXColumn, ByVal f As AggregateFunction) As Object
            If recs Is Nothing Then Return Nothing
            If f = AggregateFunction.Count Then Return recs.Count
            Dim nums As New List(Of Double)
            For Each r As GridEXRow In recs
                Dim v As Object = r.Cells(c).Value
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) Then nums.Add(CDbl(v))
            Next
            If nums.Count = 0 Then Return If(f = AggregateFunction.Sum, CObj(0D), Nothing)
            Select Case f
                Case AggregateFunction.Sum : Return CDec(nums.Sum())
                Case AggregateFunction.Average : Return CDec(nums.Average())
                Case AggregateFunction.Min : Return CDec(nums.Min())
                Case AggregateFunction.Max : Return CDec(nums.Max())
            End Select
            Return Nothing
        End Function

        ''' <summary>The aggregate of a column over the records that pass the grid's filter (and the given one).</summary>
        Public Function GetTotal(ByVal column As GridEXColumn, ByVal aggregateFunction As AggregateFunction) As Object
            Return GetTotal(column, aggregateFunction, Nothing)
        End Function

        Public Function GetTotal(ByVal column As GridEXColumn, ByVal aggregateFunction As AggregateFunction, ByVal filter As GridEXFilterCondition) As Object
            EnsureLines()
            Dim recs As List(Of GridEXRow) = _records
            If filter IsNot Nothing Then recs = recs.Where(Function(r) filter.Evaluate(r)).ToList()
            Return Aggregate(recs, column, aggregateFunction)
        End Function

        Public Sub RemoveFilters()
            RootTable.FilterCondition = Nothing
            For Each c As GridEXColumn In RootTable.Columns
                c.FilterText = ""
            Next
            StructureChanged()
        End Sub

        Private Sub SortBy(ByVal c As GridEXColumn, ByVal order As SortOrder)
            If c Is Nothing Then Return
            RootTable.SortKeys.Clear()
            RootTable.SortKeys.Add(New GridEXSortKey(c, order))
        End Sub

        Private Sub GroupByMenuColumn()
            If _menuColumn IsNot Nothing AndAlso Not RootTable.Groups.Any(Function(g) g.Column Is _menuColumn) Then
                RootTable.Groups.Add(New GridEXGroup(_menuColumn, SortOrder.Ascending))
            End If
        End Sub

        ''' <summary>
        ''' The group-by box is a plain label that only lists the groups, and columns are grouped
        ''' from the header's right-click menu. In Janus GridEX, a column header is dragged into the
        ''' box to group by it.
        ''' </summary>
        Private Sub UpdateGroupBox()
            _groupBox.Visible = _groupByBoxVisible
            If RootTable Is Nothing OrElse RootTable.Groups.Count = 0 Then
                _groupBox.Text = "Right-click a column header to group by that column."
            Else
                _groupBox.Text = "Grouped by: " & String.Join(" > ", RootTable.Groups.Where(Function(g) g.Column IsNot Nothing).Select(Function(g) g.Column.Caption))
            End If
            If GroupByBoxFormatStyle IsNot Nothing AndAlso GroupByBoxFormatStyle.BackColor <> Color.Empty Then _groupBox.BackColor = GroupByBoxFormatStyle.BackColor
            If GroupByBoxInfoFormatStyle IsNot Nothing AndAlso GroupByBoxInfoFormatStyle.ForeColor <> Color.Empty Then _groupBox.ForeColor = GroupByBoxInfoFormatStyle.ForeColor
        End Sub
#End Region

#Region "Rows and values"
        ''' <summary>Number of lines shown (records, group headers and footers, new-record line, total row).</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureLines()
                Return _lines.Count
            End Get
        End Property

        ''' <summary>Number of records that pass the filters.</summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                EnsureLines()
                Return _records.Count
            End Get
        End Property

        ''' <summary>Position of the current line.</summary>
        Public Property Row As Integer
            Get
                EnsureLines()
                Return _current
            End Get
            Set(ByVal value As Integer)
                EnsureLines()
                If value < -1 OrElse value >= _lines.Count Then Return
                _current = value
                SyncCurrent()
            End Set
        End Property

        Public Property Col As Integer
            Get
                Return If(_grid.CurrentCell Is Nothing, 0, _grid.CurrentCell.ColumnIndex)
            End Get
            Set(ByVal value As Integer)
                If _grid.CurrentRow IsNot Nothing AndAlso value >= 0 AndAlso value < _grid.ColumnCount Then _grid.CurrentCell = _grid.CurrentRow.Cells(value)
            End Set
        End Property

        Public Property CurrentColumn As GridEXColumn
            Get
                If _grid.CurrentCell Is Nothing Then Return Nothing
                Return TryCast(_grid.Columns(_grid.CurrentCell.ColumnIndex).Tag, GridEXColumn)
            End Get
            Set(ByVal value As GridEXColumn)
                For Each dc As DataGridViewColumn In _grid.Columns
                    If dc.Tag Is value AndAlso _grid.CurrentRow IsNot Nothing Then _grid.CurrentCell = _grid.CurrentRow.Cells(dc.Index)
                Next
            End Set
        End Property

        Public Function GetRow() As GridEXRow
            EnsureLines()
            If _current < 0 OrElse _current >= _lines.Count Then Return Nothing
            Return _lines(_current)
        End Function

        Public Function GetRow(ByVal position As Integer) As GridEXRow
            EnsureLines()
            If position < 0 OrElse position >= _lines.Count Then Return Nothing
            Return _lines(position)
        End Function

        ''' <summary>All records that pass the filters, in display order.</summary>
        Public Function GetRows() As GridEXRow()
            EnsureLines()
            Return _records.ToArray()
        End Function

        Public Function GetCheckedRows() As GridEXRow()
            EnsureLines()
            Return _records.Where(Function(r) r.IsChecked).ToArray()
        End Function

        Public Property CurrentRow As GridEXRow
            Get
                Return GetRow()
            End Get
            Set(ByVal value As GridEXRow)
                If value IsNot Nothing Then Row = value.Position
            End Set
        End Property

        ''' <summary>A value of the current line by column key, caption or index.</summary>
        Public Function GetValue(ByVal column As Object) As Object
            Dim r As GridEXRow = GetRow()
            If r Is Nothing Then Return Nothing
            Return r.Cells(column).Value
        End Function

        Public Sub SetValue(ByVal column As Object, ByVal value As Object)
            Dim r As GridEXRow = GetRow()
            If r Is Nothing Then Return
            r.Cells(column).Value = value
            _grid.Invalidate()
        End Sub

        Public ReadOnly Property SelectedItems As GridEXSelectedItemCollection
            Get
                EnsureLines()
                Dim l As New List(Of GridEXSelectedItem)
                For Each i As Integer In SelectedPositions()
                    l.Add(New GridEXSelectedItem(_lines(i)))
                Next
                Return New GridEXSelectedItemCollection(Me, l)
            End Get
        End Property

        Private Function SelectedPositions() As List(Of Integer)
            Dim l As New List(Of Integer)
            Dim off As Integer = FilterOffset()
            For Each r As DataGridViewRow In _grid.SelectedRows
                If r.Index - off >= 0 AndAlso r.Index - off < _lines.Count Then l.Add(r.Index - off)
            Next
            If l.Count = 0 AndAlso _current >= 0 AndAlso _current < _lines.Count AndAlso Not _grid.IsHandleCreated Then l.Add(_current)
            If l.Count = 0 AndAlso _current >= 0 AndAlso _current < _lines.Count AndAlso _grid.CurrentRow IsNot Nothing Then l.Add(_current)
            l.RemoveAll(Function(i) _lines(i).RowType <> RowType.Record)
            l.Sort()
            Return l
        End Function

        Friend Sub ClearSelection()
            _grid.ClearSelection()
        End Sub

        Public Sub MoveFirst()
            Row = 0
        End Sub

        Public Sub MoveLast()
            Row = RowCount - 1
        End Sub

        Public Sub MoveNext()
            Row = Row + 1
        End Sub

        Public Sub MovePrevious()
            Row = Row - 1
        End Sub

        ''' <summary>Goes to the new-record line; a row is added only when the user types into it (as in Janus).</summary>
        Public Sub MoveToNewRecord()
            EnsureLines()
            Dim i As Integer = _lines.FindIndex(Function(l) l.RowType = RowType.NewRecord)
            If i >= 0 Then Row = i
        End Sub

        ''' <summary>Deletes the selected records and raises RecordsDeleted.</summary>
        Public Sub Delete()
            ' An open editor is cancelled first, else its value would go into the line that moves up.
            If _grid.IsCurrentCellInEditMode Then _grid.CancelEdit()
            EnsureLines()
            Dim items As New List(Of Object)
            For Each i As Integer In SelectedPositions()
                If _lines(i).RowType = RowType.Record Then items.Add(_lines(i).Item)
            Next
            If items.Count = 0 Then Return
            For Each it As Object In items
                DeleteItem(it)
            Next
            StructureChanged()
            RaiseEvent RecordsDeleted(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Moves to the next record (from startRow, in the given direction) whose value fits.</summary>
        Public Function Find(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value As Object, ByVal startRow As Integer, ByVal direction As Integer) As Boolean
            EnsureLines()
            Dim stp As Integer = If(direction < 0, -1, 1)
            Dim i As Integer = If(startRow < 0, If(stp > 0, 0, _lines.Count - 1), startRow)
            While i >= 0 AndAlso i < _lines.Count
                If _lines(i).RowType = RowType.Record AndAlso _lines(i).Table Is column.Table AndAlso GridEXFilterCondition.Test(_lines(i).Cells(column).Value, conditionOperator, value, Nothing) Then
                    Row = i
                    Return True
                End If
                i += stp
            End While
            Return False
        End Function

        Public Function FindAll(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value As Object) As Integer
            EnsureLines()
            Dim n As Integer = 0
            For Each r As GridEXRow In _records
                If GridEXFilterCondition.Test(r.Cells(column).Value, conditionOperator, value, Nothing) Then n += 1
            Next
            Return n
        End Function

        ''' <summary>The area under the mouse pointer.</summary>
        Public Function HitTest() As GridArea
            Dim p As Point = PointToClient(MousePosition)
            Return HitTest(p.X, p.Y)
        End Function

        Public Function HitTest(ByVal x As Integer, ByVal y As Integer) As GridArea
            If Not _grid.Visible Then Return If(_cards.Visible, GridArea.Record, GridArea.Nowhere)
            Dim p As Point = _grid.PointToClient(PointToScreen(New Point(x, y)))
            Dim h As DataGridView.HitTestInfo = _grid.HitTest(p.X, p.Y)
            Select Case h.Type
                Case DataGridViewHitTestType.ColumnHeader : Return GridArea.ColumnHeader
                Case DataGridViewHitTestType.RowHeader : Return GridArea.RowHeader
                Case DataGridViewHitTestType.Cell
                    Dim r As GridEXRow = LineAt(h.RowIndex)
                    If r Is Nothing Then Return GridArea.FilterRow
                    Select Case r.RowType
                        Case RowType.GroupHeader : Return GridArea.GroupRow
                        Case RowType.Record : Return GridArea.Cell
                    End Select
                    Return GridArea.TotalRow
            End Select
            Return GridArea.Nowhere
        End Function

        ''' <summary>Position of the line at a point of the grid, or -1.</summary>
        Public Function RowPositionFromPoint() As Integer
            Dim p As Point = PointToClient(MousePosition)
            Return RowPositionFromPoint(p.X, p.Y)
        End Function

        Public Function RowPositionFromPoint(ByVal x As Integer, ByVal y As Integer) As Integer
            Dim p As Point = _grid.PointToClient(PointToScreen(New Point(x, y)))
            Dim h As DataGridView.HitTestInfo = _grid.HitTest(p.X, p.Y)
            Dim r As GridEXRow = If(h.RowIndex >= 0, LineAt(h.RowIndex), Nothing)
            Return If(r Is Nothing, -1, r.Position)
        End Function

        ''' <summary>Sizes the columns to their caption and values (the first 500 records).</summary>
        Public Sub AutoSizeColumns()
            AutoSizeColumns(RootTable)
        End Sub

        Public Sub AutoSizeColumns(ByVal table As GridEXTable)
            EnsureLines()
            Dim f As Font = If(Font, DefaultFont)
            For Each c As GridEXColumn In table.Columns
                Dim w As Integer = TextRenderer.MeasureText(c.Caption, f).Width + 16
                If c.ColumnType = ColumnType.Image AndAlso c.BoundImageSize.Width > 0 Then w = Math.Max(w, c.BoundImageSize.Width + 4)
                For Each r As GridEXRow In If(table Is RootTable, _records, _lines.Where(Function(l) l.Table Is table AndAlso l.RowType = RowType.Record)).Take(500)
                    w = Math.Max(w, TextRenderer.MeasureText(r.Cells(c).Text, f).Width + 8)
                Next
                c.Width = Math.Min(w, 400)
            Next
        End Sub
#End Region

#Region "Layouts"
        ''' <summary>The current layout as a GridEXLayout whose LayoutString is this stand-in's XML.</summary>
        Public Function GetLayout() As GridEXLayout
            Return New GridEXLayout(GridEXLayoutWriter.Write(Me))
        End Function

        Public Sub LoadLayout(ByVal layout As GridEXLayout)
            If layout IsNot Nothing AndAlso GridEXLayoutWriter.Apply(Me, layout.LayoutString) Then StructureChanged()
        End Sub

        Public Sub SaveLayoutFile(ByVal stream As IO.Stream)
            Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(GridEXLayoutWriter.Write(Me))
            stream.Write(b, 0, b.Length)
            stream.Flush()
        End Sub

        Public Sub LoadLayoutFile(ByVal stream As IO.Stream)
            Dim text As String = New IO.StreamReader(stream, System.Text.Encoding.UTF8).ReadToEnd()
            If Not GridEXLayoutWriter.Apply(Me, text) Then Throw New FormatException("Not a GridEX layout file.")
            StructureChanged()
        End Sub

        Public Sub SaveLayoutFile(ByVal fileName As String)
            Using s As New IO.FileStream(fileName, IO.FileMode.Create)
                SaveLayoutFile(s)
            End Using
        End Sub

        Public Sub LoadLayoutFile(ByVal fileName As String)
            Using s As New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)
                LoadLayoutFile(s)
            End Using
        End Sub
#End Region

#Region "Showing"
        Private Function FilterOffset() As Integer
            Return If(FilterMode = FilterMode.Automatic, 1, 0)
        End Function

        Private Function LineAt(ByVal gridRow As Integer) As GridEXRow
            Dim i As Integer = gridRow - FilterOffset()
            If i < 0 OrElse i >= _lines.Count Then Return Nothing
            Return _lines(i)
        End Function

        ''' <summary>The column a line shows at a place of the grid: a child table's line shows its own visible columns in order.</summary>
        Private Function ColumnAt(ByVal r As GridEXRow, ByVal index As Integer) As GridEXColumn
            Dim c As GridEXColumn = TryCast(_grid.Columns(index).Tag, GridEXColumn)
            If r.Table Is RootTable Then Return If(_places.Contains(c), Nothing, c)
            Dim cols As List(Of GridEXColumn) = r.Table.VisibleColumns()
            Return If(index < cols.Count, cols(index), Nothing)
        End Function

        Private Function Editable(ByVal c As GridEXColumn) As Boolean
            Return AllowEdit <> InheritableBoolean.False AndAlso RootTable.AllowEdit <> InheritableBoolean.False AndAlso
                   c.EditType <> EditType.NoEdit AndAlso c.ColumnType <> ColumnType.Image
        End Function

        ''' <summary>Rebuilds the lines and shows them in the DataGridView (or as cards).</summary>
        Private Sub Render()
            ' The records picked stay picked when the same lines are shown again (Mono refreshes a grid whose Enabled changes).
            Dim picked As List(Of Object) = If(_renderPending, New List(Of Object), SelectedPositions().Select(Function(i) _lines(i).Item).ToList())
            _renderPending = False
            If _rendering Then Return
            _rendering = True
            Try
                EnsureLines()
                _cards.Visible = View <> View.TableView
                _grid.Visible = Not _cards.Visible
                If _cards.Visible Then
                    RenderCards()
                    Return
                End If
                Dim col As Integer = Me.Col ' kept, so that typing goes on in the same column (e.g. of a record just added)
                _grid.RowCount = 0
                Dim cols As List(Of GridEXColumn) = RootTable.VisibleColumns()
                If HideColumnsWhenGrouped = InheritableBoolean.True Then cols.RemoveAll(Function(c) RootTable.Groups.Any(Function(g) g.Column Is c))
                ' Hierarchical: a child table's lines show its visible columns in the grid's places, so the grid has as many as its widest table.
                Dim levels As List(Of List(Of GridEXColumn)) = If(Hierarchical, Tables.Skip(1).Select(Function(t) t.VisibleColumns()).ToList(), New List(Of List(Of GridEXColumn)))
                Dim extra As Integer = levels.Select(Function(l) l.Count - cols.Count).DefaultIfEmpty(0).Max()
                While _places.Count < extra
                    _places.Add(New GridEXColumn With {.Width = 0})
                End While
                cols.AddRange(_places.Take(extra))
                If Not SameColumns(cols) Then
                    _grid.Columns.Clear()
                    For Each c As GridEXColumn In cols
                        Dim dc As DataGridViewColumn = DirectCast(Activator.CreateInstance(ColumnKind(c)), DataGridViewColumn)
                        If TypeOf dc Is DataGridViewImageColumn Then DirectCast(dc, DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Zoom
                        dc.Tag = c
                        dc.SortMode = DataGridViewColumnSortMode.Programmatic
                        _grid.Columns.Add(dc)
                    Next
                End If
                For i As Integer = 0 To cols.Count - 1
                    Dim c As GridEXColumn = cols(i)
                    Dim dc As DataGridViewColumn = _grid.Columns(i)
                    dc.HeaderText = c.Caption
                    dc.Width = Math.Max(levels.Where(Function(l) l.Count > dc.Index).Select(Function(l) l(dc.Index).Width).DefaultIfEmpty(0).Max(), Math.Max(c.Width, 5))
                    dc.ReadOnly = Not Editable(c)
                    dc.Frozen = i < FrozenColumns
                    Dim k As GridEXSortKey = RootTable.SortKeys.FirstOrDefault(Function(s) s.Column Is c)
                    dc.HeaderCell.SortGlyphDirection = If(k Is Nothing, Global.System.Windows.Forms.SortOrder.None,
                        If(k.SortOrder = SortOrder.Descending, Global.System.Windows.Forms.SortOrder.Descending, Global.System.Windows.Forms.SortOrder.Ascending))
                    dc.DefaultCellStyle = New DataGridViewCellStyle()
                    c.CellStyle.ApplyTo(dc.DefaultCellStyle, Font)
                Next
                _grid.AutoSizeColumnsMode = If(ColumnAutoResize, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                _grid.ColumnHeadersVisible = ColumnHeaders <> InheritableBoolean.False
                _grid.RowHeadersVisible = RowHeaders = InheritableBoolean.True
                _grid.MultiSelect = SelectionMode = SelectionMode.MultipleSelection
                _grid.ReadOnly = AllowEdit = InheritableBoolean.False OrElse RootTable.AllowEdit = InheritableBoolean.False
                If GridLineColor <> Color.Empty Then _grid.GridColor = GridLineColor
                _grid.ColumnHeadersDefaultCellStyle = New DataGridViewCellStyle(_grid.DefaultCellStyle) With {.BackColor = SystemColors.Control}
                HeaderFormatStyle.ApplyTo(_grid.ColumnHeadersDefaultCellStyle, Font)
                RootTable.HeaderFormatStyle.ApplyTo(_grid.ColumnHeadersDefaultCellStyle, Font)
                _grid.EnableHeadersVisualStyles = False
                _grid.RowCount = If(_grid.ColumnCount = 0, 0, _lines.Count + FilterOffset()) ' no columns: nothing to show
                If FilterOffset() = 1 AndAlso _grid.RowCount > 0 Then _grid.Rows(0).Frozen = True
                SyncCurrent()
                Me.Col = col
                For i As Integer = 0 To _grid.RowCount - FilterOffset() - 1
                    If picked.Contains(_lines(i).Item) Then _grid.Rows(i + FilterOffset()).Selected = True
                Next
                _grid.Invalidate()
            Finally
                _rendering = False
            End Try
        End Sub

        Private Shared Function ColumnKind(ByVal c As GridEXColumn) As Type
            If c.ColumnType = ColumnType.CheckBox Then Return GetType(DataGridViewCheckBoxColumn)
            If c.ColumnType = ColumnType.Image Then Return GetType(DataGridViewImageColumn)
            If c.ButtonStyle <> ButtonStyle.NoButton Then Return GetType(DataGridViewButtonColumn)
            Return GetType(DataGridViewTextBoxColumn)
        End Function

        Private Function SameColumns(ByVal cols As List(Of GridEXColumn)) As Boolean
            If cols.Count <> _grid.Columns.Count Then Return False
            For i As Integer = 0 To cols.Count - 1
                Dim old As GridEXColumn = TryCast(_grid.Columns(i).Tag, GridEXColumn)
                If old IsNot cols(i) OrElse _grid.Columns(i).GetType() IsNot ColumnKind(cols(i)) Then Return False
            Next
            Return True
        End Function

        Private Sub SyncCurrent()
            If _rendering AndAlso _grid.RowCount = 0 Then Return
            Dim gr As Integer = _current + FilterOffset()
            If View = View.TableView AndAlso _current >= 0 AndAlso gr < _grid.RowCount AndAlso _grid.ColumnCount > 0 Then
                Dim was As Boolean = _rendering
                _rendering = True
                Try
                    Dim col As Integer = If(_grid.CurrentCell Is Nothing, 0, _grid.CurrentCell.ColumnIndex)
                    If col >= _grid.ColumnCount Then col = 0
                    _grid.CurrentCell = _grid.Rows(gr).Cells(col)
                Catch ex As InvalidOperationException
                Finally
                    _rendering = was
                End Try
            End If
            MoveManager()
        End Sub

        Private Sub MoveManager()
            Dim r As GridEXRow = GetRow()
            Dim cm As CurrencyManager = Manager()
            If cm Is Nothing OrElse r Is Nothing OrElse r.Item Is Nothing OrElse _list Is Nothing Then Return
            Dim i As Integer = _list.IndexOf(r.Item)
            If i >= 0 AndAlso i < cm.Count AndAlso cm.Position <> i Then cm.Position = i
        End Sub

        ''' <summary>Raises LoadingRow and FormattingRow once for a line.</summary>
        Friend Sub LoadLine(ByVal r As GridEXRow)
            If r.Formatted Then Return
            r.Formatted = True
            RaiseEvent LoadingRow(Me, New RowLoadEventArgs(r))
            RaiseEvent FormattingRow(Me, New RowLoadEventArgs(r))
        End Sub

        Private Sub _grid_CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles _grid.CellValueNeeded
            If e.ColumnIndex >= _grid.Columns.Count Then Return
            Dim c As GridEXColumn = TryCast(_grid.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If c Is Nothing Then Return
            If e.RowIndex < FilterOffset() Then
                e.Value = If(c.ColumnType = ColumnType.Text, CObj(c.FilterText), Nothing)
                Return
            End If
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If r Is Nothing OrElse r.RowType = RowType.GroupHeader Then Return
            c = ColumnAt(r, e.ColumnIndex)
            If c Is Nothing Then Return
            If r.Captions Then
                e.Value = c.Caption
                Return
            End If
            LoadLine(r)
            Dim cell As GridEXCell = r.Cells(c)
            Select Case c.ColumnType
                Case ColumnType.CheckBox
                    Dim v As Object = cell.Value
                    e.Value = If(v Is Nothing OrElse IsDBNull(v), False, CBool(v))
                Case ColumnType.Image
                    e.Value = ToImage(If(cell.Image, cell.Value))
                Case Else
                    e.Value = cell.Text
            End Select
        End Sub

        Private Shared Function ToImage(ByVal v As Object) As Image
            If TypeOf v Is Image Then Return DirectCast(v, Image)
            If TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length > 0 Then
                Try
                    Return Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As ArgumentException
                End Try
            End If
            Return Nothing
        End Function

        Private Sub _grid_CellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles _grid.CellValuePushed
            Dim c As GridEXColumn = TryCast(_grid.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If c Is Nothing Then Return
            If e.RowIndex < FilterOffset() Then
                c.FilterText = If(e.Value, "").ToString()
                _current = -1
                StructureChanged()
                Return
            End If
            Dim r As GridEXRow = LineAt(e.RowIndex)
            ' A value typed into the new-record line adds a record to the bound list (committed by UpdateData or a move).
            If r IsNot Nothing AndAlso r.RowType = RowType.NewRecord AndAlso Manager() IsNot Nothing Then
                Manager().AddNew()
                r = New GridEXRow(Me, RowType.Record, Manager().Current)
            End If
            If r Is Nothing OrElse r.RowType <> RowType.Record Then Return
            c = ColumnAt(r, e.ColumnIndex)
            If c Is Nothing Then Return
            Dim args As New UpdatingCellEventArgs(c, r.Cells(c).Value, e.Value)
            RaiseEvent UpdatingCell(Me, args)
            If args.Cancel Then Return
            Try
                r.Cells(c).Value = args.Value
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException
                Return
            End Try
            ' A value picked from the column's drop-down is that drop-down's current row (matched on its first column).
            Dim dd As GridEX = TryCast(c.DropDown, GridEX)
            If dd IsNot Nothing Then dd.Row = Array.FindIndex(dd.GetRows(), Function(x) CStr(If(x.Cells(0).Value, "")).Trim() = CStr(If(args.Value, "")).Trim())
            _pushing = True
            Try
                ' Both events are raised only after the value has been written to the record. In
                ' Janus GridEX, CellValueChanged is raised while the editor's value changes,
                ' before the cell is updated, and CellUpdated is raised after.
                RaiseEvent CellUpdated(Me, New ColumnActionEventArgs(c))
                RaiseEvent CellValueChanged(Me, New ColumnActionEventArgs(c))
            Finally
                _pushing = False
            End Try
        End Sub

        ' A check box takes its new value at the click, as in Janus.
        Private Sub _grid_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles _grid.CellContentClick
            If _grid.IsCurrentCellInEditMode AndAlso TypeOf _grid.CurrentCell Is DataGridViewCheckBoxCell Then _grid.EndEdit()
        End Sub

        Private Sub _grid_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles _grid.CellBeginEdit
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If e.RowIndex >= FilterOffset() AndAlso (r Is Nothing OrElse (r.RowType <> RowType.Record AndAlso r.RowType <> RowType.NewRecord)) Then e.Cancel = True
        End Sub

        Private Sub _grid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles _grid.CellFormatting
            Dim c As GridEXColumn = TryCast(_grid.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If c Is Nothing OrElse e.RowIndex < 0 Then Return
            If e.RowIndex < FilterOffset() Then
                e.CellStyle.BackColor = If(FilterRowFormatStyle.BackColor <> Color.Empty, FilterRowFormatStyle.BackColor, Color.LightYellow)
                FilterRowFormatStyle.ApplyTo(e.CellStyle, Font)
                Return
            End If
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If r Is Nothing Then Return
            c = ColumnAt(r, e.ColumnIndex)
            ' A child table's line takes its own column's style, not that of the root column in whose place it shows.
            If r.Table IsNot RootTable Then e.CellStyle = New DataGridViewCellStyle(_grid.DefaultCellStyle)
            ' Its text in an image column's place is drawn by CellPainting: the image cell would take it for an image.
            If r.Table IsNot RootTable AndAlso TypeOf _grid.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then e.Value = Nothing
            If r.Indent > 0 AndAlso e.ColumnIndex = 0 Then e.CellStyle.Padding = New Padding(r.Indent * 12, 0, 0, 0)
            If c Is Nothing Then Return
            If r.Table IsNot RootTable Then c.CellStyle.ApplyTo(e.CellStyle, Font)
            If r.Captions Then
                e.CellStyle.BackColor = SystemColors.Control
                r.Table.HeaderFormatStyle.ApplyTo(e.CellStyle, Font)
                Return
            End If
            LoadLine(r)
            Select Case r.RowType
                Case RowType.Record
                    RowFormatStyle.ApplyTo(e.CellStyle, Font)
                    r.Table.RowFormatStyle.ApplyTo(e.CellStyle, Font)
                    If AlternatingColors AndAlso r.Position Mod 2 = 1 Then
                        e.CellStyle.BackColor = If(AlternatingRowFormatStyle.BackColor <> Color.Empty, AlternatingRowFormatStyle.BackColor, Color.WhiteSmoke)
                    End If
                    For Each fc As GridEXFormatCondition In r.Table.FormatConditions
                        If (fc.TargetColumn Is Nothing OrElse fc.TargetColumn Is c) AndAlso fc.Evaluate(r) Then fc.FormatStyle.ApplyTo(e.CellStyle, Font)
                    Next
                Case RowType.GroupFooter, RowType.GroupTotalRow
                    e.CellStyle.BackColor = Color.Gainsboro
                    GroupTotalRowFormatStyle.ApplyTo(e.CellStyle, Font)
                Case RowType.TotalRow
                    e.CellStyle.BackColor = Color.LightGray
                    e.CellStyle.Font = New Font(If(Font, DefaultFont), FontStyle.Bold)
                    TotalRowFormatStyle.ApplyTo(e.CellStyle, Font)
            End Select
            If r.Cells(c) IsNot Nothing AndAlso r.Cells(c).HasStyle Then r.Cells(c).FormatStyle.ApplyTo(e.CellStyle, Font)
            If SelectedFormatStyle.BackColor <> Color.Empty Then e.CellStyle.SelectionBackColor = SelectedFormatStyle.BackColor
            If SelectedFormatStyle.ForeColor <> Color.Empty Then e.CellStyle.SelectionForeColor = SelectedFormatStyle.ForeColor
        End Sub

        Private Sub _grid_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles _grid.CellPainting
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If (r Is Nothing OrElse r.RowType <> RowType.Record OrElse r.Table IsNot RootTable) AndAlso Not TypeOf _grid.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                e.PaintBackground(e.CellBounds, False)
                If TypeOf e.Value Is String Then TextRenderer.DrawText(e.Graphics, CStr(e.Value), e.CellStyle.Font, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                e.Handled = True
            End If
            If r Is Nothing OrElse r.RowType <> RowType.GroupHeader Then Return
            Dim back As Color = If(GroupRowFormatStyle.BackColor <> Color.Empty, GroupRowFormatStyle.BackColor, SystemColors.ControlLight)
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, e.CellBounds)
            End Using
            e.Handled = True
        End Sub

        Private Sub _grid_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs) Handles _grid.RowPostPaint
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If r Is Nothing OrElse r.RowType <> RowType.GroupHeader Then Return
            LoadLine(r)
            Dim fore As Color = If(GroupRowFormatStyle.ForeColor <> Color.Empty, GroupRowFormatStyle.ForeColor, SystemColors.ControlText)
            Dim x As Integer = If(_grid.RowHeadersVisible, _grid.RowHeadersWidth, 0) + 4 + r.Indent * 12
            Dim box As New Rectangle(x, e.RowBounds.Y, Math.Max(e.RowBounds.Width - x, 1), e.RowBounds.Height)
            Dim f As New Font(If(Font, DefaultFont), FontStyle.Bold)
            TextRenderer.DrawText(e.Graphics, If(r.Expanded, "[-] ", "[+] ") & r.GroupCaption, f, box, fore,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End Sub

        Private Sub _grid_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles _grid.CellClick
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If r Is Nothing OrElse e.ColumnIndex < 0 Then Return
            If r.RowType = RowType.GroupHeader Then
                r.Expanded = Not r.Expanded
            ElseIf r.RowType = RowType.Record AndAlso TypeOf _grid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
                RaiseEvent ColumnButtonClick(Me, New ColumnActionEventArgs(DirectCast(_grid.Columns(e.ColumnIndex).Tag, GridEXColumn)))
            End If
        End Sub

        Private Sub _grid_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles _grid.CellDoubleClick
            Dim r As GridEXRow = LineAt(e.RowIndex)
            If r IsNot Nothing AndAlso r.RowType = RowType.Record Then RaiseEvent RowDoubleClick(Me, New RowActionEventArgs(r))
        End Sub

        Private Sub _grid_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles _grid.ColumnHeaderMouseClick
            Dim c As GridEXColumn = TryCast(_grid.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If c Is Nothing Then Return
            If e.Button = MouseButtons.Right Then
                _menuColumn = c
                _headerMenu.Show(_grid, _grid.PointToClient(MousePosition))
            ElseIf AutomaticSort Then
                Dim k As GridEXSortKey = RootTable.SortKeys.FirstOrDefault(Function(s) s.Column Is c)
                SortBy(c, If(k IsNot Nothing AndAlso k.SortOrder = SortOrder.Ascending, SortOrder.Descending, SortOrder.Ascending))
            End If
        End Sub

        Private Sub _grid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _grid.CurrentCellChanged
            If _rendering OrElse _grid.CurrentCell Is Nothing Then Return
            Dim r As GridEXRow = LineAt(_grid.CurrentCell.RowIndex)
            If r IsNot Nothing AndAlso r.Position <> _current Then
                _current = r.Position
                MoveManager()
                RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            End If
            RaiseEvent CurrentCellChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub _grid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _grid.KeyDown
            OnKeyDown(e)
            If e.KeyCode = Keys.Delete AndAlso Not _grid.IsCurrentCellInEditMode AndAlso
               (AllowDelete = InheritableBoolean.True OrElse RootTable.AllowDelete = InheritableBoolean.True) Then
                Delete()
                e.Handled = True
            End If
        End Sub

        Private Sub _grid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles _grid.DataError
            e.ThrowException = False
        End Sub

        ' A form's Validate before a save ends the cell edit, as .NET's DataGridView does on Validating and Mono's does not.
        Private Sub _grid_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles _grid.Validating
            If _grid.IsCurrentCellInEditMode Then _grid.EndEdit()
        End Sub

        Private Sub _grid_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _grid.MouseMove
            OnMouseMove(e)
            If e.Button = MouseButtons.Left AndAlso _grid.CurrentRow IsNot Nothing AndAlso _grid.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.Cell Then
                Dim r As GridEXRow = GetRow()
                If r IsNot Nothing AndAlso r.RowType = RowType.Record AndAlso Not _grid.IsCurrentCellInEditMode AndAlso _grid.ReadOnly Then
                    RaiseEvent RowDrag(Me, New RowDragEventArgs(r))
                End If
            End If
        End Sub

        ''' <summary>Card view: one small panel per record, caption and "Caption: value" lines.</summary>
        Private Sub RenderCards()
            _cards.SuspendLayout()
            For Each ctl As Control In _cards.Controls.Cast(Of Control).ToList()
                ctl.Dispose()
            Next
            Dim cols As List(Of GridEXColumn) = RootTable.VisibleColumns().Where(Function(c) c.ColumnType <> ColumnType.Image).ToList()
            Dim captionCol As GridEXColumn = If(cols.FirstOrDefault(Function(c) c.CardCaption), cols.FirstOrDefault())
            ' Card view builds at most 300 cards, each a fixed 260 wide whatever AllowCardSizing
            ' holds. Janus GridEX's card view covers every record and lets the user size the cards
            ' when AllowCardSizing is True.
            Dim recs As IEnumerable(Of GridEXRow) = _records.Take(300)
            If View = View.SingleCard Then recs = If(GetRow() IsNot Nothing AndAlso GetRow().RowType = RowType.Record, {GetRow()}, _records.Take(1))
            For Each r As GridEXRow In recs
                LoadLine(r)
                Dim card As New Panel With {.Width = 260, .BackColor = SystemColors.Window, .BorderStyle = Global.System.Windows.Forms.BorderStyle.FixedSingle, .Margin = New Padding(6), .Tag = r}
                Dim title As New Label With {.Dock = DockStyle.Top, .Height = 20, .Font = New Font(If(Font, DefaultFont), FontStyle.Bold),
                    .BackColor = If(CardCaptionFormatStyle.BackColor <> Color.Empty, CardCaptionFormatStyle.BackColor, SystemColors.ActiveCaption),
                    .ForeColor = If(CardCaptionFormatStyle.ForeColor <> Color.Empty, CardCaptionFormatStyle.ForeColor, SystemColors.ActiveCaptionText),
                    .Text = If(captionCol Is Nothing, "", r.Cells(captionCol).Text), .Tag = r}
                Dim body As New Label With {.Dock = DockStyle.Fill, .Tag = r,
                    .Text = String.Join(vbCrLf, cols.Select(Function(c) c.Caption & ": " & r.Cells(c).Text))}
                card.Height = 24 + cols.Count * (If(Font, DefaultFont).Height + 1) + 4
                card.Controls.Add(body)
                card.Controls.Add(title)
                For Each ctl As Control In New Control() {card, title, body}
                    AddHandler ctl.Click, AddressOf Card_Click
                    AddHandler ctl.DoubleClick, Sub(s, e) OnDoubleClick(e)
                Next
                _cards.Controls.Add(card)
            Next
            _cards.ResumeLayout()
            MoveManager()
        End Sub

        Private Sub Card_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim r As GridEXRow = DirectCast(DirectCast(sender, Control).Tag, GridEXRow)
            _current = r.Position
            MoveManager()
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            OnClick(e)
        End Sub
#End Region
    End Class
End Namespace
