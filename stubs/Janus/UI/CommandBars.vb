' Stand-in for Janus.Windows.UI.CommandBars, written for this project: a command manager whose commands
' are shown as ToolStrip buttons, drop-down menus, text boxes and a colour picker, raising Click on the
' command and CommandClick on the manager with the command.
Imports Janus.Windows.UI
Imports Janus.Windows.EditControls

Namespace Janus.Windows.UI.CommandBars

    Public Enum CommandType
        Command = 0
        Separator = 1
        ToggleButton = 2
        ComboBoxCommand = 3
        TextBoxCommand = 4
        ControlContainer = 5
        DroppedDownControlContainer = 6
        ColorPickerCommand = 7
        Label = 8
        MdiWindowList = 9
        All = 10
    End Enum

    Public Enum CommandStyle
        [Default] = 0
        Image
        Text
        ImageAndText
        TextImage
    End Enum

    Public Enum CommandBarType
        Toolbar = 0
        Menu
        MenuBar
    End Enum

    Public Enum View
        Standard = 0
        Office12
    End Enum

    Public Enum TextAlign
        Near = 0
        Center
        Far
        Left
        Right
    End Enum

    Public Class CommandEventArgs
        Inherits EventArgs
        Public ReadOnly Property Command As UICommand
        Public Sub New(ByVal command As UICommand)
            Me.Command = command
        End Sub
    End Class

    Public Delegate Sub CommandEventHandler(ByVal sender As Object, ByVal e As CommandEventArgs)

    ''' <summary>A list of commands; the owner rebuilds its items when the list changes.</summary>
    Public Class UICommandCollection
        Inherits System.Collections.ObjectModel.Collection(Of UICommand)
        Friend Event ListChanged As EventHandler

        Public Sub AddRange(ByVal commands As UICommand())
            For Each c As UICommand In commands
                Add(c)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UICommand
            Get
                For Each c As UICommand In Me
                    If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Overloads Function Contains(ByVal key As String) As Boolean
            Return Item(key) IsNot Nothing
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UICommand)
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

    ''' <summary>
    ''' A command. The manager holds one master command per key; bars, menus and context menus hold
    ''' instances with the same key, which take text, image, type and sub-commands from the master.
    ''' </summary>
    Public Class UICommand
        Inherits Component

        Public Event Click As CommandEventHandler
        Friend Manager As UICommandManager
        Private _text As String = ""
        Private _enabled As InheritableBoolean
        Private _visible As InheritableBoolean
        Private _checked As InheritableBoolean
        Private _value As Object
        Private _textBox As TextBox
        Private _picker As UIColorPicker

        Public Property Key As String = ""
        Public Property Name As String = ""
        Public Property ToolTipText As String = ""
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property ImageKey As String = ""
        Private _icon As Icon
        Private _iconImage As Image

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(ByVal value As Icon)
                _icon = value
                _iconImage = Nothing
            End Set
        End Property

        Friend Function IconImage() As Image
            If _iconImage Is Nothing AndAlso _icon IsNot Nothing Then _iconImage = _icon.ToBitmap()
            Return _iconImage
        End Function
        Public Property CommandType As CommandType
        Public Property CommandStyle As CommandStyle
        Public Property Shortcut As Shortcut
        Public Property Control As Control
        Public Property ControlWidth As Integer = 120
        Public Property IsEditableControl As InheritableBoolean
        Public Property ShowTextInContainers As InheritableBoolean
        Public Property ShowInCustomizeDialog As Boolean = True
        Public Property CategoryName As String = ""
        Public Property MdiList As Boolean
        Public Property TextImageRelation As TextImageRelation
        Public Property Tag As Object
        Public Property StateStyles As New StateStyles
        Public ReadOnly Property Commands As New UICommandCollection

        Public Sub New()
            AddHandler Commands.ListChanged, Sub(s, e) Changed()
        End Sub

        Public Sub New(ByVal key As String)
            Me.New()
            Me.Key = key
        End Sub

        Public Sub New(ByVal key As String, ByVal text As String)
            Me.New(key)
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

        Public Property Enabled As InheritableBoolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As InheritableBoolean)
                _enabled = value
                Changed()
            End Set
        End Property

        Public Property Visible As InheritableBoolean
            Get
                Return _visible
            End Get
            Set(ByVal value As InheritableBoolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Checked As InheritableBoolean
            Get
                Return _checked
            End Get
            Set(ByVal value As InheritableBoolean)
                _checked = value
                Changed()
            End Set
        End Property

        ''' <summary>The value of a text box, combo or colour-picker command.</summary>
        Public Property ControlValue As Object
            Get
                If _textBox IsNot Nothing Then Return _textBox.Text
                If _picker IsNot Nothing Then Return _picker.SelectedColor
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
                If _textBox IsNot Nothing Then _textBox.Text = If(value Is Nothing, "", value.ToString())
                If _picker IsNot Nothing AndAlso TypeOf value Is Color Then _picker.SelectedColor = CType(value, Color)
            End Set
        End Property

        ''' <summary>The text box that a text-box or combo command shows.</summary>
        Public Function GetTextBox() As TextBox
            If _textBox Is Nothing Then
                _textBox = New TextBox With {.Width = ControlWidth, .Text = If(_value Is Nothing, "", _value.ToString())}
                AddHandler _textBox.TextChanged, Sub(s, e) Manager?.OnControlValueChanged(Me)
            End If
            Return _textBox
        End Function

        ''' <summary>The colour picker that a colour-picker command drops down.</summary>
        Public Function GetUIColorPicker() As UIColorPicker
            If _picker Is Nothing Then
                _picker = New UIColorPicker()
                If TypeOf _value Is Color Then _picker.SelectedColor = CType(_value, Color)
                AddHandler _picker.SelectedColorChanged, Sub(s, e) Manager?.OnControlValueChanged(Me)
            End If
            Return _picker
        End Function

        ''' <summary>The manager's category named by this command's (or its master's) CategoryName.</summary>
        Public ReadOnly Property Category As UICommandCategory
            Get
                Dim m As UICommand = If(Manager Is Nothing, Me, Manager.Master(Me))
                Dim name As String = If(CategoryName <> "", CategoryName, m.CategoryName)
                If Manager IsNot Nothing Then
                    For Each c As UICommandCategory In Manager.Categories
                        If c.CategoryName = name Then Return c
                    Next
                End If
                Return New UICommandCategory(name)
            End Get
        End Property

        Public Sub PerformClick()
            If Manager IsNot Nothing Then
                Manager.OnItemClick(Me)
            Else
                OnClick(New CommandEventArgs(Me))
            End If
        End Sub

        Friend Sub OnClick(ByVal e As CommandEventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Private Sub Changed()
            Manager?.SyncItems()
        End Sub

        Public Overrides Function ToString() As String
            Return Key
        End Function
    End Class

    Public Class UICommandCategory
        Inherits Component
        Public Property Name As String = ""
        Public Property CategoryName As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String)
            CategoryName = name
        End Sub
    End Class

    Public Class UICommandCategoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of UICommandCategory)
        Public Sub AddRange(ByVal items As UICommandCategory())
            For Each c As UICommandCategory In items
                Add(c)
            Next
        End Sub
    End Class

    Public Class UICommandBarCollection
        Inherits System.Collections.ObjectModel.Collection(Of UICommandBar)
        Friend Event ListChanged As EventHandler
        Public Sub AddRange(ByVal bars As UICommandBar())
            For Each b As UICommandBar In bars
                Add(b)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UICommandBar
            Get
                For Each b As UICommandBar In Me
                    If b.Key = key Then Return b
                Next
                Return Nothing
            End Get
        End Property
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UICommandBar)
            MyBase.InsertItem(index, item)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class UIContextMenuCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIContextMenu)
        Public Sub AddRange(ByVal menus As UIContextMenu())
            For Each m As UIContextMenu In menus
                Add(m)
            Next
        End Sub
    End Class

    ''' <summary>Holds the master commands, the bars and context menus, and raises the command events.</summary>
    Public Class UICommandManager
        Inherits Component
        Implements ISupportInitialize

        Public Event CommandClick As CommandEventHandler
        Public Event CommandControlValueChanged As CommandEventHandler
        Public ReadOnly Property Commands As New UICommandCollection
        Public ReadOnly Property CommandBars As New UICommandBarCollection
        Public ReadOnly Property ContextMenus As New UIContextMenuCollection
        Public ReadOnly Property Categories As New UICommandCategoryCollection
        Public Property TopRebar As UIRebar
        Public Property BottomRebar As UIRebar
        Public Property LeftRebar As UIRebar
        Public Property RightRebar As UIRebar
        Public Property ContainerControl As Control
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property Id As Guid
        Public Property ImageList As ImageList
        Public Property VisualStyle As VisualStyle
        Public Property Office2007ColorScheme As Object
        Public Property Office2007CustomColor As Color
        ''' <summary>
        ''' ShowCustomizeButton, AllowCustomize, AllowMerge, LockCommandBars, AlwaysShowFullMenus
        ''' and the visual style settings are only stored in this stub. Nothing here offers
        ''' customizing, merging or locking of bars, unlike the library's manager.
        ''' </summary>
        Public Property ShowCustomizeButton As InheritableBoolean
        Public Property ShowQuickCustomizeMenu As Boolean
        Public Property AllowMerge As Boolean
        Public Property AllowCustomize As InheritableBoolean
        Public Property LockCommandBars As Boolean
        Public Property AlwaysShowFullMenus As Boolean
        Public Property UseThemes As Boolean
        Public Property Tag As Object
        Public Property LargeImageSize As Size
        Public Property CommandBarsFormatStyle As New FormatStyle
        Public ReadOnly Property EditContextMenu As New UIContextMenu

        Public Sub New()
            AddHandler Commands.ListChanged, AddressOf OnCommandsChanged
            AddHandler CommandBars.ListChanged, AddressOf OnCommandsChanged
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Private Sub OnCommandsChanged(ByVal sender As Object, ByVal e As EventArgs)
            For Each c As UICommand In Commands
                c.Manager = Me
            Next
            For Each b As UICommandBar In CommandBars
                If b.CommandManager Is Nothing Then b.CommandManager = Me
            Next
            SyncItems()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnCommandsChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Shows the context menu's commands when the control is right-clicked (Nothing removes it).</summary>
        Public Sub SetContextMenu(ByVal control As Control, ByVal menu As UIContextMenu)
            If control Is Nothing Then Return
            If menu Is Nothing Then
                control.ContextMenuStrip = Nothing
            Else
                If menu.CommandManager Is Nothing Then menu.CommandManager = Me
                control.ContextMenuStrip = menu.Strip
            End If
        End Sub

        Public Function GetContextMenu(ByVal control As Control) As UIContextMenu
            For Each m As UIContextMenu In ContextMenus
                If control.ContextMenuStrip Is m.Strip Then Return m
            Next
            Return Nothing
        End Function

        ''' <summary>The master command of a key (the instance itself when the manager lacks the key).</summary>
        Friend Function Master(ByVal instance As UICommand) As UICommand
            Dim m As UICommand = Commands(instance.Key)
            Return If(m, instance)
        End Function

        Friend Sub OnItemClick(ByVal instance As UICommand, Optional ByVal bar As UICommandBar = Nothing)
            Dim m As UICommand = Master(instance)
            If m.CommandType = CommandType.ToggleButton Then
                m.Checked = If(m.Checked = InheritableBoolean.True OrElse CInt(m.Checked) = -1, InheritableBoolean.False, InheritableBoolean.True)
                ' Handlers read the state from e.Command, the clicked bar or menu instance.
                If m IsNot instance Then instance.Checked = m.Checked
            End If
            Dim e As New CommandEventArgs(instance)
            instance.OnClick(e)
            If m IsNot instance Then m.OnClick(e)
            bar?.OnCommandClick(e)
            RaiseEvent CommandClick(Me, e)
        End Sub

        Friend Sub OnControlValueChanged(ByVal instance As UICommand)
            RaiseEvent CommandControlValueChanged(Me, New CommandEventArgs(instance))
        End Sub

        ''' <summary>Brings every shown item up to date with its command's text, image and state.</summary>
        Friend Sub SyncItems()
            For Each b As UICommandBar In CommandBars
                b.SyncItems()
            Next
        End Sub
    End Class

    ''' <summary>Hosts a control at the control's own width.</summary>
    Friend Class FixedHost
        Inherits ToolStripControlHost
        Public Sub New(ByVal c As Control)
            MyBase.New(c)
        End Sub
        Public Overrides Function GetPreferredSize(ByVal constrainingSize As Size) As Size
            Return New Size(Control.Width, Math.Max(20, Control.Height))
        End Function
    End Class

    ''' <summary>Turns commands into ToolStrip items.</summary>
    Friend Module CommandItems

        Friend Function IsChecked(ByVal b As InheritableBoolean) As Boolean
            Return b = InheritableBoolean.True OrElse CInt(b) = -1
        End Function

        Friend Function Create(ByVal inst As UICommand, ByVal mgr As UICommandManager, ByVal inMenu As Boolean, ByVal bar As UICommandBar) As ToolStripItem
            If inst.Manager Is Nothing Then inst.Manager = mgr
            Dim m As UICommand = If(mgr Is Nothing, inst, mgr.Master(inst))
            Dim item As ToolStripItem
            Select Case m.CommandType
                Case CommandType.Separator
                    item = New ToolStripSeparator()
                Case CommandType.ComboBoxCommand, CommandType.TextBoxCommand
                    Dim tb As TextBox = inst.GetTextBox()
                    ' A combo-box command is shown as a plain text box in this stub, with no
                    ' drop-down list of choices, unlike the library's combo command.
                    tb.Width = If(inst.ControlWidth <> 120, inst.ControlWidth, m.ControlWidth)
                    item = New FixedHost(tb)
                Case CommandType.ControlContainer
                    Dim c As Control = If(inst.Control, m.Control)
                    If c Is Nothing Then c = New Label()
                    c.Width = If(inst.ControlWidth <> 120, inst.ControlWidth, m.ControlWidth)
                    item = New FixedHost(c)
                Case CommandType.Label
                    item = New ToolStripLabel()
                ' An MdiWindowList command also ends up here and becomes a plain button or menu
                ' item. This stub builds no list of the open MDI child windows.
                Case Else
                    Dim dd As ToolStripDropDownItem = Nothing
                    If m.CommandType = CommandType.ColorPickerCommand OrElse m.CommandType = CommandType.DroppedDownControlContainer Then
                        Dim c As Control = If(m.CommandType = CommandType.ColorPickerCommand, inst.GetUIColorPicker(), If(inst.Control, m.Control))
                        dd = If(inMenu, CType(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
                        If c IsNot Nothing Then
                            Dim host As New FixedHost(c)
                            Dim drop As New ToolStripDropDown()
                            drop.Items.Add(host)
                            dd.DropDown = drop
                            AddHandler dd.DropDownOpening, Sub(s, e)
                                                               host.Size = c.Size
                                                               drop.PerformLayout()
                                                           End Sub
                            If TypeOf c Is UIColorPicker Then
                                AddHandler CType(c, UIColorPicker).ColorPicked, Sub(s, e) drop.Close()
                            End If
                        End If
                    ElseIf m.Commands.Count > 0 Then
                        dd = If(inMenu, CType(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
                        If TypeOf dd Is ToolStripDropDownButton AndAlso bar IsNot Nothing AndAlso bar.CommandBarType = CommandBarType.MenuBar Then
                            CType(dd, ToolStripDropDownButton).ShowDropDownArrow = False
                        End If
                        For Each child As UICommand In m.Commands
                            dd.DropDownItems.Add(Create(child, mgr, True, bar))
                        Next
                        AddHandler dd.DropDownOpening, Sub(s, e) Sync(dd.DropDownItems, mgr, bar)
                    End If
                    If dd IsNot Nothing Then
                        item = dd
                    ElseIf inMenu Then
                        item = New ToolStripMenuItem()
                    Else
                        item = New ToolStripButton()
                    End If
                    If dd Is Nothing OrElse m.CommandType = CommandType.ColorPickerCommand Then
                        If dd Is Nothing Then AddHandler item.Click, Sub(s, e) If mgr IsNot Nothing Then mgr.OnItemClick(inst, bar) Else inst.OnClick(New CommandEventArgs(inst))
                    End If
            End Select
            item.Tag = inst
            item.Name = inst.Name
            Apply(item, inst, m, bar)
            Return item
        End Function

        Friend Sub Sync(ByVal items As ToolStripItemCollection, ByVal mgr As UICommandManager, ByVal bar As UICommandBar)
            For Each it As ToolStripItem In items
                Dim inst As UICommand = TryCast(it.Tag, UICommand)
                If inst Is Nothing Then Continue For
                Apply(it, inst, If(mgr Is Nothing, inst, mgr.Master(inst)), bar)
            Next
        End Sub

        Private Sub Apply(ByVal item As ToolStripItem, ByVal inst As UICommand, ByVal m As UICommand, ByVal bar As UICommandBar)
            If TypeOf item Is ToolStripSeparator Then
                item.Visible = IsOn(inst.Visible) AndAlso IsOn(m.Visible)
                Return
            End If
            Dim text As String = If(inst.Text <> "", inst.Text, m.Text)
            Dim img As Image = If(inst.Image, m.Image)
            If img Is Nothing Then img = inst.IconImage()
            If img Is Nothing Then img = m.IconImage()
            Dim idx As Integer = If(inst.ImageIndex >= 0, inst.ImageIndex, m.ImageIndex)
            If img Is Nothing AndAlso idx >= 0 Then
                Dim il As ImageList = If(bar?.ImageList, m.Manager?.ImageList)
                If il IsNot Nothing AndAlso idx < il.Images.Count Then img = il.Images(idx)
            End If
            Dim style As CommandStyle = inst.CommandStyle
            If style = CommandStyle.Default AndAlso bar IsNot Nothing Then style = bar.CommandsStyle
            If style = CommandStyle.Default Then style = m.CommandStyle
            Dim onBar As Boolean = item.Owner Is bar OrElse item.Owner Is Nothing AndAlso Not TypeOf item Is ToolStripMenuItem
            If TypeOf item Is ToolStripControlHost Then
                item.ToolTipText = If(inst.ToolTipText <> "", inst.ToolTipText, m.ToolTipText)
            Else
                If item.Text <> text Then item.Text = text
                If item.Image IsNot img Then item.Image = img
                If TypeOf item Is ToolStripMenuItem Then
                    item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                ElseIf style = CommandStyle.Image AndAlso img IsNot Nothing Then
                    item.DisplayStyle = ToolStripItemDisplayStyle.Image
                ElseIf style = CommandStyle.Text OrElse img Is Nothing OrElse (bar IsNot Nothing AndAlso bar.CommandBarType = CommandBarType.MenuBar AndAlso style = CommandStyle.Default) Then
                    item.DisplayStyle = ToolStripItemDisplayStyle.Text
                Else
                    item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                End If
                Dim tip As String = If(inst.ToolTipText <> "", inst.ToolTipText, m.ToolTipText)
                item.AutoToolTip = False
                If tip = "" AndAlso item.DisplayStyle = ToolStripItemDisplayStyle.Image Then tip = text.Replace("&", "")
                item.ToolTipText = tip
            End If
            If TypeOf item Is ToolStripButton Then CType(item, ToolStripButton).Checked = IsChecked(m.Checked)
            If TypeOf item Is ToolStripMenuItem Then
                Dim mi As ToolStripMenuItem = CType(item, ToolStripMenuItem)
                mi.Checked = IsChecked(m.Checked)
                Dim sc As Shortcut = If(inst.Shortcut <> Shortcut.None, inst.Shortcut, m.Shortcut)
                If sc <> Shortcut.None AndAlso mi.DropDownItems.Count = 0 Then
                    Try
                        mi.ShortcutKeys = CType(sc, Keys)
                    Catch ex As Exception
                    End Try
                End If
            End If
            item.Enabled = IsOn(inst.Enabled) AndAlso IsOn(m.Enabled)
            item.Visible = IsOn(inst.Visible) AndAlso IsOn(m.Visible)
        End Sub
    End Module

    ''' <summary>A tool bar or menu bar showing its commands.</summary>
    Public Class UICommandBar
        Inherits ToolStrip
        Implements ISupportInitialize

        Public Event CommandClick As CommandEventHandler
        Private _manager As UICommandManager
        Private _built As Boolean
        Public ReadOnly Property Commands As New UICommandCollection
        Public Property CommandBarType As CommandBarType
        Public Property CommandsStyle As CommandStyle
        Public Property Key As String = ""
        Public Property RowIndex As Integer
        Public Property FullRow As Boolean
        Public Shadows Property TextAlign As TextAlign
        Public Property UseThemes As InheritableBoolean
        Public Property View As View
        Public Property VisualStyle As VisualStyle
        Public Property Wrappable As InheritableBoolean
        ''' <summary>
        ''' FloatingLocation, FloatingSize, AllowClose, Wrappable, LockCommandBar and the customize
        ''' and merge switches are only stored in this stub. A bar stays inside its rebar and can be
        ''' neither floated nor closed by the user, unlike the library's command bars.
        ''' </summary>
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property AllowClose As InheritableBoolean
        Public Property AllowCustomize As InheritableBoolean
        Public Property AllowMerge As InheritableBoolean
        Public Property ShowAddRemoveButton As InheritableBoolean
        Public Property ShowCustomizeButton As InheritableBoolean
        Public Property LockCommandBar As InheritableBoolean
        Public Property MergeRowOrder As Integer
        Public Property Animation As Integer
        Public Property DockStyle As Integer
        Public Property Closed As Boolean

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            GripStyle = ToolStripGripStyle.Hidden
            Dock = System.Windows.Forms.DockStyle.None
            AutoSize = False
            AddHandler Commands.ListChanged, Sub(s, e) Rebuild()
        End Sub

        Public Property CommandManager As UICommandManager
            Get
                Return _manager
            End Get
            Set(ByVal value As UICommandManager)
                _manager = value
                If value IsNot Nothing AndAlso Not value.CommandBars.Contains(Me) Then value.CommandBars.Add(Me)
                Rebuild()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not _built Then Rebuild()
        End Sub

        ''' <summary>Makes one ToolStrip item per command of the bar.</summary>
        Friend Sub Rebuild()
            SuspendLayout()
            Items.Clear()
            For Each c As UICommand In Commands
                Items.Add(CommandItems.Create(c, _manager, False, Me))
            Next
            _built = True
            ResumeLayout()
        End Sub

        Friend Sub SyncItems()
            CommandItems.Sync(Items, _manager, Me)
        End Sub

        Friend Sub OnCommandClick(ByVal e As CommandEventArgs)
            RaiseEvent CommandClick(Me, e)
        End Sub

        Protected Overrides Sub OnItemAdded(ByVal e As ToolStripItemEventArgs)
            MyBase.OnItemAdded(e)
        End Sub
    End Class

    ''' <summary>The strip along one side of the form that stacks its command bars by row.</summary>
    Public Class UIRebar
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property CommandBars As New UICommandBarCollection
        Public Property CommandManager As UICommandManager
        Public Property FormatStyle As New FormatStyle
        Public Property VisualStyle As VisualStyle
        Public Property UseThemes As InheritableBoolean

        Public Sub New()
            AddHandler CommandBars.ListChanged, Sub(s, e) PerformLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each b As UICommandBar In CommandBars
                If b.Parent IsNot Me Then Controls.Add(b)
            Next
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            Dim bars As New List(Of UICommandBar)
            For Each b As UICommandBar In CommandBars
                If b.Parent Is Me AndAlso Not b.Closed Then bars.Add(b)
            Next
            bars.Sort(Function(a, b) a.RowIndex.CompareTo(b.RowIndex))
            Dim vertical As Boolean = Dock = DockStyle.Left OrElse Dock = DockStyle.Right
            Dim pos As Integer = 0
            For Each b As UICommandBar In bars
                If vertical Then
                    b.SetBounds(pos, 0, 26, Height)
                    pos += b.Width
                Else
                    Dim h As Integer = Math.Max(25, b.PreferredSize.Height)
                    b.SetBounds(0, pos, Width, h)
                    pos += h
                End If
            Next
            If vertical Then
                If Width <> pos Then Width = pos
            ElseIf Height <> pos Then
                Height = pos
            End If
            MyBase.OnLayout(levent)
        End Sub
    End Class

    ''' <summary>A pop-up menu of commands, shown by SetContextMenu or Show.</summary>
    Public Class UIContextMenu
        Inherits Component
        Implements ISupportInitialize

        Private _strip As ContextMenuStrip
        Public ReadOnly Property Commands As New UICommandCollection
        Public Property CommandManager As UICommandManager
        Public Property Key As String = ""
        Public Property ImageList As ImageList
        Public Property Name As String = ""
        Public Property VisualStyle As VisualStyle
        Public Event Popup As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container?.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend ReadOnly Property Strip As ContextMenuStrip
            Get
                If _strip Is Nothing Then
                    _strip = New ContextMenuStrip()
                    Fill()
                    AddHandler _strip.Opening, Sub(s, e)
                                                   Fill()
                                                   RaiseEvent Popup(Me, EventArgs.Empty)
                                                   e.Cancel = _strip.Items.Count = 0
                                               End Sub
                End If
                Return _strip
            End Get
        End Property

        Private Sub Fill()
            _strip.Items.Clear()
            For Each c As UICommand In Commands
                _strip.Items.Add(CommandItems.Create(c, CommandManager, True, Nothing))
            Next
        End Sub

        ''' <summary>Janus's own edit menu for text boxes: the WinForms one is kept.</summary>
        Public Sub SetUseJanusEditMenu(ByVal control As Control, ByVal value As Boolean)
        End Sub

        Public Sub Show(ByVal control As Control, ByVal location As Point)
            Strip.Show(control, location)
        End Sub

        Public Sub Show(ByVal control As Control)
            Strip.Show(control, control.PointToClient(Cursor.Position))
        End Sub

        Public Sub Show()
            Strip.Show(Cursor.Position)
        End Sub
    End Class
End Namespace
