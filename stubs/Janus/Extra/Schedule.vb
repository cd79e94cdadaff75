' Stand-in for Janus.Windows.Schedule (the appointment schedule, its month calendar and its print
' document), written for this project from the members its user controls call.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Namespace Janus.Windows.Schedule

    Public Enum ScheduleView
        Day
        WorkWeek
        Week
        Month
    End Enum

    Public Enum AddNewMode
        None
        NotAllowed
        ByClick
        ByDoubleClick
    End Enum

    Public Enum AllowAppointmentDrag
        None
        [False]
        [True]
    End Enum

    Public Enum ClockStyle
        None
        NoClock
        Arabic
        Analog
        Pie
    End Enum

    Public Enum VisualStyle
        Standard
        Office2003
        VS2005
        Office2007
    End Enum

    Public Enum BorderStyle
        None
        Flat
        FixedSingle
        Sunken
    End Enum

    Public Enum Appearance
        Normal
        Flat
        Regular
        Raised
    End Enum

    Public Enum AlphaMode
        Unchanged
        UseAlpha
        Transparent
    End Enum

    Public Enum BackgroundGradientMode
        None
        Horizontal
        Vertical
        ForwardDiagonal
        BackwardDiagonal
        VerticalCenter
        HorizontalCenter
    End Enum

    Public Enum TriState
        [Default]
        [False]
        [True]
    End Enum

    <Flags()> Public Enum ThemedArea
        None = 0
        DayNavigator = 1
        MonthNavigator = 2
        YearNavigator = 4
        ScrollBars = 8
    End Enum

    Public Enum HideSelection
        Never
        Always
        HighlightInactive
    End Enum

    <Flags()> Public Enum CalendarSelectionStyle
        [Date] = 1
        Week = 2
        Month = 4
    End Enum

    ''' <summary>Colours and font weight of one area of a schedule or calendar.</summary>
    Public Class ScheduleFormatStyle
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorGradient As Color = Color.Empty
        Public Property BackgroundGradientMode As BackgroundGradientMode
        Public Property ForeColor As Color = Color.Empty
        Public Property FontBold As TriState
        Public Property Alpha As Integer = 255
        Public Property BackColorAlphaMode As AlphaMode
        Public Property ForeColorAlphaMode As AlphaMode

        Friend Function Back(ByVal fallback As Color) As Color
            Return If(BackColor.IsEmpty, fallback, BackColor)
        End Function

        Friend Function Fore(ByVal fallback As Color) As Color
            Return If(ForeColor.IsEmpty, fallback, ForeColor)
        End Function

        ''' <summary>Fills r with the back colour, or its gradient to BackColorGradient.</summary>
        Friend Sub Fill(ByVal g As Graphics, ByVal r As Rectangle, ByVal fallback As Color)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim c1 As Color = Back(fallback)
            If BackColorGradient.IsEmpty OrElse BackgroundGradientMode = BackgroundGradientMode.None Then
                Using b As New SolidBrush(c1)
                    g.FillRectangle(b, r)
                End Using
                Return
            End If
            Dim mode As LinearGradientMode
            Select Case BackgroundGradientMode
                Case BackgroundGradientMode.Horizontal, BackgroundGradientMode.HorizontalCenter : mode = LinearGradientMode.Horizontal
                Case BackgroundGradientMode.ForwardDiagonal : mode = LinearGradientMode.ForwardDiagonal
                Case BackgroundGradientMode.BackwardDiagonal : mode = LinearGradientMode.BackwardDiagonal
                Case Else : mode = LinearGradientMode.Vertical
            End Select
            Using b As New LinearGradientBrush(r, c1, BackColorGradient, mode)
                g.FillRectangle(b, r)
            End Using
        End Sub

        Friend Function MakeFont(ByVal f As Font) As Font
            Return If(FontBold = TriState.True, New Font(f, FontStyle.Bold), New Font(f, f.Style))
        End Function
    End Class

    Public Class ScheduleVisualStyleAreas
        Public Property AllDayAreaStyle As VisualStyle
        Public Property AppointmentsBorder As VisualStyle
    End Class

    Public Class ScheduleScrollBarStyle
        Public Property ButtonAppearance As Appearance
        Public Property ControlColor As Color = Color.Empty
    End Class

    ''' <summary>One entry of the schedule: from StartTime to EndTime, showing Text.</summary>
    Public Class ScheduleAppointment
        Private _text As String = ""
        Friend Schedule As Schedule

        Public Sub New()
            Me.New(Date.Now, Date.Now.AddMinutes(30), "")
        End Sub

        Public Sub New(ByVal startTime As Date, ByVal text As String)
            Me.New(startTime, startTime.AddMinutes(30), text)
        End Sub

        Public Sub New(ByVal startTime As Date, ByVal endTime As Date, ByVal text As String)
            Me.StartTime = startTime
            Me.EndTime = endTime
            _text = If(text, "")
        End Sub

        Public Property StartTime As Date
        Public Property EndTime As Date
        Public Property Owner As Object
        Public Property Description As String = ""
        Public Property Tag As Object

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                If Schedule IsNot Nothing Then Schedule.Invalidate()
            End Set
        End Property

        ''' <summary>True when the appointment covers any part of the given day.</summary>
        Friend Function FallsOn(ByVal day As Date) As Boolean
            Dim last As Date = If(EndTime > StartTime, EndTime.AddTicks(-1), StartTime)
            Return StartTime.Date <= day.Date AndAlso last.Date >= day.Date
        End Function
    End Class

    Public Class ScheduleAppointmentCollection
        Inherits Collection(Of ScheduleAppointment)

        Private ReadOnly _owner As Schedule

        Friend Sub New(ByVal owner As Schedule)
            _owner = owner
        End Sub

        Public Overloads Function Add(ByVal startTime As Date, ByVal text As String) As ScheduleAppointment
            Dim a As New ScheduleAppointment(startTime, text)
            Add(a)
            Return a
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ScheduleAppointment)
            item.Schedule = _owner
            MyBase.InsertItem(index, item)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As ScheduleAppointment)
            item.Schedule = _owner
            MyBase.SetItem(index, item)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            If _owner.SelectedAppointment Is Me(index) Then _owner.SelectedAppointment = Nothing
            MyBase.RemoveItem(index)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            _owner.SelectedAppointment = Nothing
            MyBase.ClearItems()
            _owner.Invalidate()
        End Sub
    End Class

    Public Class AppointmentEventArgs
        Inherits EventArgs

        Public Sub New(ByVal appointment As ScheduleAppointment)
            Me.Appointment = appointment
        End Sub

        Public ReadOnly Property Appointment As ScheduleAppointment
    End Class

    ''' <summary>
    ''' Shows the appointments of its Date as a day, work week or week of hour rows, or as a month of
    ''' day cells. A click selects an appointment, a double click raises AppointmentDoubleClick, the
    ''' arrows in the header move to the previous or next day, week or month.
    ''' </summary>
    Public Class Schedule
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 24
        Private Const DayHeaderHeight As Integer = 20
        Private Const RulerWidth As Integer = 46
        Private Const HourHeight As Integer = 36

        Private _date As Date = Date.Today
        Private _view As ScheduleView = ScheduleView.Day
        Private _selected As ScheduleAppointment
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _startMember, _endMember, _textMember, _ownerMember As String
        Private ReadOnly _scroll As New VScrollBar
        Private ReadOnly _hits As New List(Of HitArea)

        ''' <summary>A painted area that the mouse can hit: a navigation arrow, an appointment or a day.</summary>
        Friend Class HitArea
            Public Bounds As Rectangle
            Public Appointment As ScheduleAppointment
            Public Day As Date
            Public Move As Integer
            Public FirstHour As Integer
            Public HourH As Single = -1
        End Class

        Public Event AppointmentDoubleClick As EventHandler(Of AppointmentEventArgs)
        Public Event SelectedAppointmentChanged As EventHandler
        Public Event DateChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.StandardDoubleClick, True)
            BackColor = SystemColors.Window
            Appointments = New ScheduleAppointmentCollection(Me)
            _scroll.Dock = DockStyle.Right
            _scroll.Minimum = 0
            _scroll.Maximum = 23
            _scroll.Value = 8
            AddHandler _scroll.ValueChanged, Sub() Invalidate()
            Controls.Add(_scroll)
        End Sub

        Public ReadOnly Property Appointments As ScheduleAppointmentCollection
        Public ReadOnly Property Dates As New List(Of Date)
        ''' <summary>
        ''' AllowEdit, AllowAppointmentDrag and AddNewMode are only stored in this stub: it never
        ''' edits, drags or adds an appointment from the mouse, whereas the Janus Schedule lets the
        ''' user do so as these settings allow.
        ''' </summary>
        Public Property AllowEdit As Boolean = True
        Public Property AllowAppointmentDrag As AllowAppointmentDrag
        Public Property AddNewMode As AddNewMode
        Public Property ClockStyle As ClockStyle = ClockStyle.Arabic
        Public Property DayNavigationButtons As Boolean
        Public Property ShowOwnerList As Boolean
        Public Property ShowOwnersHeader As Boolean
        ''' <summary>
        ''' VisualStyle, VisualStyleAreas, HeaderAppearance, ThemedAreas, ScrollBarStyle,
        ''' ShowOwnerList, ShowOwnersHeader and DayNavigationButtons are stored but never read by
        ''' this stub's painting, which keeps one flat look and never splits the view by owner,
        ''' unlike the Janus Schedule, whose look and owner columns follow these settings.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public ReadOnly Property VisualStyleAreas As New ScheduleVisualStyleAreas
        Public Property BorderStyle As BorderStyle = BorderStyle.FixedSingle
        Public Property FlatBorderColor As Color = SystemColors.ControlDark
        Public Property GridLineColor As Color = Color.Empty
        Public Property HeaderAppearance As Appearance
        Public Property ThemedAreas As ThemedArea
        Public Property DayFont As Font
        Public Property WeekFont As Font
        Public Property MonthFont As Font
        Public ReadOnly Property AllDayAreaBackgroundStyle As New ScheduleFormatStyle
        Public ReadOnly Property AppointmentsFormatStyle As New ScheduleFormatStyle
        Public ReadOnly Property HeadersFormatStyle As New ScheduleFormatStyle
        Public ReadOnly Property HourBackgroundStyle As New ScheduleFormatStyle
        Public ReadOnly Property WorkingHourBackgroundStyle As New ScheduleFormatStyle
        Public ReadOnly Property MonthDaysFormatStyle As New ScheduleFormatStyle
        Public ReadOnly Property WeekDaysBackgroundStyle As New ScheduleFormatStyle
        Public ReadOnly Property ScrollBarStyle As New ScheduleScrollBarStyle

        ''' <summary>The first hour shown in the day and week views.</summary>
        Public Property FirstVisibleTime As TimeSpan
            Get
                Return TimeSpan.FromHours(_scroll.Value)
            End Get
            Set(ByVal value As TimeSpan)
                _scroll.Value = Math.Max(0, Math.Min(23, value.Hours))
            End Set
        End Property

        ''' <summary>The day shown (day view) or the day whose week or month is shown.</summary>
        Public Property [Date] As Date
            Get
                Return _date
            End Get
            Set(ByVal value As Date)
                If value.Date = _date Then Return
                _date = value.Date
                Dates.Clear()
                Dates.Add(_date)
                Invalidate()
                RaiseEvent DateChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property View As ScheduleView
            Get
                Return _view
            End Get
            Set(ByVal value As ScheduleView)
                _view = value
                _scroll.Visible = value <> ScheduleView.Month
                Invalidate()
            End Set
        End Property

        Public Property SelectedAppointment As ScheduleAppointment
            Get
                Return _selected
            End Get
            Set(ByVal value As ScheduleAppointment)
                If value Is _selected Then Return
                _selected = value
                Invalidate()
                RaiseEvent SelectedAppointmentChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' ---- data binding: one appointment per row of the bound table ----

        Public ReadOnly Property DataSource As Object
            Get
                Return _dataSource
            End Get
        End Property

        Public ReadOnly Property DataMember As String
            Get
                Return _dataMember
            End Get
        End Property

        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            _dataSource = dataSource
            _dataMember = If(dataMember, "")
            Rebind()
        End Sub

        Public Property StartTimeMember As String
            Get
                Return _startMember
            End Get
            Set(ByVal value As String)
                _startMember = value
                Rebind()
            End Set
        End Property

        Public Property EndTimeMember As String
            Get
                Return _endMember
            End Get
            Set(ByVal value As String)
                _endMember = value
                Rebind()
            End Set
        End Property

        Public Property TextMember As String
            Get
                Return _textMember
            End Get
            Set(ByVal value As String)
                _textMember = value
                Rebind()
            End Set
        End Property

        Public Property OwnerMember As String
            Get
                Return _ownerMember
            End Get
            Set(ByVal value As String)
                _ownerMember = value
                Rebind()
            End Set
        End Property

        Private Function BoundTable() As DataTable
            If TypeOf _dataSource Is DataSet Then
                Dim ds As DataSet = DirectCast(_dataSource, DataSet)
                If _dataMember <> "" AndAlso ds.Tables.Contains(_dataMember) Then Return ds.Tables(_dataMember)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
            ElseIf TypeOf _dataSource Is DataTable Then
                Return DirectCast(_dataSource, DataTable)
            ElseIf TypeOf _dataSource Is DataView Then
                Return DirectCast(_dataSource, DataView).ToTable()
            End If
            Return Nothing
        End Function

        Private Sub Rebind()
            Dim t As DataTable = BoundTable()
            If t Is Nothing OrElse String.IsNullOrEmpty(_startMember) OrElse Not t.Columns.Contains(_startMember) Then Return
            Appointments.Clear()
            For Each row As DataRow In t.Rows
                If row.RowState = DataRowState.Deleted OrElse IsDBNull(row(_startMember)) Then Continue For
                Dim st As Date = CDate(row(_startMember))
                Dim en As Date = st
                If Not String.IsNullOrEmpty(_endMember) AndAlso t.Columns.Contains(_endMember) AndAlso Not IsDBNull(row(_endMember)) Then en = CDate(row(_endMember))
                If en <= st Then en = st.AddMinutes(30)
                Dim a As New ScheduleAppointment(st, en, Field(row, _textMember))
                If Not String.IsNullOrEmpty(_ownerMember) AndAlso t.Columns.Contains(_ownerMember) Then a.Owner = row(_ownerMember)
                Appointments.Add(a)
            Next
        End Sub

        Private Shared Function Field(ByVal row As DataRow, ByVal name As String) As String
            If String.IsNullOrEmpty(name) OrElse Not row.Table.Columns.Contains(name) OrElse IsDBNull(row(name)) Then Return ""
            Return row(name).ToString()
        End Function

        ' ---- queries ----

        ''' <summary>The appointments that fall on the day of d, earliest first.</summary>
        Public Function GetAppointmentsFromDate(ByVal d As Date) As ScheduleAppointment()
            Dim l As New List(Of ScheduleAppointment)
            For Each a As ScheduleAppointment In Appointments
                If a.FallsOn(d) Then l.Add(a)
            Next
            l.Sort(Function(x, y) x.StartTime.CompareTo(y.StartTime))
            Return l.ToArray()
        End Function

        ''' <summary>The date (and, in hour views, the time) under the mouse pointer.</summary>
        Public Function GetDateAt() As Date
            Return GetDateAt(PointToClient(Control.MousePosition))
        End Function

        Public Function GetDateAt(ByVal x As Integer, ByVal y As Integer) As Date
            Return GetDateAt(New Point(x, y))
        End Function

        Public Function GetDateAt(ByVal p As Point) As Date
            For Each h As HitArea In _hits
                If h.Move = 0 AndAlso h.Appointment Is Nothing AndAlso h.Bounds.Contains(p) Then
                    If h.HourH <= 0 Then Return h.Day
                    Dim halfHours As Integer = CInt(Math.Floor((p.Y - h.Bounds.Top) / (h.HourH / 2)))
                    Return h.Day.AddHours(h.FirstHour).AddMinutes(30 * halfHours)
                End If
            Next
            Return _date
        End Function

        Public Function GetAppointmentAt(ByVal p As Point) As ScheduleAppointment
            For Each h As HitArea In _hits
                If h.Appointment IsNot Nothing AndAlso h.Bounds.Contains(p) Then Return h.Appointment
            Next
            Return Nothing
        End Function

        ''' <summary>The days the current view shows.</summary>
        Public Function GetVisibleDays() As Date()
            Dim first As Date = _date
            Dim count As Integer = 1
            Select Case _view
                Case ScheduleView.WorkWeek
                    first = _date.AddDays(-((CInt(_date.DayOfWeek) + 6) Mod 7))
                    count = 5
                Case ScheduleView.Week
                    first = _date.AddDays(-CInt(_date.DayOfWeek))
                    count = 7
                Case ScheduleView.Month
                    Dim m As New Date(_date.Year, _date.Month, 1)
                    first = m.AddDays(-CInt(m.DayOfWeek))
                    count = 42
            End Select
            Dim days(count - 1) As Date
            For i As Integer = 0 To count - 1
                days(i) = first.AddDays(i)
            Next
            Return days
        End Function

        ' ---- drawing ----

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim area As Rectangle = ClientRectangle
            If _scroll.Visible Then area.Width -= _scroll.Width
            Dim visibleHours As Integer = Math.Max(1, (area.Height - HeaderHeight - DayHeaderHeight) \ HourHeight + 1)
            _scroll.LargeChange = Math.Max(1, visibleHours - 1)
            _hits.Clear()
            PaintView(e.Graphics, area, _scroll.Value, Math.Min(visibleHours, 24 - _scroll.Value), HourHeight, _hits)
            If BorderStyle <> BorderStyle.None Then
                Using p As New Pen(FlatBorderColor)
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub

        ''' <summary>Draws the current view into area (also used for printing); fills hits when given.</summary>
        Friend Sub PaintView(ByVal g As Graphics, ByVal area As Rectangle, ByVal firstHour As Integer, ByVal hourCount As Integer,
                             ByVal hourH As Single, ByVal hits As List(Of HitArea))
            g.FillRectangle(Brushes.White, area)
            Dim f As Font = If(If(_view = ScheduleView.Month, MonthFont, If(_view = ScheduleView.Day, DayFont, WeekFont)), Font)
            Dim days As Date() = GetVisibleDays()
            Dim grid As Color = If(GridLineColor.IsEmpty, Color.LightGray, GridLineColor)

            ' Title bar with the previous / next arrows.
            Dim head As New Rectangle(area.X, area.Y, area.Width, HeaderHeight)
            HeadersFormatStyle.Fill(g, head, SystemColors.ControlLight)
            Dim title As String
            Select Case _view
                Case ScheduleView.Day : title = _date.ToLongDateString()
                Case ScheduleView.Month : title = _date.ToString("MMMM yyyy")
                Case Else : title = days(0).ToString("d MMMM") & " - " & days(days.Length - 1).ToString("d MMMM yyyy")
            End Select
            Using hf As Font = HeadersFormatStyle.MakeFont(f), tb As New SolidBrush(HeadersFormatStyle.Fore(ForeColor))
                Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    g.DrawString(title, hf, tb, head, sf)
                    Dim prevR As New Rectangle(head.X + 2, head.Y + 2, 20, head.Height - 4)
                    Dim nextR As New Rectangle(head.Right - 22, head.Y + 2, 20, head.Height - 4)
                    If hits IsNot Nothing Then
                        g.DrawString("<", hf, tb, prevR, sf)
                        g.DrawString(">", hf, tb, nextR, sf)
                        hits.Add(New HitArea With {.Bounds = prevR, .Move = -1})
                        hits.Add(New HitArea With {.Bounds = nextR, .Move = 1})
                    End If
                End Using
            End Using
            Dim body As New Rectangle(area.X, head.Bottom, area.Width, area.Height - HeaderHeight)
            If _view = ScheduleView.Month Then
                PaintMonth(g, body, f, days, grid, hits)
            Else
                PaintHours(g, body, f, days, grid, firstHour, hourCount, hourH, hits)
            End If
        End Sub

        Private Sub PaintHours(ByVal g As Graphics, ByVal body As Rectangle, ByVal f As Font, ByVal days As Date(), ByVal grid As Color,
                               ByVal firstHour As Integer, ByVal hourCount As Integer, ByVal hourH As Single, ByVal hits As List(Of HitArea))
            Dim colW As Single = CSng(body.Width - RulerWidth) / days.Length
            Dim top As Integer = body.Y + DayHeaderHeight
            Using gp As New Pen(grid), tb As New SolidBrush(ForeColor), sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                ' Hour ruler.
                For h As Integer = 0 To hourCount - 1
                    Dim y As Single = top + h * hourH
                    Dim hr As Integer = firstHour + h
                    Dim label As String = If(ClockStyle = ClockStyle.NoClock OrElse ClockStyle = ClockStyle.None,
                                             hr.ToString(), New Date(2000, 1, 1, hr, 0, 0).ToString("h tt"))
                    g.DrawString(label, f, tb, New RectangleF(body.X, y, RulerWidth - 2, hourH / 2), sf)
                    g.DrawLine(gp, body.X, y, body.Right, y)
                Next
                For i As Integer = 0 To days.Length - 1
                    Dim d As Date = days(i)
                    Dim x As Single = body.X + RulerWidth + i * colW
                    Dim dh As New Rectangle(CInt(x), body.Y, CInt(colW), DayHeaderHeight)
                    WeekDaysBackgroundStyle.Fill(g, dh, SystemColors.Control)
                    g.DrawString(d.ToString(If(days.Length = 1, "dddd d", "ddd d")), f, tb, dh, sf)
                    g.DrawRectangle(gp, dh)
                    ' Hour cells: working hours (8 to 17) in their own colour.
                    For h As Integer = 0 To hourCount - 1
                        Dim hr As Integer = firstHour + h
                        Dim cell As New Rectangle(CInt(x) + 1, CInt(top + h * hourH) + 1, CInt(colW) - 1, CInt(hourH) - 1)
                        If hr >= 8 AndAlso hr < 17 AndAlso d.DayOfWeek <> DayOfWeek.Saturday AndAlso d.DayOfWeek <> DayOfWeek.Sunday Then
                            WorkingHourBackgroundStyle.Fill(g, cell, Color.FromArgb(255, 255, 230))
                        Else
                            HourBackgroundStyle.Fill(g, cell, Color.FromArgb(255, 244, 188))
                        End If
                        Using dp As New Pen(grid) With {.DashStyle = DashStyle.Dot}
                            g.DrawLine(dp, x, cell.Y + hourH / 2, x + colW, cell.Y + hourH / 2)
                        End Using
                    Next
                    g.DrawLine(gp, x, body.Y, x, top + hourCount * hourH)
                    Dim colR As New Rectangle(CInt(x), top, CInt(colW), CInt(hourCount * hourH))
                    If hits IsNot Nothing Then hits.Add(New HitArea With {.Bounds = colR, .Day = d, .FirstHour = firstHour, .HourH = hourH})
                    PaintDayAppointments(g, f, d, colR, firstHour, hourCount, hourH, hits)
                Next
            End Using
        End Sub

        Private Sub PaintDayAppointments(ByVal g As Graphics, ByVal f As Font, ByVal d As Date, ByVal colR As Rectangle,
                                         ByVal firstHour As Integer, ByVal hourCount As Integer, ByVal hourH As Single, ByVal hits As List(Of HitArea))
            Dim appts As ScheduleAppointment() = GetAppointmentsFromDate(d)
            If appts.Length = 0 Then Return
            ' Overlapping appointments go side by side: each takes the first lane that is free.
            Dim laneEnds As New List(Of Date)
            Dim lanes(appts.Length - 1) As Integer
            For i As Integer = 0 To appts.Length - 1
                Dim lane As Integer = laneEnds.FindIndex(Function(t) t <= appts(i).StartTime)
                If lane < 0 Then
                    laneEnds.Add(Date.MinValue)
                    lane = laneEnds.Count - 1
                End If
                laneEnds(lane) = If(appts(i).EndTime > appts(i).StartTime, appts(i).EndTime, appts(i).StartTime.AddMinutes(30))
                lanes(i) = lane
            Next
            Dim laneW As Single = CSng(colR.Width - 8) / laneEnds.Count
            Dim viewStart As Date = d.AddHours(firstHour), viewEnd As Date = d.AddHours(firstHour + hourCount)
            For i As Integer = 0 To appts.Length - 1
                Dim a As ScheduleAppointment = appts(i)
                Dim st As Date = If(a.StartTime < d, d, a.StartTime)
                Dim en As Date = If(a.EndTime > st, a.EndTime, st.AddMinutes(30))
                If en > d.AddDays(1) Then en = d.AddDays(1)
                ' Appointments outside the shown hours are pinned to the top or bottom edge.
                If st < viewStart Then st = viewStart : en = If(en > st.AddMinutes(30), en, st.AddMinutes(30))
                If st >= viewEnd Then st = viewEnd.AddMinutes(-30) : en = viewEnd
                If en > viewEnd Then en = viewEnd
                Dim y1 As Single = colR.Y + CSng((st - viewStart).TotalHours) * hourH
                Dim y2 As Single = colR.Y + CSng((en - viewStart).TotalHours) * hourH
                Dim r As New Rectangle(CInt(colR.X + 6 + lanes(i) * laneW), CInt(y1) + 1, CInt(laneW) - 2, Math.Max(CInt(hourH / 2) - 2, CInt(y2 - y1) - 2))
                PaintAppointment(g, f, a, r, a.StartTime.ToShortTimeString() & " " & a.Text)
                If hits IsNot Nothing Then hits.Insert(0, New HitArea With {.Bounds = r, .Appointment = a, .Day = d})
            Next
        End Sub

        Private Sub PaintAppointment(ByVal g As Graphics, ByVal f As Font, ByVal a As ScheduleAppointment, ByVal r As Rectangle, ByVal text As String)
            AppointmentsFormatStyle.Fill(g, r, Color.White)
            Using bp As New Pen(If(a Is _selected, Color.Black, Color.SteelBlue), If(a Is _selected, 2, 1)),
                  tb As New SolidBrush(AppointmentsFormatStyle.Fore(Color.Black))
                g.FillRectangle(Brushes.SteelBlue, r.X, r.Y, 4, r.Height)
                g.DrawRectangle(bp, r)
                Dim tr As New RectangleF(r.X + 6, r.Y + 1, r.Width - 7, r.Height - 2)
                Using sf As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter}
                    If r.Height < 2 * f.Height Then sf.FormatFlags = StringFormatFlags.NoWrap
                    g.DrawString(text, f, tb, tr, sf)
                End Using
            End Using
        End Sub

        Private Sub PaintMonth(ByVal g As Graphics, ByVal body As Rectangle, ByVal f As Font, ByVal days As Date(), ByVal grid As Color, ByVal hits As List(Of HitArea))
            Dim cellW As Single = body.Width / 7.0F
            Dim cellH As Single = (body.Height - DayHeaderHeight) / 6.0F
            Dim lineH As Integer = f.Height + 2
            Using gp As New Pen(grid), tb As New SolidBrush(ForeColor), bold As New Font(f, FontStyle.Bold),
                  sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For c As Integer = 0 To 6
                    Dim dh As New Rectangle(CInt(body.X + c * cellW), body.Y, CInt(cellW), DayHeaderHeight)
                    WeekDaysBackgroundStyle.Fill(g, dh, SystemColors.Control)
                    g.DrawString(days(c).ToString("dddd"), f, tb, dh, sf)
                    g.DrawRectangle(gp, dh)
                Next
                For i As Integer = 0 To days.Length - 1
                    Dim d As Date = days(i)
                    Dim cell As New Rectangle(CInt(body.X + (i Mod 7) * cellW), CInt(body.Y + DayHeaderHeight + (i \ 7) * cellH), CInt(cellW), CInt(cellH))
                    If d.Month = _date.Month Then
                        MonthDaysFormatStyle.Fill(g, cell, Color.White)
                    Else
                        g.FillRectangle(Brushes.Gainsboro, cell)
                    End If
                    If d = _date Then
                        Using sp As New Pen(SystemColors.Highlight, 2)
                            g.DrawRectangle(sp, cell.X + 1, cell.Y + 1, cell.Width - 2, cell.Height - 2)
                        End Using
                    End If
                    g.DrawRectangle(gp, cell)
                    Using db As New SolidBrush(MonthDaysFormatStyle.Fore(ForeColor))
                        g.DrawString(If(d.Day = 1, d.ToString("MMM d"), d.Day.ToString()), If(d = Date.Today, bold, f), db, cell.X + 2, cell.Y + 1)
                    End Using
                    If hits IsNot Nothing Then hits.Add(New HitArea With {.Bounds = cell, .Day = d})
                    Dim y As Integer = cell.Y + lineH + 1
                    For Each a As ScheduleAppointment In GetAppointmentsFromDate(d)
                        If y + lineH > cell.Bottom Then
                            g.DrawString("...", f, tb, cell.Right - 16, cell.Bottom - lineH)
                            Exit For
                        End If
                        Dim r As New Rectangle(cell.X + 2, y, cell.Width - 4, lineH - 1)
                        Dim clock As String = If(ClockStyle = ClockStyle.None OrElse ClockStyle = ClockStyle.NoClock, "", a.StartTime.ToShortTimeString() & " ")
                        PaintAppointment(g, f, a, r, clock & a.Text)
                        If hits IsNot Nothing Then hits.Insert(0, New HitArea With {.Bounds = r, .Appointment = a, .Day = d})
                        y += lineH
                    Next
                Next
            End Using
        End Sub

        ' ---- mouse ----

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            For Each h As HitArea In _hits
                If Not h.Bounds.Contains(e.Location) Then Continue For
                If h.Move <> 0 Then
                    Select Case _view
                        Case ScheduleView.Day : [Date] = _date.AddDays(h.Move)
                        Case ScheduleView.Month : [Date] = _date.AddMonths(h.Move)
                        Case Else : [Date] = _date.AddDays(7 * h.Move)
                    End Select
                    Return
                End If
                SelectedAppointment = h.Appointment
                Return
            Next
            SelectedAppointment = Nothing
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            Dim a As ScheduleAppointment = GetAppointmentAt(PointToClient(Control.MousePosition))
            If a IsNot Nothing Then RaiseEvent AppointmentDoubleClick(Me, New AppointmentEventArgs(a))
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not _scroll.Visible Then Return
            _scroll.Value = Math.Max(_scroll.Minimum, Math.Min(_scroll.Maximum - _scroll.LargeChange + 1, _scroll.Value - Math.Sign(e.Delta) * 2))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

    ''' <summary>Prints the view its Schedule shows, with a header and a footer line.</summary>
    Public Class SchedulePrintDocument
        Inherits Janus.Windows.Common.JanusPrintDocument

        Public Property Schedule As Schedule
        Public Property HeaderCenter As String = ""
        Public Property FooterCenter As String = ""
        Public Property FooterRight As String = ""

        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim r As Rectangle = e.MarginBounds
            Dim g As Graphics = e.Graphics
            Using hf As New Font("Arial", 12, FontStyle.Bold), ff As New Font("Arial", 8),
                  center As New StringFormat With {.Alignment = StringAlignment.Center},
                  right As New StringFormat With {.Alignment = StringAlignment.Far}
                g.DrawString(HeaderCenter, hf, Brushes.Black, New RectangleF(r.X, r.Y, r.Width, hf.Height), center)
                Dim footY As Single = r.Bottom - ff.Height
                g.DrawString(FooterCenter, ff, Brushes.Black, New RectangleF(r.X, footY, r.Width, ff.Height), center)
                g.DrawString(FooterRight, ff, Brushes.Black, New RectangleF(r.X, footY, r.Width, ff.Height), right)
                If Schedule IsNot Nothing Then
                    Dim body As New Rectangle(r.X, r.Y + hf.Height + 6, r.Width, r.Height - hf.Height - ff.Height - 12)
                    Dim first As Integer = Schedule.FirstVisibleTime.Hours
                    Dim hours As Integer = 24 - first
                    Schedule.PaintView(g, body, first, hours, CSng(body.Height - 44) / hours, Nothing)
                    g.DrawRectangle(Pens.Black, body)
                End If
            End Using
            e.HasMorePages = False
        End Sub
    End Class
End Namespace
