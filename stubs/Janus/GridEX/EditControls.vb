' Stand-in for the Janus GridEX edit controls (EditBox, MaskedEditBox, NumericEditBox, MultiColumnCombo),
' written for this project on the WinForms TextBox and ComboBox.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX.EditControls

    Public Enum EditButtonStyle
        NoButton
        Ellipsis
        TextButton
        DropDown
        Image
    End Enum

    ''' <summary>A TextBox with the Janus settings; a ButtonStyle other than NoButton adds a button that raises ButtonClick.</summary>
    Public Class EditBox
        Inherits TextBox
        Private _button As Button
        Private _buttonStyle As EditButtonStyle
        Private _buttonText As String = "..."
        Private _align As TextAlignment

        Public Event ButtonClick As EventHandler

        Public Property VisualStyle As VisualStyle
        Public Property ControlThemedAreas As ControlThemedAreas
        Public Property FlatBorderColor As Color
        Public Property ControlStyle As New GridEXControlStyle
        Public Property AutoScrollMargin As Size
        Public Property AutoScrollMinSize As Size
        Public Shadows Property BorderStyle As BorderStyle = BorderStyle.FixedSingle

        Public Property TextAlignment As TextAlignment
            Get
                Return _align
            End Get
            Set(ByVal value As TextAlignment)
                _align = value
                TextAlign = If(value = TextAlignment.Far, HorizontalAlignment.Right, If(value = TextAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
            End Set
        End Property

        Public Property ButtonStyle As EditButtonStyle
            Get
                Return _buttonStyle
            End Get
            Set(ByVal value As EditButtonStyle)
                _buttonStyle = value
                If value = EditButtonStyle.NoButton Then
                    If _button IsNot Nothing Then _button.Visible = False
                    Return
                End If
                If _button Is Nothing Then
                    _button = New Button With {.Dock = DockStyle.Right, .Width = 22, .Cursor = Cursors.Default, .FlatStyle = FlatStyle.System}
                    AddHandler _button.Click, Sub(s, e) OnButtonClick(e)
                    Controls.Add(_button)
                End If
                _button.Visible = True
                _button.Text = If(value = EditButtonStyle.TextButton, _buttonText, If(value = EditButtonStyle.DropDown, "v", "..."))
            End Set
        End Property

        Public Property ButtonText As String
            Get
                Return _buttonText
            End Get
            Set(ByVal value As String)
                _buttonText = value
                If _button IsNot Nothing AndAlso _buttonStyle = EditButtonStyle.TextButton Then
                    _button.Text = value
                    FitButton()
                End If
            End Set
        End Property

        Protected Overridable Sub OnButtonClick(ByVal e As EventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitButton()
        End Sub

        ' A text button takes at most half of a narrow box, so the code typed or picked in it stays visible.
        Private Sub FitButton()
            If _button Is Nothing Then Return
            Dim wanted As Integer = If(_buttonStyle = EditButtonStyle.TextButton, Math.Max(22, TextRenderer.MeasureText(_buttonText, Font).Width + 8), 22)
            _button.Width = Math.Min(wanted, Math.Max(22, Width \ 2))
        End Sub
    End Class

    ''' <summary>A text box with a Janus-style mask: 0 # 9 take digits, A a L ? C &amp; take letters or digits,
    ''' ! is ignored, anything else is a literal. Without IncludeLiterals, Text gives the typed characters only.</summary>
    Public Class MaskedEditBox
        Inherits EditBox
        Private Const Slots As String = "0#9AaL?C&"
        Private _mask As String = ""

        Public Property IncludeLiterals As Boolean = True
        Public Property Numeric As Boolean
        Public Property PromptChar As Char = "_"c

        Public Property Mask As String
            Get
                Return _mask
            End Get
            Set(ByVal value As String)
                _mask = If(value, "").Replace("!", "")
                MyBase.Text = FormatRaw(Raw(MyBase.Text))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If IncludeLiterals OrElse _mask = "" Then Return MyBase.Text
                Return Raw(MyBase.Text)
            End Get
            Set(ByVal value As String)
                MyBase.Text = If(_mask = "", value, FormatRaw(Raw(value)))
            End Set
        End Property

        Private Function Raw(ByVal s As String) As String
            If s Is Nothing Then Return ""
            If _mask = "" Then Return s
            Dim literals As String = New String(_mask.Where(Function(ch) Slots.IndexOf(ch) < 0).ToArray())
            Return New String(s.Where(Function(ch) ch <> PromptChar AndAlso literals.IndexOf(ch) < 0 AndAlso (Not Numeric OrElse Char.IsDigit(ch))).ToArray())
        End Function

        Private Function FormatRaw(ByVal raw As String) As String
            If raw = "" OrElse _mask = "" Then Return raw
            Dim sb As New System.Text.StringBuilder
            Dim i As Integer = 0
            For Each m As Char In _mask
                If i >= raw.Length Then Exit For
                If Slots.IndexOf(m) >= 0 Then
                    sb.Append(raw(i))
                    i += 1
                Else
                    sb.Append(m)
                End If
            Next
            If i < raw.Length Then sb.Append(raw.Substring(i))
            Return sb.ToString()
        End Function

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.Text = FormatRaw(Raw(MyBase.Text))
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>A text box for a number: Value is a Decimal (or DBNull), shown with FormatMask and DecimalDigits.</summary>
    Public Class NumericEditBox
        Inherits EditBox
        Private _value As Object = 0D
        Private _mask As NumericEditFormatMask = NumericEditFormatMask.General
        Private _digits As Integer = 2

        Public Event ValueChanged As EventHandler

        Public Sub New()
            TextAlignment = TextAlignment.Far
            ShowValue()
        End Sub

        Public Property FormatMask As NumericEditFormatMask
            Get
                Return _mask
            End Get
            Set(ByVal value As NumericEditFormatMask)
                _mask = value
                ShowValue()
            End Set
        End Property

        Public Property DecimalDigits As Integer
            Get
                Return _digits
            End Get
            Set(ByVal value As Integer)
                _digits = value
                ShowValue()
            End Set
        End Property

        <Bindable(True)>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse CStr(value.ToString()) = "" Then
                    _value = DBNull.Value
                Else
                    _value = CDec(value)
                End If
                ShowValue()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            If IsDBNull(_value) Then
                MyBase.Text = ""
            ElseIf _mask = NumericEditFormatMask.Currency Then
                MyBase.Text = CDec(_value).ToString("C" & _digits)
            ElseIf _mask = NumericEditFormatMask.Percent Then
                MyBase.Text = CDec(_value).ToString("P" & _digits)
            Else
                MyBase.Text = CDec(_value).ToString("N" & _digits)
            End If
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            Dim d As Decimal
            Dim s As String = MyBase.Text.Replace("%", "").Trim()
            If s = "" Then
                Value = DBNull.Value
            ElseIf Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then
                Value = If(_mask = NumericEditFormatMask.Percent, d / 100D, d)
            Else
                ShowValue()
            End If
            MyBase.OnValidating(e)
        End Sub
    End Class

    ''' <summary>A combo whose drop-down lists several columns of its DataSource rows (the columns of
    ''' DropDownList, a GridEX bound to the same data); Value is the ValueMember of the chosen row.</summary>
    Public Class MultiColumnCombo
        Inherits ComboBox
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Private _source As Object
        Private _member As String = ""
        Private _layout As GridEXLayout

        Public Event ValueChanged As EventHandler

        Public ReadOnly Property DropDownList As New GridEX
        Public Property VisualStyle As VisualStyle
        Public Property ControlThemedAreas As ControlThemedAreas
        Public Property ControlStyle As New GridEXControlStyle
        Public Property FlatBorderColor As Color
        Public Property AutoScrollMargin As Size
        Public Property AutoScrollMinSize As Size
        Public Property AcceptsReturn As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property TextAlignment As TextAlignment
        Public Shadows Property BorderStyle As BorderStyle

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownWidth = 300
        End Sub

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return _layout
            End Get
            Set(ByVal value As GridEXLayout)
                _layout = value
                DropDownList.DesignTimeLayout = value
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                SetDataBinding(value, _member)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(ByVal value As String)
                SetDataBinding(_source, value)
            End Set
        End Property

        Private _rebinding As Boolean, _last As Object

        ''' <summary>A new list, DisplayMember or ValueMember keeps the Value last chosen (none when it is
        ''' not in the list) and raises no ValueChanged; ValueChanged comes only when the Value differs from it.</summary>
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            Rebind(Sub() BindList(dataSource, dataMember))
        End Sub

        Private Sub Rebind(ByVal change As Action)
            If _rebinding Then change() : Return
            _rebinding = True
            Try
                change()
                Value = _last
                ' A bound combo shows the row of the value that its binding holds.
                For Each b As Binding In DataBindings
                    b.ReadValue()
                Next
            Finally
                _rebinding = False
            End Try
        End Sub

        Protected Overrides Sub OnDisplayMemberChanged(ByVal e As EventArgs)
            Rebind(Sub() MyBase.OnDisplayMemberChanged(e))
        End Sub

        Protected Overrides Sub OnValueMemberChanged(ByVal e As EventArgs)
            Rebind(Sub() MyBase.OnValueMemberChanged(e))
        End Sub

        Private Sub BindList(ByVal dataSource As Object, ByVal dataMember As String)
            _source = dataSource
            _member = If(dataMember, "")
            ' A DataSet in BeginInit holds its tables back until EndInit: bind when it is initialized.
            Dim ds = TryCast(dataSource, DataSet)
            If ds IsNot Nothing AndAlso Not ds.IsInitialized Then
                AddHandler ds.Initialized, Sub() SetDataBinding(ds, _member)
                Return
            End If
            Dim display As String = DisplayMember, valueMember As String = Me.ValueMember
            If dataSource Is Nothing Then
                MyBase.DataSource = Nothing
            Else
                MyBase.DataSource = ListBindingHelper.GetList(dataSource, _member)
                If display <> "" Then DisplayMember = display
                If valueMember <> "" Then Me.ValueMember = valueMember
            End If
            DropDownList.SetDataBinding(dataSource, _member)
        End Sub

        ''' <summary>The ValueMember of the chosen row (or the text when there is no list).</summary>
        <Bindable(True)>
        Public Property Value As Object
            Get
                If MyBase.DataSource Is Nothing OrElse ValueMember = "" Then Return If(SelectedItem, CObj(Text))
                Return SelectedValue
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    SelectedIndex = -1
                ElseIf MyBase.DataSource IsNot Nothing AndAlso ValueMember <> "" Then
                    SelectedValue = value
                Else
                    Text = value.ToString()
                End If
            End Set
        End Property

        ''' <summary>True when the typed text is not the text of a row of the list.</summary>
        Public ReadOnly Property NotInList As Boolean
            Get
                Return Text <> "" AndAlso FindStringExact(Text) < 0
            End Get
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _rebinding OrElse Equals(Value, _last) Then Return
            _last = Value
            RaiseEvent ValueChanged(Me, e)
        End Sub

        ' Rows arriving in the bound list move its manager from no row to the first, and Mono's
        ' ListControl then selects that row (on PositionChanged, or ItemChanged for a single row) as if
        ' it were picked: a combo showing no row keeps none, as with a new list, and raises no ValueChanged.
        Protected Overrides ReadOnly Property AllowSelection As Boolean
            Get
                Return SelectedIndex <> -1
            End Get
        End Property

        ' Mono refills the items of a bound list that gets rows with no selection but keeps the
        ' old text: clear it (Nothing, as "" picks a row without text, such as a company added
        ' without a name) so the box shows what Value holds.
        Protected Overrides Sub SetItemsCore(ByVal items As IList)
            MyBase.SetItemsCore(items)
            If SelectedIndex = -1 AndAlso MyBase.DataSource IsNot Nothing Then Text = Nothing
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            If [ReadOnly] Then Return
            DropDownWidth = Math.Max(Width, DropDownList.RootTable.VisibleColumns().Sum(Function(c) Math.Max(c.Width, 20)) + 20)
            MyBase.OnDropDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If [ReadOnly] Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        ''' <summary>Draws a row as the visible DropDownList columns side by side.</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim item As Object = Items(e.Index)
                Dim cols As List(Of GridEXColumn) = DropDownList.RootTable.VisibleColumns()
                Dim edit As Boolean = (e.State And DrawItemState.ComboBoxEdit) <> 0
                If cols.Count = 0 OrElse edit Then
                    TextRenderer.DrawText(e.Graphics, GetItemText(item), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                Else
                    Dim x As Integer = e.Bounds.X
                    Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
                    For Each c As GridEXColumn In cols
                        Dim p As PropertyDescriptor = props.Find(If(c.DataMember <> "", c.DataMember, c.Key), True)
                        Dim v As Object = If(p Is Nothing, Nothing, p.GetValue(item))
                        Dim w As Integer = Math.Max(c.Width, 20)
                        TextRenderer.DrawText(e.Graphics, If(v Is Nothing OrElse IsDBNull(v), "", v.ToString()), e.Font,
                            New Rectangle(x, e.Bounds.Y, w - 2, e.Bounds.Height), e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                        x += w
                    Next
                End If
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class
End Namespace
