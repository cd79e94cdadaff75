' Stand-in for Janus.Windows.ExplorerBar (the task-pane bar of collapsible groups), written for this
' project from the members its user controls call.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Janus.Windows.ExplorerBar

    Public Enum VisualStyle
        Standard
        Office2003
        VS2005
        Office2007
        CustomCornersLightBorder
    End Enum

    Public Enum BorderStyle
        None
        Flat
        FixedSingle
        Sunken
    End Enum

    Public Enum BackgroundGradientMode
        None
        Horizontal
        Vertical
        ForwardDiagonal
        BackwardDiagonal
    End Enum

    Public Enum HeaderRoundCorners
        None
        Top
        All
    End Enum

    Public Enum ScrollBarAppearance
        Regular
        Flat
    End Enum

    <Flags()> Public Enum ThemedArea
        None = 0
        Background = 1
        GroupHeaders = 2
        ScrollBars = 4
    End Enum

    Public Class ExplorerBarFormatStyle
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorGradient As Color = Color.Empty
        Public Property BackgroundGradientMode As BackgroundGradientMode
        Public Property ForeColor As Color = Color.Empty
        Public Property FontSize As Single
        Public Property Blend As Single

        Friend Sub Fill(ByVal g As Graphics, ByVal r As Rectangle, ByVal fallback As Color, ByVal fallback2 As Color)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim c1 As Color = If(BackColor.IsEmpty, fallback, BackColor)
            Dim c2 As Color = If(BackColorGradient.IsEmpty, fallback2, BackColorGradient)
            ' Every mode but Vertical, including None and both diagonals, fills a horizontal
            ' gradient between the two colours. In Janus, None gives a plain fill and the diagonal
            ' modes run diagonally. Blend and FontSize are never read here.
            Dim mode As LinearGradientMode = If(BackgroundGradientMode = BackgroundGradientMode.Vertical, LinearGradientMode.Vertical, LinearGradientMode.Horizontal)
            Using b As New LinearGradientBrush(r, c1, c2, mode)
                g.FillRectangle(b, r)
            End Using
        End Sub
    End Class

    Public Class ExplorerBarStateStyles
        Public ReadOnly Property FormatStyle As New ExplorerBarFormatStyle
    End Class

    Public Class ExplorerBarScrollBarStyle
        Public Property ButtonAppearance As ScrollBarAppearance
        Public Property ControlColor As Color = Color.Empty
    End Class

    ''' <summary>The panel a group shows under its header while expanded.</summary>
    Public Class ExplorerBarContainerControl
        Inherits Panel
    End Class

    ''' <summary>A clickable line of a group.</summary>
    Public Class ExplorerBarItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal key As String, ByVal text As String)
            Me.Key = key
            Me.Text = text
        End Sub

        Public Property Key As String = ""
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property Group As ExplorerBarGroup
    End Class

    Public Class ItemEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As ExplorerBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As ExplorerBarItem
    End Class

    Public Class ExplorerBarItemCollection
        Inherits Collection(Of ExplorerBarItem)

        Private ReadOnly _group As ExplorerBarGroup

        Friend Sub New(ByVal group As ExplorerBarGroup)
            _group = group
        End Sub

        Public Overloads Function Add(ByVal key As String, ByVal text As String) As ExplorerBarItem
            Dim it As New ExplorerBarItem(key, text)
            Add(it)
            Return it
        End Function

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As ExplorerBarItem
            Get
                For Each it As ExplorerBarItem In Me
                    If String.Equals(it.Key, key, StringComparison.OrdinalIgnoreCase) Then Return it
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ExplorerBarItem)
            item.Group = _group
            MyBase.InsertItem(index, item)
            _group.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _group.Changed()
        End Sub
    End Class

    ''' <summary>A titled group: its header toggles Expanded; expanded it shows its items or its container.</summary>
    Public Class ExplorerBarGroup
        Private _enabled As Boolean = True
        Private _expanded As Boolean = True
        Private _visible As Boolean = True
        Private _text As String = ""
        Friend Bar As ExplorerBar

        Public Sub New()
            Items = New ExplorerBarItemCollection(Me)
        End Sub

        Public ReadOnly Property Items As ExplorerBarItemCollection
        Public ReadOnly Property StateStyles As New ExplorerBarStateStyles
        Public Property Key As String = ""
        Public Property Image As Image
        Public Property Tag As Object
        Public Property Container As Boolean
        Public Property ContainerControl As ExplorerBarContainerControl
        Public Property ContainerHeight As Integer = 100

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                If ContainerControl IsNot Nothing Then ContainerControl.Enabled = value
                Changed()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(ByVal value As Boolean)
                _expanded = value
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

        Friend Sub Changed()
            If Bar IsNot Nothing Then Bar.LayoutGroups()
        End Sub
    End Class

    Public Class ExplorerBarGroupCollection
        Inherits Collection(Of ExplorerBarGroup)

        Private ReadOnly _bar As ExplorerBar

        Friend Sub New(ByVal bar As ExplorerBar)
            _bar = bar
        End Sub

        Public Sub AddRange(ByVal groups As ExplorerBarGroup())
            For Each g As ExplorerBarGroup In groups
                Add(g)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As ExplorerBarGroup
            Get
                For Each g As ExplorerBarGroup In Me
                    If String.Equals(g.Key, key, StringComparison.OrdinalIgnoreCase) Then Return g
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ExplorerBarGroup)
            item.Bar = _bar
            MyBase.InsertItem(index, item)
            _bar.LayoutGroups()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Bar = Nothing
            MyBase.RemoveItem(index)
            _bar.LayoutGroups()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each g As ExplorerBarGroup In Me
                g.Bar = Nothing
            Next
            MyBase.ClearItems()
            _bar.LayoutGroups()
        End Sub
    End Class

    ''' <summary>
    ''' Stacks its groups from TopMargin down, GroupSeparation apart. A click on a header expands or
    ''' collapses an enabled group; a click on an item raises ItemClick.
    ''' </summary>
    Public Class ExplorerBar
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private Const HeaderH As Integer = 25
        Private Const ItemH As Integer = 20
        Private Const Side As Integer = 8
        Private ReadOnly _headers As New List(Of KeyValuePair(Of Rectangle, ExplorerBarGroup))
        Private ReadOnly _items As New List(Of KeyValuePair(Of Rectangle, ExplorerBarItem))
        Private _initializing, _laying As Boolean

        Public Event ItemClick As EventHandler(Of ItemEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            Groups = New ExplorerBarGroupCollection(Me)
            AutoScroll = True
        End Sub

        Public ReadOnly Property Groups As ExplorerBarGroupCollection
        Public ReadOnly Property BackgroundFormatStyle As New ExplorerBarFormatStyle
        Public ReadOnly Property GroupsFormatStyle As New ExplorerBarFormatStyle
        Public ReadOnly Property ItemsFormatStyle As New ExplorerBarFormatStyle
        Public ReadOnly Property GroupsStateStyles As New ExplorerBarStateStyles
        Public ReadOnly Property ItemsStateStyles As New ExplorerBarStateStyles
        Public ReadOnly Property ScrollBarStyle As New ExplorerBarScrollBarStyle
        Public Property BorderStyle As BorderStyle = BorderStyle.None
        Public Property FlatBorderColor As Color = SystemColors.ControlDark
        ''' <summary>
        ''' HeaderRoundedCorners, ThemedAreas, VisualStyle and ScrollBarStyle are only stored.
        ''' Nothing in this stub draws by them, whereas the Janus bar does.
        ''' </summary>
        Public Property HeaderRoundedCorners As HeaderRoundCorners = HeaderRoundCorners.Top
        Public Property ThemedAreas As ThemedArea
        Public Property VisualStyle As VisualStyle
        Public Property TopMargin As Integer = 12
        Public Property GroupSeparation As Integer = 12

        ''' <summary>Places headers, items and containers; hides the containers of collapsed groups.</summary>
        Friend Sub LayoutGroups()
            If _initializing OrElse _laying Then Return
            _laying = True
            _headers.Clear()
            _items.Clear()
            Dim y As Integer = TopMargin + AutoScrollPosition.Y
            Dim w As Integer = ClientSize.Width - 2 * Side
            For Each g As ExplorerBarGroup In Groups
                Dim open As Boolean = g.Visible AndAlso g.Expanded AndAlso g.Enabled
                If g.ContainerControl IsNot Nothing Then
                    If g.ContainerControl.Parent IsNot Me Then Controls.Add(g.ContainerControl)
                    g.ContainerControl.Visible = open AndAlso g.Container
                End If
                If Not g.Visible Then Continue For
                _headers.Add(New KeyValuePair(Of Rectangle, ExplorerBarGroup)(New Rectangle(Side, y, w, HeaderH), g))
                y += HeaderH
                If open Then
                    If g.Container AndAlso g.ContainerControl IsNot Nothing Then
                        g.ContainerControl.SetBounds(Side, y, w, g.ContainerHeight)
                        y += g.ContainerHeight
                    Else
                        For Each it As ExplorerBarItem In g.Items
                            _items.Add(New KeyValuePair(Of Rectangle, ExplorerBarItem)(New Rectangle(Side, y, w, ItemH), it))
                            y += ItemH
                        Next
                        y += 4
                    End If
                End If
                y += GroupSeparation
            Next
            AutoScrollMinSize = New Size(0, y - AutoScrollPosition.Y)
            _laying = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            BackgroundFormatStyle.Fill(g, ClientRectangle, BackColor, ControlPaint.Light(BackColor))
            Using bold As New Font(Font, FontStyle.Bold), sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                For Each h In _headers
                    Dim grp As ExplorerBarGroup = h.Value
                    Dim r As Rectangle = h.Key
                    Dim style As ExplorerBarFormatStyle = If(GroupsStateStyles.FormatStyle.BackColor.IsEmpty, GroupsFormatStyle, GroupsStateStyles.FormatStyle)
                    style.Fill(g, r, Color.White, SystemColors.ActiveCaption)
                    Dim tx As Integer = r.X + 6
                    If grp.Image IsNot Nothing Then
                        g.DrawImage(grp.Image, r.X + 4, r.Y + (r.Height - 16) \ 2, 16, 16)
                        tx += 20
                    End If
                    Dim fore As Color = If(grp.Enabled, If(style.ForeColor.IsEmpty, ForeColor, style.ForeColor), SystemColors.GrayText)
                    Using b As New SolidBrush(fore)
                        g.DrawString(grp.Text, bold, b, New RectangleF(tx, r.Y, r.Right - tx - 20, r.Height), sf)
                        ' The expanded state is shown as a text caret or letter in the header
                        ' rather than the Janus bar's expand button.
                        g.DrawString(If(grp.Expanded AndAlso grp.Enabled, "^", "v"), bold, b, r.Right - 16, r.Y + 5)
                    End Using
                    Using p As New Pen(FlatBorderColor)
                        g.DrawRectangle(p, r)
                    End Using
                Next
                For Each it In _items
                    ItemsFormatStyle.Fill(g, it.Key, Color.White, Color.White)
                    Dim tx As Integer = it.Key.X + 6
                    If it.Value.Image IsNot Nothing Then
                        g.DrawImage(it.Value.Image, tx, it.Key.Y + 2, 16, 16)
                        tx += 20
                    End If
                    ' Item text is always Navy, or GrayText when disabled.
                    ' ItemsFormatStyle.ForeColor and ItemsStateStyles are not read, unlike Janus,
                    ' which colours items from their format styles.
                    Using b As New SolidBrush(If(it.Value.Enabled, Color.Navy, SystemColors.GrayText))
                        g.DrawString(it.Value.Text, Font, b, New RectangleF(tx, it.Key.Y, it.Key.Right - tx, it.Key.Height), sf)
                    End Using
                Next
            End Using
            ' Every BorderStyle but None draws the same one-pixel line in FlatBorderColor, so
            ' Sunken and FixedSingle look alike here.
            If BorderStyle <> BorderStyle.None Then
                Using p As New Pen(FlatBorderColor)
                    g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each h In _headers
                If h.Key.Contains(e.Location) AndAlso h.Value.Enabled Then
                    h.Value.Expanded = Not h.Value.Expanded
                    Return
                End If
            Next
            For Each it In _items
                If it.Key.Contains(e.Location) AndAlso it.Value.Enabled Then
                    RaiseEvent ItemClick(Me, New ItemEventArgs(it.Value))
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutGroups()
        End Sub

        Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
            MyBase.OnScroll(se)
            LayoutGroups()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            LayoutGroups()
        End Sub
    End Class
End Namespace
