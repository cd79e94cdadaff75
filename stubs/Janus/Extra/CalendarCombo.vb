' Stand-in for Janus.Windows.CalendarCombo (the drop-down date picker), written for this project
' on WinForms' DateTimePicker from the members its forms use.
Imports System.ComponentModel

Namespace Janus.Windows.CalendarCombo

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
        VS2005
    End Enum

    Public Enum DateFormat
        [Short]
        [Long]
        Time
        DateTime
        Custom
    End Enum

    Public Enum BorderStyle
        None
        Flat
        FixedSingle
        Sunken
    End Enum

    Public Enum ButtonAppearance
        Regular
        Flat
        Raised
    End Enum

    Public Enum BackgroundGradientMode
        None
        Horizontal
        Vertical
        ForwardDiagonal
        BackwardDiagonal
    End Enum

    <Flags()> Public Enum ThemedArea
        None = 0
        Borders = 1
        Buttons = 2
        [Default] = Borders Or Buttons
    End Enum

    ''' <summary>Colours of a part of the combo (kept for the designers; the picker draws itself).</summary>
    Public Class CalendarFormatStyle
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorGradient As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        ' Spelled as the designers spell it.
        Public Property BackgrodunGradientMode As BackgroundGradientMode
    End Class

    Public Class ButtonsStyle
        Public Property ButtonAppearance As ButtonAppearance
        Public Property ControlColor As Color = Color.Empty
        Public Property ControlTextColor As Color = Color.Empty
        Public ReadOnly Property FormatStyle As New CalendarFormatStyle
    End Class

    ''' <summary>Settings of the month calendar that drops down.</summary>
    Public Class DropDownCalendarSettings
        Public Property Name As String = ""
        Public Property FirstMonth As Date = Date.Today
        Public Property Location As Point
        Public Property Size As Size
        Public Property TabIndex As Integer
        Public Property VisualStyle As VisualStyle
        Public ReadOnly Property HeaderFormatStyle As New CalendarFormatStyle
    End Class

    ''' <summary>A date (or time) box with a drop-down calendar; Value is the chosen date.</summary>
    ''' <summary>
    ''' A date (or time) box with a drop-down month calendar; Value is the chosen date. The box is a
    ''' DateTimePicker inside the control, so the combo itself has no Format member (its subclasses
    ''' call VB's Format function).
    ''' </summary>
    Public Class CalendarCombo
        Inherits Control

        Private ReadOnly _box As Box
        Private _dateFormat As DateFormat = DateFormat.Short
        Private _customFormat As String = ""
        Private _isNullDate As Boolean

        Public Event ValueChanged As EventHandler

        ''' <summary>The picker inside the combo; its drop-down button opens the combo's own calendar.</summary>
        Private Class Box
            Inherits DateTimePicker

            Private ReadOnly _owner As CalendarCombo

            Public Sub New(ByVal owner As CalendarCombo)
                _owner = owner
            End Sub

            Protected Overrides Sub WndProc(ByRef m As Message)
                Select Case m.Msg
                    Case &H201, &H203 ' left button down / double click
                        If _owner.ReadOnly Then Return
                        Dim x As Integer = m.LParam.ToInt32() And &HFFFF
                        If Not ShowUpDown AndAlso x >= Width - 20 Then
                            Focus()
                            _owner.ShowCalendar()
                            Return
                        End If
                    Case &H204, &H207, &H20A, &H100, &H102 ' right / middle button, wheel, keys
                        If _owner.ReadOnly Then Return
                End Select
                MyBase.WndProc(m)
            End Sub
        End Class

        Public Sub New()
            _box = New Box(Me) With {.Dock = DockStyle.Fill, .Format = DateTimePickerFormat.Short, .Value = Date.Today}
            AddHandler _box.ValueChanged, Sub(s, e) OnValueChanged(e)
            Controls.Add(_box)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(120, 20)
            End Get
        End Property

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DropDownCalendar As New DropDownCalendarSettings
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ButtonsStyle As New ButtonsStyle
        Public Property VisualStyle As VisualStyle = VisualStyle.Standard
        Public Property ThemedAreas As ThemedArea = ThemedArea.Default
        Public Property BorderStyle As BorderStyle = BorderStyle.Sunken
        Public Property FlatBorderColor As Color = Color.Empty
        Public Property ShowTodayButton As Boolean = True

        ''' <summary>False hides the drop-down button (a time box shows up/down buttons instead).</summary>
        Public Property ShowDropDown As Boolean = True

        ''' <summary>A read-only combo shows its date but takes no mouse or key input.</summary>
        Public Property [ReadOnly] As Boolean

        Public Property Value As Date
            Get
                Return _box.Value
            End Get
            Set(ByVal value As Date)
                _box.Value = value
                IsNullDate = False
            End Set
        End Property

        ''' <summary>True shows no date (an empty box) until a date is set.</summary>
        Public Property IsNullDate As Boolean
            Get
                Return _isNullDate
            End Get
            Set(ByVal value As Boolean)
                _isNullDate = value
                ApplyFormat()
            End Set
        End Property

        Public Property MaxDate As Date
            Get
                Return _box.MaxDate
            End Get
            Set(ByVal value As Date)
                _box.MaxDate = value
            End Set
        End Property

        Public Property MinDate As Date
            Get
                Return _box.MinDate
            End Get
            Set(ByVal value As Date)
                _box.MinDate = value
            End Set
        End Property

        ''' <summary>Up/down buttons instead of the drop-down button.</summary>
        Public Property ShowUpDown As Boolean
            Get
                Return _box.ShowUpDown
            End Get
            Set(ByVal value As Boolean)
                _box.ShowUpDown = value
            End Set
        End Property

        Public Property DateFormat As DateFormat
            Get
                Return _dateFormat
            End Get
            Set(ByVal value As DateFormat)
                _dateFormat = value
                ApplyFormat()
            End Set
        End Property

        Public Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = If(value, "")
                ApplyFormat()
            End Set
        End Property

        Private Sub ApplyFormat()
            If _isNullDate Then
                _box.CustomFormat = " "
                _box.Format = DateTimePickerFormat.Custom
                Return
            End If
            Select Case _dateFormat
                Case DateFormat.Short : _box.Format = DateTimePickerFormat.Short
                Case DateFormat.Long : _box.Format = DateTimePickerFormat.Long
                Case DateFormat.Time : _box.Format = DateTimePickerFormat.Time
                Case DateFormat.DateTime
                    _box.CustomFormat = "g"
                    _box.Format = DateTimePickerFormat.Custom
                Case Else
                    _box.CustomFormat = _customFormat
                    _box.Format = DateTimePickerFormat.Custom
            End Select
        End Sub

        ''' <summary>The shown text; setting it parses a date (or, for a time box, a time of the current day).</summary>
        Public Overrides Property Text As String
            Get
                Select Case _dateFormat
                    Case DateFormat.Short : Return Value.ToShortDateString()
                    Case DateFormat.Long : Return Value.ToLongDateString()
                    Case DateFormat.Time : Return Value.ToLongTimeString()
                    Case DateFormat.DateTime : Return Value.ToString("g")
                    Case Else : Return Value.ToString(_customFormat)
                End Select
            End Get
            Set(ByVal value As String)
                Dim d As Date
                If String.IsNullOrEmpty(value) OrElse Not Date.TryParse(value, d) Then Return
                If _dateFormat = DateFormat.Time Then d = Me.Value.Date.Add(d.TimeOfDay)
                Me.Value = d
            End Set
        End Property

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            _box.Font = Font
        End Sub

        ''' <summary>Drops down a month calendar under the box; a click on a day sets Value and closes it.</summary>
        Private Sub ShowCalendar()
            Dim cal As New Janus.Windows.Schedule.Calendar With {.Font = Font, .FirstMonth = Value, .CurrentDate = Value}
            cal.Size = New Size(Math.Max(Width, 180), cal.MonthHeight())
            Dim panel As New Panel With {.BackColor = SystemColors.Window, .Size = cal.Size}
            panel.Controls.Add(cal)
            Dim dd As New ToolStripDropDown With {.Padding = Padding.Empty}
            If ShowTodayButton Then
                Dim today As New Button With {.Text = "Today", .Dock = DockStyle.Bottom, .Height = 24}
                AddHandler today.Click, Sub()
                                            Value = Date.Today.Add(Value.TimeOfDay)
                                            dd.Close()
                                        End Sub
                panel.Controls.Add(today)
                panel.Height += today.Height
            End If
            cal.DatePicked = Sub(d As Date)
                                 Value = d.Date.Add(Value.TimeOfDay)
                                 dd.Close()
                             End Sub
            dd.Items.Add(New ToolStripControlHost(panel) With {.AutoSize = False, .Size = panel.Size, .Margin = Padding.Empty, .Padding = Padding.Empty})
            dd.Show(Me, New Point(0, Height))
        End Sub
    End Class
End Namespace
