' Stand-in for Janus.Windows.EditControls, written for this project: buttons, check boxes, radio
' buttons, group boxes and a progress bar over the WinForms controls, and a colour picker grid.
Imports Janus.Windows.UI

Namespace Janus.Windows.EditControls

    ''' <summary>
    ''' Wraps the standard WinForms button, check box, radio button, group box and progress bar with
    ''' extra properties, most of which are only stored and never read here, and with empty
    ''' BeginInit and EndInit. UIButton in CheckButton style flips Checked on each click before the
    ''' base click runs. It shows the pressed state as a flat style and raises CheckedChanged only
    ''' when the value really changes. UIGroupBox with FrameStyle None or NoBorders skips the frame
    ''' and draws just the caption at (6, 0). UIColorPicker resizes itself when its column count or
    ''' cell size is set, and when an entry is inserted or the list is cleared, since the collection
    ''' signals these through ListChanged. It lays swatches out in rows with 6-pixel gaps under a
    ''' 22-pixel Automatic strip, so 8 columns of 16-pixel cells holding 10 entries give a control
    ''' 182 wide and 84 high. A click within 3 pixels of a cell picks that cell's colour.
    ''' </summary>
    Public Enum FrameStyle
        None = 0
        NoBorders = 1
        [Single] = 2
        Etched = 3
        Top = 4
    End Enum

    Public Enum ButtonStyle
        Button = 0
        CheckButton = 1
        DropDownButton = 2
    End Enum

    Public Class UIButton
        Inherits Button
        Implements ISupportInitialize
        Private _style As ButtonStyle
        Private _checked As Boolean
        Public Property VisualStyle As VisualStyle
        Public Property ImageSize As Size
        Public Property ImageHorizontalAlignment As Janus.Windows.UI.TextAlignment
        Public Property ImageVerticalAlignment As Janus.Windows.UI.TextAlignment
        Public Property TextHorizontalAlignment As Janus.Windows.UI.TextAlignment
        Public Property ImageKey2 As String
        Public Property Office2007ColorScheme As Object
        Public Property Office2007CustomColor As Color
        Public Property ShowFocusRectangle As Boolean
        Public Property UseThemes As Boolean
        Public Property FlatBorderColor As Color
        Public Property Appearance As Integer
        Public Property StateStyles As New StateStyles
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Event CheckedChanged As EventHandler
        Private ReadOnly _tip As New ToolTip()
        Private _tipText As String = ""
        Private _icon As Icon

        Public Property ToolTipText As String
            Get
                Return _tipText
            End Get
            Set(ByVal value As String)
                _tipText = value
                _tip.SetToolTip(Me, value)
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(ByVal value As Icon)
                _icon = value
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property

        Public Property ButtonStyle As ButtonStyle
            Get
                Return _style
            End Get
            Set(ByVal value As ButtonStyle)
                _style = value
            End Set
        End Property

        ''' <summary>For a CheckButton: whether it is pressed in (toggled by each click).</summary>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If _checked = value Then Return
                _checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If _style = ButtonStyle.CheckButton Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UICheckBox
        Inherits CheckBox
        Public Property VisualStyle As VisualStyle
        Public Property ShowFocusRectangle As Boolean
        Public Property UseThemes As Boolean
        Public Property StateStyles As New StateStyles
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
    End Class

    Public Class UIRadioButton
        Inherits RadioButton
        Public Property VisualStyle As VisualStyle
        Public Property ShowFocusRectangle As Boolean
        Public Property UseThemes As Boolean
        Public Property StateStyles As New StateStyles
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
    End Class

    ''' <summary>A group box; FrameStyle None/NoBorders hides the frame (a plain panel with a caption).</summary>
    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Private _frame As FrameStyle = FrameStyle.Etched
        Public Property VisualStyle As VisualStyle
        Public Property BackgroundStyle As Integer
        Public Property BorderColor As Color
        Public Property ImageList As ImageList
        Public Property ImageIndex As Integer = -1
        Public Property Image As Image
        Public Property Icon As Icon
        Public Property UseThemes As Boolean
        Public Property Office2007ColorScheme As Object
        Public Property Office2007CustomColor As Color
        Public Property TextAlignment As Janus.Windows.UI.TextAlignment
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property BackColorGradient As Color
        Public Property BackgroundGradientMode As BackgroundGradientMode
        Public Property FormatStyle As New FormatStyle

        Public Property FrameStyle As FrameStyle
            Get
                Return _frame
            End Get
            Set(ByVal value As FrameStyle)
                _frame = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If _frame = FrameStyle.None OrElse _frame = FrameStyle.NoBorders Then
                If Text <> "" Then TextRenderer.DrawText(e.Graphics, Text, Font, New Point(6, 0), ForeColor)
                Return
            End If
            MyBase.OnPaint(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UIProgressBar
        Inherits ProgressBar
        Public Property VisualStyle As VisualStyle
        Public Property ShowPercentage As Boolean
        Public Property UseThemes As Boolean
        Public Property ProgressBarFormatStyle As New FormatStyle
        Public Property ProgressFormatStyle As New FormatStyle
        Public Property BackgroundFormatStyle As New FormatStyle
        Public Property StringAlignment As StringAlignment
        Public Property FlatBorderColor As Color
        Public Property BorderStyle As Janus.Windows.UI.BorderStyle
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
    End Class

    Public Class UIColorEntry
        Public Property Color As Color
        Public Property Text As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal color As Color)
            Me.Color = color
        End Sub
        Public Sub New(ByVal color As Color, ByVal text As String)
            Me.Color = color
            Me.Text = text
        End Sub
    End Class

    Public Class UIColorEntryCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIColorEntry)
        Friend Event ListChanged As EventHandler
        Public Sub AddRange(ByVal entries As UIColorEntry())
            For Each e As UIColorEntry In entries
                Add(e)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UIColorEntry)
            MyBase.InsertItem(index, item)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' A grid of colour swatches (Columns per row) under an "Automatic" row. A click picks the colour
    ''' (Automatic picks AutomaticColor), sets SelectedColor and raises SelectedColorChanged.
    ''' </summary>
    Public Class UIColorPicker
        Inherits Control

        Private Const AutoHeight As Integer = 22
        Private _selected As Color = Color.Empty
        Private _columns As Integer = 8
        Private _item As New Size(16, 16)
        Public Event SelectedColorChanged As EventHandler
        Friend Event ColorPicked As EventHandler
        Public ReadOnly Property ColorEntries As New UIColorEntryCollection
        Public Property AutomaticColor As Color = Color.Empty
        Public Property ShowMoreColorsButton As Boolean = True
        Public Property ShowAutomaticColor As Boolean = True
        Public Property VisualStyle As VisualStyle

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = SystemColors.Window
            AddHandler ColorEntries.ListChanged, Sub(s, e) Resize()
            Resize()
        End Sub

        Public Property Columns As Integer
            Get
                Return _columns
            End Get
            Set(ByVal value As Integer)
                _columns = Math.Max(1, value)
                Resize()
            End Set
        End Property

        Public Property ColorItemSize As Size
            Get
                Return _item
            End Get
            Set(ByVal value As Size)
                _item = value
                Resize()
            End Set
        End Property

        Public Property SelectedColor As Color
            Get
                Return _selected
            End Get
            Set(ByVal value As Color)
                If _selected = value Then Return
                _selected = value
                Invalidate()
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Shadows Sub Resize()
            Dim rows As Integer = (ColorEntries.Count + _columns - 1) \ _columns
            Size = New Size(Math.Max(90, _columns * (_item.Width + 6) + 6), AutoHeight + rows * (_item.Height + 6) + 6)
            Invalidate()
        End Sub

        Private Function CellRect(ByVal i As Integer) As Rectangle
            Return New Rectangle(6 + (i Mod _columns) * (_item.Width + 6), AutoHeight + 6 + (i \ _columns) * (_item.Height + 6), _item.Width, _item.Height)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim autoRc As New Rectangle(2, 2, Width - 4, AutoHeight - 4)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, autoRc)
            TextRenderer.DrawText(e.Graphics, "Automatic", Font, autoRc, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            For i As Integer = 0 To ColorEntries.Count - 1
                Dim rc As Rectangle = CellRect(i)
                Using br As New SolidBrush(ColorEntries(i).Color)
                    e.Graphics.FillRectangle(br, rc)
                End Using
                e.Graphics.DrawRectangle(If(ColorEntries(i).Color = _selected, Pens.Black, SystemPens.ControlDark), rc)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < AutoHeight Then
                SelectedColor = AutomaticColor
                RaiseEvent ColorPicked(Me, EventArgs.Empty)
                Return
            End If
            For i As Integer = 0 To ColorEntries.Count - 1
                Dim rc As Rectangle = CellRect(i)
                rc.Inflate(3, 3)
                If rc.Contains(e.Location) Then
                    SelectedColor = ColorEntries(i).Color
                    RaiseEvent ColorPicked(Me, EventArgs.Empty)
                    Return
                End If
            Next
        End Sub
    End Class
End Namespace
