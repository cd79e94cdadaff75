' Stand-in for Janus.Windows.UI.Dock, written for this project: panels with a caption and an inner
' container, panel groups that show their selected panel behind tab or Outlook-style buttons, and a
' manager that docks the groups in the form.
Imports Janus.Windows.UI

Namespace Janus.Windows.UI.Dock

    Public Enum PanelGroupStyle
        VerticalTiles = 0
        HorizontalTiles = 1
        Tab = 2
        Tabbed = 3
        OutlookNavigator = 4
    End Enum

    Public Enum PanelDockStyle
        Left = 0
        Right = 1
        Top = 2
        Bottom = 3
        Fill = 4
    End Enum

    Public Enum PanelTextAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum PanelVisualStyle
        Standard = 0
        VS2003
        VS2005
        Office2003
        Office2007
        Office2010
        TabbedThemed
    End Enum

    Public Enum PanelCaptionStyle
        [Default] = 0
        HorizontalText
        VerticalText
        VS2003
        VS2005
    End Enum

    Public Enum PanelInnerAreaStyle
        [Default] = 0
        ClientArea
        UseFormatStyle
        Window
        VS2003
    End Enum

    Public Enum TabDisplayMode
        [Default] = 0
        Text
        Icon
        ImageAndText
    End Enum

    Public Enum ScrollMode
        None = 0
        Horizontal
        Vertical
        Both
        Auto
    End Enum

    <Flags>
    Public Enum OutlookNavigationButtonType
        None = 0
        ConfigureButton = 1
        All = 1
    End Enum

    Public Class PanelActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Panel As UIPanelBase
        Public Sub New(ByVal panel As UIPanelBase)
            Me.Panel = panel
        End Sub
    End Class

    Public Class PanelActionCancelEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Panel As UIPanelBase
        Public Sub New(ByVal panel As UIPanelBase)
            Me.Panel = panel
        End Sub
    End Class

    Public Delegate Sub PanelActionEventHandler(ByVal sender As Object, ByVal e As PanelActionEventArgs)
    Public Delegate Sub PanelActionCancelEventHandler(ByVal sender As Object, ByVal e As PanelActionCancelEventArgs)

    ''' <summary>Look settings shared by the panels of a manager (kept, not drawn).</summary>
    Public Class PanelSettings
        Public ReadOnly Property TabStateStyles As New StateStyles
        Public ReadOnly Property CaptionFormatStyle As New FormatStyle
        Public ReadOnly Property InnerContainerFormatStyle As New FormatStyle
        Public ReadOnly Property CaptionStateStyles As New StateStyles
        Public Property BorderColor As Color
        Public Property CaptionStyle As PanelCaptionStyle
        Public Property CaptionHeight As Integer
        Public Property LargeImageSize As Size
        Public Property ContainerColors As Object
        Public Property DarkCaptionFormatStyle As New FormatStyle
        Public Property TabDisplay As TabDisplayMode
        Public Property TabStripFormatStyle As New FormatStyle
        Public Property PanelFormatStyle As New FormatStyle
        Public Property AutoHideButtonVisible As InheritableBoolean
        Public Property CloseButtonVisible As InheritableBoolean
        Public Property AllowPanelDrag As InheritableBoolean
        Public Property AllowPanelDrop As InheritableBoolean
        Public Property InnerAreaStyle As PanelInnerAreaStyle
        Public Property BorderPanelColor As Color
        Public Property BorderCaptionColor As Color
        Public Property AutoHideTabDisplay As TabDisplayMode
        Public Property CaptionDisplayMode As Integer
        Public Property ActiveCaptionMode As Integer
        Public Property ActiveCaptionFormatStyle As New FormatStyle
        Public Property TabPanelAlignment As Integer
        Public Property UseThemes As Boolean
        Public Property VisualStyle As PanelVisualStyle
    End Class

    Public Class UIPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIPanelBase)
        Friend Event ListChanged(ByVal panel As UIPanelBase, ByVal added As Boolean)

        Public Sub AddRange(ByVal panels As UIPanelBase())
            For Each p As UIPanelBase In panels
                Add(p)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UIPanelBase
            Get
                For Each p As UIPanelBase In Me
                    If p.Name = key OrElse p.Key = key Then Return p
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UIPanelBase)
            MyBase.InsertItem(index, item)
            RaiseEvent ListChanged(item, True)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim p As UIPanelBase = Me(index)
            MyBase.RemoveItem(index)
            RaiseEvent ListChanged(p, False)
        End Sub
    End Class

    ''' <summary>What UIPanel and UIPanelGroup share: caption text, images, closed and visible state.</summary>
    Public Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Private _visible As Boolean = True
        Private _closed As Boolean
        Private _image As Image
        Public Property Id As Guid
        Public Property Key As String = ""
        Public Property LargeImage As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property Icon As Icon
        ''' <summary>
        ''' AutoHide is only stored in this stub. Nothing collapses the panel or shows an auto-hide
        ''' strip, unlike Janus, where an auto-hidden panel slides away to a tab at the form's edge.
        ''' </summary>
        Public Property AutoHide As Boolean
        Public Property AllowPanelDrag As InheritableBoolean
        Public Property AllowPanelDrop As InheritableBoolean
        Public Property AutoHideButtonVisible As InheritableBoolean
        Public Property CloseButtonVisible As InheritableBoolean
        Public Property CaptionVisible As InheritableBoolean
        Public Property CaptionStyle As PanelCaptionStyle
        Public Property CaptionHeight As Integer
        Public Property CaptionDisplayMode As Integer
        Public Property InfoText As String = ""
        Public Property InfoTextAlignment As PanelTextAlignment
        Public Property TextAlignment As PanelTextAlignment
        Public Property ToolTipText As String = ""
        Public Property TabStateStyles As New StateStyles
        Public Property CaptionFormatStyle As New FormatStyle
        Public Property InnerContainerFormatStyle As New FormatStyle
        Public Property PanelFormatStyle As New FormatStyle
        Public Property TabDisplay As TabDisplayMode
        Public Property ContainerCaption As Boolean
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property PreferredDockSize As Size
        Public Property UseThemes As Boolean
        Public Property VisualStyle As PanelVisualStyle
        Public Property MinimumSizeInContainer As Integer
        Public Property ActiveCaptionFormatStyle As New FormatStyle
        Public Property InnerAreaStyle As PanelInnerAreaStyle
        Public Property BorderPanelColor As Color
        Public Property BorderCaptionColor As Color

        ''' <summary>The group that shows this panel, if any.</summary>
        Public ReadOnly Property PanelGroup As UIPanelGroup
            Get
                Return TryCast(Parent, UIPanelGroup)
            End Get
        End Property

        Public Shadows Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                UpdateShown()
            End Set
        End Property

        Public Property Closed As Boolean
            Get
                Return _closed
            End Get
            Set(ByVal value As Boolean)
                _closed = value
                UpdateShown()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                OnLookChanged()
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visible AndAlso Not _closed
            End Get
        End Property

        Friend Sub UpdateShown()
            If PanelGroup IsNot Nothing Then
                PanelGroup.RefreshPanels()
            Else
                MyBase.Visible = IsShown
            End If
        End Sub

        Friend Sub ShowBase(ByVal value As Boolean)
            MyBase.Visible = value
        End Sub

        Friend Overridable Sub OnLookChanged()
            PanelGroup?.RefreshPanels()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            OnLookChanged()
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e)
            OnLookChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The area of a panel that holds its controls.</summary>
    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    ''' <summary>A panel: a caption with its text and image over its inner container.</summary>
    Public Class UIPanel
        Inherits UIPanelBase

        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True}
        Private _inner As UIPanelInnerContainer

        Public Sub New()
            Controls.Add(_caption)
            AddHandler CaptionFormatStyle.Changed, Sub(s, e) OnLookChanged()
        End Sub

        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return _inner
            End Get
            Set(ByVal value As UIPanelInnerContainer)
                If _inner IsNot Nothing Then Controls.Remove(_inner)
                _inner = value
                If value IsNot Nothing Then
                    value.Dock = DockStyle.Fill
                    Controls.Add(value)
                    value.BringToFront()
                End If
            End Set
        End Property

        Friend Overrides Sub OnLookChanged()
            _caption.Visible = CaptionVisible <> InheritableBoolean.False
            _caption.Text = If(Image IsNot Nothing, "       ", "") & Text
            _caption.Image = Image
            _caption.ForeColor = If(CaptionFormatStyle.ForeColor.IsEmpty, SystemColors.ControlText, CaptionFormatStyle.ForeColor)
            _caption.BackColor = If(CaptionFormatStyle.BackColor.IsEmpty, SystemColors.ControlDark, CaptionFormatStyle.BackColor)
            _caption.Font = CaptionFormatStyle.Apply(New Font(Font, FontStyle.Bold))
            _caption.Height = Math.Max(22, _caption.Font.Height + 8)
            MyBase.OnLookChanged()
        End Sub

        Protected Overrides Sub OnCreateControl()
            OnLookChanged()
            MyBase.OnCreateControl()
        End Sub

        Public Overrides Sub EndInit()
            OnLookChanged()
        End Sub
    End Class

    ''' <summary>
    ''' A group of panels. In Tab and Outlook styles it shows the selected panel and a button per panel
    ''' that selects it; in tile styles it shows every panel.
    ''' </summary>
    Public Class UIPanelGroup
        Inherits UIPanelBase

        Public Event SelectedPanelChanging As PanelActionCancelEventHandler
        Public Event SelectedPanelChanged As PanelActionEventHandler
        Private ReadOnly _selector As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Bottom, .CanOverflow = False}
        Private _selected As UIPanelBase
        Private _style As PanelGroupStyle = PanelGroupStyle.Tab
        Public ReadOnly Property Panels As New UIPanelCollection
        Public Property StaticGroup As Boolean
        Public Property VisibleOutlookButtons As OutlookNavigationButtonType
        Public Property ShowOutlookNavigatorConfigureMenu As Boolean
        Public Property OutlookNavigatorMaxButtons As Integer
        Public Property TabPanelAlignment As Integer

        Public Sub New()
            Controls.Add(_selector)
            AddHandler Panels.ListChanged, AddressOf OnPanelsChanged
        End Sub

        Public Property GroupStyle As PanelGroupStyle
            Get
                Return _style
            End Get
            Set(ByVal value As PanelGroupStyle)
                _style = value
                RefreshPanels()
            End Set
        End Property

        Private ReadOnly Property Tiled As Boolean
            Get
                Return _style = PanelGroupStyle.HorizontalTiles OrElse _style = PanelGroupStyle.VerticalTiles
            End Get
        End Property

        Public Property SelectedPanel As UIPanelBase
            Get
                Return _selected
            End Get
            Set(ByVal value As UIPanelBase)
                If value Is _selected Then Return
                Dim e As New PanelActionCancelEventArgs(value)
                RaiseEvent SelectedPanelChanging(Me, e)
                If e.Cancel Then Return
                _selected = value
                RefreshPanels()
                RaiseEvent SelectedPanelChanged(Me, New PanelActionEventArgs(value))
            End Set
        End Property

        Private Sub OnPanelsChanged(ByVal p As UIPanelBase, ByVal added As Boolean)
            If added Then
                p.Dock = If(Tiled, DockStyle.None, DockStyle.Fill)
                Controls.Add(p)
                p.BringToFront()
                If _selected Is Nothing Then _selected = p
            Else
                Controls.Remove(p)
                If _selected Is p Then _selected = Nothing
            End If
            RefreshPanels()
        End Sub

        ''' <summary>Shows the selected panel (or all in tile style) and rebuilds the selector buttons.</summary>
        Friend Sub RefreshPanels()
            If _selected IsNot Nothing AndAlso Not _selected.IsShown Then
                For Each p As UIPanelBase In Panels
                    If p.IsShown Then
                        SelectedPanel = p
                        Return
                    End If
                Next
            End If
            ShowBase(IsShown)
            For Each p As UIPanelBase In Panels
                p.ShowBase(p.IsShown AndAlso (Tiled OrElse p Is _selected))
            Next
            _selector.SuspendLayout()
            _selector.Items.Clear()
            Dim outlook As Boolean = _style = PanelGroupStyle.OutlookNavigator
            _selector.LayoutStyle = If(outlook, ToolStripLayoutStyle.VerticalStackWithOverflow, ToolStripLayoutStyle.HorizontalStackWithOverflow)
            For Each p As UIPanelBase In Panels
                If Not p.IsShown Then Continue For
                Dim b As New ToolStripButton(p.Text) With {.Checked = p Is _selected, .Enabled = p.Enabled, .Tag = p}
                b.Image = If(p.Image, ImageOf(p))
                If outlook Then
                    b.TextAlign = ContentAlignment.MiddleLeft
                    b.ImageAlign = ContentAlignment.MiddleLeft
                    b.TextImageRelation = TextImageRelation.ImageBeforeText
                    b.AutoSize = False
                    b.Size = New Size(Math.Max(20, Width - 4), 28)
                    b.Font = New Font(Font, FontStyle.Bold)
                End If
                Dim target As UIPanelBase = p
                AddHandler b.Click, Sub(s, e) SelectedPanel = target
                _selector.Items.Add(b)
            Next
            _selector.Visible = Not Tiled AndAlso _selector.Items.Count > 0
            _selector.ResumeLayout()
            PerformLayout()
        End Sub

        Private Function ImageOf(ByVal p As UIPanelBase) As Image
            Dim mgr As UIPanelManager = UIPanelManager.Of(Me)
            If mgr?.ImageList IsNot Nothing AndAlso p.ImageIndex >= 0 AndAlso p.ImageIndex < mgr.ImageList.Images.Count Then
                Return mgr.ImageList.Images(p.ImageIndex)
            End If
            If p.Icon IsNot Nothing Then Return p.Icon.ToBitmap()
            Return Nothing
        End Function

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If Not Tiled Then
                If _style = PanelGroupStyle.OutlookNavigator Then
                    For Each it As ToolStripItem In _selector.Items
                        it.Width = Math.Max(20, Width - 4)
                    Next
                End If
                Return
            End If
            Dim shown As New List(Of UIPanelBase)
            For Each p As UIPanelBase In Panels
                If p.IsShown Then shown.Add(p)
            Next
            If shown.Count = 0 Then Return
            Dim r As Rectangle = ClientRectangle
            For i As Integer = 0 To shown.Count - 1
                If _style = PanelGroupStyle.HorizontalTiles Then
                    Dim h As Integer = r.Height \ shown.Count
                    shown(i).SetBounds(0, i * h, r.Width, h)
                Else
                    Dim w As Integer = r.Width \ shown.Count
                    shown(i).SetBounds(i * w, 0, w, r.Height)
                End If
            Next
        End Sub

        Public Overrides Sub EndInit()
            RefreshPanels()
        End Sub
    End Class

    ''' <summary>Keeps the panels of a form and docks them as the designer's panel info says.</summary>
    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private Shared ReadOnly _all As New List(Of WeakReference)
        Private ReadOnly _dock As New Dictionary(Of Guid, KeyValuePair(Of PanelDockStyle, Size))
        Public ReadOnly Property Panels As New UIPanelCollection
        Public Property ContainerControl As Control
        Public Property ImageList As ImageList
        Public Property DefaultPanelSettings As New PanelSettings
        Public Property TabbedMdiSettings As New PanelSettings
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property VisualStyle As PanelVisualStyle
        Public Property Tag As Object
        Public Property TabbedMdi As Boolean
        Public Property AllowAutoHideAnimation As Boolean
        Public Property AllowPanelDrag As Boolean
        Public Property AllowPanelDrop As Boolean
        Public Property BackColorSplitter As Color
        Public Property BackColorGradientAutoHideStrip As Color
        Public Property BackColorAutoHideStrip As Color
        Public Property LayoutStream As System.IO.Stream
        Public Property SplitterSize As Integer
        Public Property UseThemes As Boolean

        ''' <summary>
        ''' This stub never raises PanelClosing or PanelClosed, and it draws no close button. Janus
        ''' raises them when the user closes a panel.
        ''' </summary>
        Public Event PanelClosed As PanelActionEventHandler
        Public Event PanelClosing As PanelActionCancelEventHandler
        Public Event SelectedPanelChanged As PanelActionEventHandler

        Public Sub New()
            _all.Add(New WeakReference(Me))
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        ''' <summary>The manager that holds a panel or group (directly or inside a group).</summary>
        Friend Shared Function [Of](ByVal p As UIPanelBase) As UIPanelManager
            For Each w As WeakReference In _all
                Dim m As UIPanelManager = TryCast(w.Target, UIPanelManager)
                If m IsNot Nothing AndAlso m.Holds(p) Then Return m
            Next
            Return Nothing
        End Function

        Private Function Holds(ByVal p As UIPanelBase) As Boolean
            For Each q As UIPanelBase In Panels
                If q Is p Then Return True
                Dim g As UIPanelGroup = TryCast(q, UIPanelGroup)
                If g IsNot Nothing AndAlso g.Panels.Contains(p) Then Return True
            Next
            Return False
        End Function

        Public Sub BeginPanelInfo()
            _dock.Clear()
        End Sub

        ''' <summary>Where a top-level panel or group is docked, and its size.</summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal dockStyle As PanelDockStyle, ByVal isGroup As Boolean, ByVal size As Size, ByVal visible As Boolean)
            _dock(id) = New KeyValuePair(Of PanelDockStyle, Size)(dockStyle, size)
        End Sub

        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal dockStyle As PanelDockStyle, ByVal size As Size, ByVal visible As Boolean)
            _dock(id) = New KeyValuePair(Of PanelDockStyle, Size)(dockStyle, size)
        End Sub

        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal dockStyle As PanelDockStyle, ByVal isGroup As Boolean, ByVal size As Size, ByVal visible As Boolean)
            _dock(id) = New KeyValuePair(Of PanelDockStyle, Size)(dockStyle, size)
        End Sub

        ''' <summary>A panel inside a group: the group places it, nothing to keep.</summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal size As Integer, ByVal visible As Boolean)
        End Sub

        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal size As Integer)
        End Sub

        ''' <summary>
        ''' Floating panel info is ignored in this stub, so a panel laid out as floating stays
        ''' wherever the form or EndInit puts it. Janus shows such panels in their own floating
        ''' windows.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal location As Point, ByVal size As Size, ByVal visible As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal isGroup As Boolean, ByVal location As Point, ByVal size As Size, ByVal visible As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal size As Integer, ByVal visible As Boolean)
        End Sub

        Public Sub EndPanelInfo()
            For Each p As UIPanelBase In Panels
                If Not _dock.ContainsKey(p.Id) Then Continue For
                Dim info As KeyValuePair(Of PanelDockStyle, Size) = _dock(p.Id)
                Select Case info.Key
                    Case PanelDockStyle.Left : p.Dock = DockStyle.Left
                    Case PanelDockStyle.Right : p.Dock = DockStyle.Right
                    Case PanelDockStyle.Top : p.Dock = DockStyle.Top
                    Case PanelDockStyle.Bottom : p.Dock = DockStyle.Bottom
                    Case Else : p.Dock = DockStyle.Fill
                End Select
                If info.Key <> PanelDockStyle.Fill Then p.Size = info.Value
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Puts panels that the form did not add into the container; the filling one goes in front.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If ContainerControl Is Nothing Then Return
            For Each p As UIPanelBase In Panels
                If p.Parent Is Nothing Then ContainerControl.Controls.Add(p)
                If p.Dock = DockStyle.Fill Then p.BringToFront()
            Next
        End Sub
    End Class
End Namespace
