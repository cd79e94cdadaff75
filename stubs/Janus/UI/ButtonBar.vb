' Stand-in for Janus.Windows.ButtonBar, written for this project: a bar that draws its groups and their
' items (image and text, one per row) and raises ItemClick with the item clicked.
Imports Janus.Windows.UI

Namespace Janus.Windows.ButtonBar

    Public Enum Alignment
        Near = 0
        Far = 1
        Center = 2
    End Enum

    Public Enum ButtonBarView
        List = 0
        SmallIcons = 1
        LargeIcons = 2
    End Enum

    Public Enum VisualStyle
        Standard = 0
        WinXP = 1
        VS2005 = 2
        Office2003 = 3
        Office2007 = 4
    End Enum

    Public Enum ThemedArea
        None = 0
        All = 1
    End Enum

    Public Enum SelectionArea
        ItemImageAndText = 0
        FullItem = 1
        ItemImage = 2
    End Enum

    Public Enum ScrollLocation
        Near = 0
        Top = 1
        Far = 2
    End Enum

    Public Enum BorderStyle
        None = 0
        Flat = 1
        OffBar = 2
        Sunken = 3
    End Enum

    Public Enum GroupAppearance
        Flat = 0
        PopUp = 1
        Radio = 2
        HeaderGroup = 3
    End Enum

    Public Enum ItemAppearance
        Standard = 0
        Flat = 1
        TextImageBelow = 2
    End Enum

    Public Enum TriState
        Empty = 0
        [False] = 1
        [True] = 2
    End Enum

    Public Class ItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As ButtonBarItem
        Public Sub New(ByVal item As ButtonBarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class GroupEventArgs
        Inherits EventArgs
        Public ReadOnly Property Group As ButtonBarGroup
        Public Sub New(ByVal group As ButtonBarGroup)
            Me.Group = group
        End Sub
    End Class

    Public Delegate Sub ItemEventHandler(ByVal sender As Object, ByVal e As ItemEventArgs)
    Public Delegate Sub GroupEventHandler(ByVal sender As Object, ByVal e As GroupEventArgs)

    ''' <summary>Colours of a bar part; kept and, for ForeColor/BackColor, drawn.</summary>
    Public Class ButtonBarFormatStyle
        Inherits Janus.Windows.UI.FormatStyle
        Public Shadows Property FontBold As TriState
    End Class

    Public Class ButtonBarStateStyles
        Public ReadOnly Property FormatStyle As New ButtonBarFormatStyle
        Public ReadOnly Property HotFormatStyle As New ButtonBarFormatStyle
        Public ReadOnly Property PressedFormatStyle As New ButtonBarFormatStyle
        Public ReadOnly Property SelectedFormatStyle As New ButtonBarFormatStyle
        Public ReadOnly Property DisabledFormatStyle As New ButtonBarFormatStyle
    End Class

    ''' <summary>An entry of a group. The same item may sit in several groups; each is redrawn on change.</summary>
    Public Class ButtonBarItem
        Friend ReadOnly Groups As New List(Of ButtonBarGroup)
        Private _text As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _image As Image
        Public Property Key As String = ""
        Public Property TagString As String = ""
        Public Property Tag As Object
        Public Property Icon As Icon
        Public Property ImageAlignment As Alignment
        Public Property SmallImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property ImageIndex As Integer = -1
        Public Property ToolTipText As String = ""
        Public Property StateStyles As New ButtonBarStateStyles
        Public Property Checked As Boolean
        Public Property SortOrder As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal key As String, ByVal text As String)
            Me.Key = key
            _text = text
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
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

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                Changed()
            End Set
        End Property

        ''' <summary>The first group that holds the item.</summary>
        Public ReadOnly Property Group As ButtonBarGroup
            Get
                Return If(Groups.Count > 0, Groups(0), Nothing)
            End Get
        End Property

        Private Sub Changed()
            For Each g As ButtonBarGroup In Groups
                g.Bar?.Relayout()
            Next
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class ButtonBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of ButtonBarItem)
        Private ReadOnly _group As ButtonBarGroup

        Friend Sub New(ByVal group As ButtonBarGroup)
            _group = group
        End Sub

        Public Sub AddRange(ByVal items As ButtonBarItem())
            For Each it As ButtonBarItem In items
                Add(it)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As ButtonBarItem
            Get
                For Each it As ButtonBarItem In Me
                    If it.Key = key Then Return it
                Next
                Return Nothing
            End Get
        End Property

        Public Overloads Function Contains(ByVal key As String) As Boolean
            Return Item(key) IsNot Nothing
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ButtonBarItem)
            MyBase.InsertItem(index, item)
            item.Groups.Add(_group)
            _group.Bar?.Relayout()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Groups.Remove(_group)
            MyBase.RemoveItem(index)
            _group.Bar?.Relayout()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it As ButtonBarItem In Me
                it.Groups.Remove(_group)
            Next
            MyBase.ClearItems()
            _group.Bar?.Relayout()
        End Sub
    End Class

    Public Class ButtonBarGroup
        Friend Bar As ButtonBar
        Private _expanded As Boolean = True
        Private _text As String = ""
        Public Property Key As String = ""
        Public Property Image As Image
        Public Property Icon As Icon
        Public Property View As ButtonBarView
        Public Property ImageAlignment As Alignment
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public Property ToolTipText As String = ""
        Public Property BackgroundFormatStyle As New ButtonBarFormatStyle
        Public Property StateStyles As New ButtonBarStateStyles
        Public Property ItemsStateStyles As New ButtonBarStateStyles
        Public Property LargeImageSize As Size
        Public Property SmallImageSize As Size
        Public Property ShowAllItems As Boolean
        Public Property Items As ButtonBarItemCollection

        Public Sub New()
            Items = New ButtonBarItemCollection(Me)
        End Sub

        Public Sub New(ByVal key As String, ByVal text As String)
            Me.New()
            Me.Key = key
            _text = text
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Bar?.Relayout()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(ByVal value As Boolean)
                _expanded = value
                Bar?.Relayout()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class ButtonBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of ButtonBarGroup)
        Private ReadOnly _bar As ButtonBar

        Friend Sub New(ByVal bar As ButtonBar)
            _bar = bar
        End Sub

        Public Sub AddRange(ByVal groups As ButtonBarGroup())
            For Each g As ButtonBarGroup In groups
                Add(g)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As ButtonBarGroup
            Get
                For Each g As ButtonBarGroup In Me
                    If g.Key = key Then Return g
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ButtonBarGroup)
            MyBase.InsertItem(index, item)
            item.Bar = _bar
            _bar.Relayout()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Bar = Nothing
            MyBase.RemoveItem(index)
            _bar.Relayout()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each g As ButtonBarGroup In Me
                g.Bar = Nothing
            Next
            MyBase.ClearItems()
            _bar.Relayout()
        End Sub
    End Class

    ''' <summary>
    ''' Draws a header per group (when there is more than one) and, under an expanded group, one row per
    ''' visible item. A click on a header folds the group; a click on an enabled item raises ItemClick.
    ''' </summary>
    Public Class ButtonBar
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 24
        Public Event ItemClick As ItemEventHandler
        Public Event GroupClick As GroupEventHandler
        Public Event SelectionChanged As EventHandler
        Private ReadOnly _rows As New List(Of KeyValuePair(Of Object, Rectangle))
        Private _hot As Object
        Private ReadOnly _tip As New ToolTip()
        Public Property Groups As ButtonBarGroupCollection
        Public Property SelectedItem As ButtonBarItem
        Public Property SmallImageList As ImageList
        Public Property LargeImageList As ImageList
        Public Property LargeImageSize As Size = New Size(32, 32)
        Public Property SmallImageSize As Size = New Size(16, 16)
        ''' <summary>
        ''' Alpha, BorderStyle, VisualStyle, UseThemes, the group and item appearances,
        ''' ShadowOnHover, AllowDragGroups and the format styles are only stored in this stub, and
        ''' the painting code reads none of them except the back colour of
        ''' GroupsStateStyles.FormatStyle. In the library these settings change how the bar looks.
        ''' </summary>
        Public Property Alpha As Integer = 255
        Public Property BorderStyle As BorderStyle
        Public Property FlatBorderColor As Color
        Public Property GroupAppearance As GroupAppearance
        Public Property ItemAppearance As ItemAppearance
        Public Property HeaderGroupVisible As Boolean = True
        Public Property KeepSelection As Boolean
        Public Property ScrollLocation As ScrollLocation
        Public Property SelectionArea As SelectionArea
        Public Property ThemedAreas As ThemedArea
        Public Property VisualStyle As VisualStyle
        Public Property AllowDragGroups As Boolean
        Public Property ShadowOnHover As Boolean
        Public Property ShowToolTips As Boolean = True
        Public Property UseThemes As Boolean
        Public Property GroupsBackgroundFormatStyle As New ButtonBarFormatStyle
        Public Property BackgroundFormatStyle As New ButtonBarFormatStyle
        Public Property GroupsStateStyles As New ButtonBarStateStyles
        Public Property ItemsStateStyles As New ButtonBarStateStyles
        Public Property HeaderGroupFormatStyle As New ButtonBarFormatStyle
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property Office2007ColorScheme As Object
        Public Property Office2007CustomColor As Color

        Public Sub New()
            Groups = New ButtonBarGroupCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Relayout()
        End Sub

        Private Function ItemImage(ByVal g As ButtonBarGroup, ByVal it As ButtonBarItem) As Image
            If it.Image IsNot Nothing Then Return it.Image
            If it.Icon IsNot Nothing Then Return it.Icon.ToBitmap()
            Dim il As ImageList = If(g.View = ButtonBarView.LargeIcons, LargeImageList, SmallImageList)
            Dim idx As Integer = If(g.View = ButtonBarView.LargeIcons, it.LargeImageIndex, it.SmallImageIndex)
            If idx < 0 Then idx = it.ImageIndex
            If il IsNot Nothing AndAlso idx >= 0 AndAlso idx < il.Images.Count Then Return il.Images(idx)
            Return Nothing
        End Function

        Private ReadOnly Property ShowHeaders As Boolean
            Get
                Return Groups.Count > 1
            End Get
        End Property

        ''' <summary>Recomputes the rows (headers and items) and redraws.</summary>
        Friend Sub Relayout()
            _rows.Clear()
            Dim y As Integer = 0
            Dim w As Integer = ClientSize.Width
            For Each g As ButtonBarGroup In Groups
                If Not g.Visible Then Continue For
                If ShowHeaders Then
                    _rows.Add(New KeyValuePair(Of Object, Rectangle)(g, New Rectangle(0, y, w, HeaderHeight)))
                    y += HeaderHeight
                End If
                If Not g.Expanded AndAlso ShowHeaders Then Continue For
                Dim imgH As Integer = If(g.View = ButtonBarView.LargeIcons, LargeImageSize.Height, SmallImageSize.Height)
                Dim h As Integer = Math.Max(Font.Height, imgH) + 8
                For Each it As ButtonBarItem In g.Items
                    If Not it.Visible Then Continue For
                    _rows.Add(New KeyValuePair(Of Object, Rectangle)(it, New Rectangle(0, y, w, h)))
                    y += h
                Next
            Next
            AutoScrollMinSize = New Size(0, y)
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Relayout()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            Relayout()
        End Sub

        Private Function RowAt(ByVal p As Point) As Object
            Dim q As New Point(p.X - AutoScrollPosition.X, p.Y - AutoScrollPosition.Y)
            For Each r As KeyValuePair(Of Object, Rectangle) In _rows
                If r.Value.Contains(q) Then Return r.Key
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            Dim owner As ButtonBarGroup = Nothing
            For Each r As KeyValuePair(Of Object, Rectangle) In _rows
                Dim rc As Rectangle = r.Value
                If TypeOf r.Key Is ButtonBarGroup Then
                    owner = CType(r.Key, ButtonBarGroup)
                    Dim back As Color = If(GroupsStateStyles.FormatStyle.BackColor.IsEmpty, SystemColors.ControlDark, GroupsStateStyles.FormatStyle.BackColor)
                    Using br As New SolidBrush(back)
                        g.FillRectangle(br, rc)
                    End Using
                    g.DrawRectangle(SystemPens.ControlDarkDark, rc.X, rc.Y, rc.Width - 1, rc.Height - 1)
                    Using f As New Font(Font, FontStyle.Bold)
                        TextRenderer.DrawText(g, If(owner.Expanded, "- ", "+ ") & owner.Text, f, rc, If(r.Key Is _hot, Color.DarkOrange, SystemColors.ControlText), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                    End Using
                Else
                    Dim it As ButtonBarItem = CType(r.Key, ButtonBarItem)
                    Dim grp As ButtonBarGroup = If(owner, it.Group)
                    If r.Key Is _hot AndAlso it.Enabled Then
                        g.FillRectangle(SystemBrushes.Highlight, rc)
                    ElseIf it Is SelectedItem AndAlso KeepSelection Then
                        g.FillRectangle(SystemBrushes.ControlLight, rc)
                    End If
                    Dim img As Image = ItemImage(grp, it)
                    Dim sz As Size = If(grp IsNot Nothing AndAlso grp.View = ButtonBarView.LargeIcons, LargeImageSize, SmallImageSize)
                    Dim textRc As New Rectangle(rc.X + 6, rc.Y, rc.Width - 12, rc.Height)
                    If img IsNot Nothing Then
                        Dim imgRc As New Rectangle(If(it.ImageAlignment = Alignment.Far, rc.Right - sz.Width - 6, rc.X + 6), rc.Y + (rc.Height - sz.Height) \ 2, sz.Width, sz.Height)
                        If it.Enabled Then
                            g.DrawImage(img, imgRc)
                        Else
                            ControlPaint.DrawImageDisabled(g, New Bitmap(img, sz), imgRc.X, imgRc.Y, BackColor)
                        End If
                        If it.ImageAlignment <> Alignment.Far Then textRc = New Rectangle(rc.X + sz.Width + 12, rc.Y, rc.Width - sz.Width - 18, rc.Height)
                    End If
                    Dim fore As Color = If(Not it.Enabled, SystemColors.GrayText, If(r.Key Is _hot, SystemColors.HighlightText, ForeColor))
                    TextRenderer.DrawText(g, it.Text, Font, textRc, fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim row As Object = RowAt(e.Location)
            If row IsNot _hot Then
                _hot = row
                Dim it As ButtonBarItem = TryCast(row, ButtonBarItem)
                If ShowToolTips Then _tip.SetToolTip(Me, If(it Is Nothing, "", it.ToolTipText))
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hot = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim row As Object = RowAt(e.Location)
            Dim grp As ButtonBarGroup = TryCast(row, ButtonBarGroup)
            If grp IsNot Nothing Then
                grp.Expanded = Not grp.Expanded
                RaiseEvent GroupClick(Me, New GroupEventArgs(grp))
                Return
            End If
            Dim it As ButtonBarItem = TryCast(row, ButtonBarItem)
            If it Is Nothing OrElse Not it.Enabled OrElse Not Enabled Then Return
            SelectedItem = it
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            Invalidate()
            RaiseEvent ItemClick(Me, New ItemEventArgs(it))
        End Sub
    End Class
End Namespace
