' Stand-in for Janus.Windows.UI.Tab and Janus.Windows.UI.StatusBar, written for this project: a tab
' control over WinForms' TabControl and a status bar over StatusStrip.
Imports Janus.Windows.UI

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Standard = 0
        Office2003
        OfficeXP
        VS2005
        VisualStudio2005
        Office2007
        ExplorerBar
        Office2010
    End Enum

    Public Enum TabStripAlignment
        Top = 0
        Left = 1
        Right = 2
        Bottom = 3
    End Enum

    Public Enum TabDisplay
        [Default] = 0
        Text
        Image
        ImageAndText
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As UITabPage
        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub
    End Class

    Public Delegate Sub TabEventHandler(ByVal sender As Object, ByVal e As TabEventArgs)

    Public Class UITabPage
        Inherits TabPage
        Public Property PanelFormatStyle As New FormatStyle
        Public Property TabFormatStyle As New FormatStyle
        Public Property Key As String = ""
        Public Property Image As Image
        ''' <summary>
        ''' TabVisible is only stored here, so setting it to False leaves the page's tab shown,
        ''' unlike the Janus tab control, which hides that page's tab.
        ''' </summary>
        Public Property Icon As Icon
        Public Property TabVisible As Boolean = True
        Public Property StateStyles As New StateStyles

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            MyBase.New(text)
        End Sub
    End Class

    ''' <summary>Tabs over pages; SelectedTabChanged follows the selected page.</summary>
    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedTabChanged As TabEventHandler
        Public Event SelectedTabChanging As TabEventHandler
        Private _align As TabStripAlignment
        Public Property TabStripFormatStyle As New FormatStyle
        Public Property PanelFormatStyle As New FormatStyle
        Public Property SelectedTabFormatStyle As New FormatStyle
        Public Property FlatBorderColor As Color
        Public Property VisualStyle As TabVisualStyle
        Public Property TabDisplay As TabDisplay
        Public Property ShowFocusRectangle As Boolean
        Public Property ShowToolTips As Boolean
        Public Property UseThemes As Boolean
        Public Property BackgroundImageSizeMode As Integer
        Public Property TabsStateStyles As New StateStyles
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property MultiLineMode As Boolean
        Public Property BorderColor As Color
        Public Property FocusOnClick As Boolean
        Public Property BackgroundGradientMode As BackgroundGradientMode

        Public Property TabStripAlignment As TabStripAlignment
            Get
                Return _align
            End Get
            Set(ByVal value As TabStripAlignment)
                _align = value
                Select Case value
                    Case TabStripAlignment.Left : Alignment = TabAlignment.Left
                    Case TabStripAlignment.Right : Alignment = TabAlignment.Right
                    Case TabStripAlignment.Bottom : Alignment = TabAlignment.Bottom
                    Case Else : Alignment = TabAlignment.Top
                End Select
            End Set
        End Property

        Public Shadows Property SelectedTab As UITabPage
            Get
                Return TryCast(MyBase.SelectedTab, UITabPage)
            End Get
            Set(ByVal value As UITabPage)
                MyBase.SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedTabChanged(Me, New TabEventArgs(SelectedTab))
        End Sub

        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            RaiseEvent SelectedTabChanging(Me, New TabEventArgs(TryCast(e.TabPage, UITabPage)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.UI.StatusBar

    Public Enum StatusBarPanelType
        Text = 0
        ControlContainer = 1
        ProgressBar = 2
    End Enum

    ''' <summary>One panel of a status bar; its setters update the item shown.</summary>
    Public Class UIStatusBarPanel
        Friend Bar As UIStatusBar
        Friend Item As ToolStripItem
        Private _text As String = ""
        Private _width As Integer = 100
        Private _visible As Boolean = True
        Private _image As Image
        Private _progress As Integer
        Public Property Key As String = ""
        Public Property AutoSize As StatusBarPanelAutoSize = StatusBarPanelAutoSize.None
        Public Property Alignment As HorizontalAlignment
        Public Property DrawBorder As Boolean = True
        Public Property BorderColor As Color
        ''' <summary>
        ''' PanelType, Control, Alignment, DrawBorder and FormatStyle are read only when CreateItem
        ''' runs, which happens on a change to the Panels collection or on EndInit, so setting them
        ''' on a panel already shown changes nothing on screen, unlike the Janus status bar, which
        ''' redraws the panel.
        ''' </summary>
        Public Property PanelType As StatusBarPanelType
        Public Property Control As Control
        Public Property ToolTipText As String = ""
        Public Property FormatStyle As New FormatStyle
        Public ReadOnly Property HotFormatStyle As New FormatStyle
        Public Property ProgressBarMaximum As Integer = 100
        Public Property ProgressBarMinimum As Integer
        Public Property Tag As Object
        Public Property MinWidth As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            _text = text
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                If Item IsNot Nothing AndAlso PanelType = StatusBarPanelType.Text Then Item.Text = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                If Item IsNot Nothing AndAlso AutoSize = StatusBarPanelAutoSize.None Then Item.Width = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Item IsNot Nothing Then Item.Visible = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                If Item IsNot Nothing Then Item.Image = value
            End Set
        End Property

        Public Property ProgressBarValue As Integer
            Get
                Return _progress
            End Get
            Set(ByVal value As Integer)
                _progress = value
                Dim pb As ToolStripProgressBar = TryCast(Item, ToolStripProgressBar)
                If pb IsNot Nothing Then pb.Value = Math.Max(pb.Minimum, Math.Min(pb.Maximum, value))
            End Set
        End Property

        Friend Function CreateItem() As ToolStripItem
            Select Case PanelType
                Case StatusBarPanelType.ProgressBar
                    Item = New ToolStripProgressBar With {.Minimum = ProgressBarMinimum, .Maximum = ProgressBarMaximum, .Value = Math.Max(ProgressBarMinimum, Math.Min(ProgressBarMaximum, _progress))}
                Case StatusBarPanelType.ControlContainer
                    Item = New ToolStripControlHost(If(Control, New Label()))
                Case Else
                    Dim lbl As New ToolStripStatusLabel(_text) With {.Spring = AutoSize = StatusBarPanelAutoSize.Spring, .Image = _image}
                    lbl.TextAlign = If(Alignment = HorizontalAlignment.Right, ContentAlignment.MiddleRight, If(Alignment = HorizontalAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
                    If DrawBorder Then lbl.BorderSides = ToolStripStatusLabelBorderSides.All
                    If Not FormatStyle.ForeColor.IsEmpty Then lbl.ForeColor = FormatStyle.ForeColor
                    Item = lbl
            End Select
            If AutoSize = StatusBarPanelAutoSize.None Then
                Item.AutoSize = False
                Item.Width = _width
            End If
            Item.ToolTipText = ToolTipText
            Item.Visible = _visible
            Return Item
        End Function
    End Class

    Public Class UIStatusBarPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIStatusBarPanel)
        Friend Event ListChanged As EventHandler

        Public Sub AddRange(ByVal panels As UIStatusBarPanel())
            For Each p As UIStatusBarPanel In panels
                MyBase.Add(p)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UIStatusBarPanel
            Get
                For Each p As UIStatusBarPanel In Me
                    If p.Key = key Then Return p
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UIStatusBarPanel)
            MyBase.InsertItem(index, item)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A status bar showing one label, progress bar or control per panel.</summary>
    Public Class UIStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize

        Public ReadOnly Property Panels As New UIStatusBarPanelCollection
        Public Property ImageSize As Size
        Public Property PanelsBorderColor As Color
        Public Property VisualStyle As VisualStyle
        Public Property UseThemes As Boolean
        Public Property ShowToolTips As Boolean = True
        Public Property PanelFormatStyle As New FormatStyle
        Public Property BackgroundFormatStyle As New FormatStyle
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property ImageList As ImageList
        Public Property PanelsBorderStyle As Integer

        Public Sub New()
            SizingGrip = False
            AddHandler Panels.ListChanged, Sub(s, e) Rebuild()
        End Sub

        Private Sub Rebuild()
            SuspendLayout()
            Items.Clear()
            For Each p As UIStatusBarPanel In Panels
                p.Bar = Me
                Items.Add(p.CreateItem())
            Next
            ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub
    End Class
End Namespace
