' Stand-in for Janus.Windows.Schedule.Calendar (the month calendar beside a schedule), written for
' this project from the members its user controls call.
Imports System.ComponentModel

Namespace Janus.Windows.Schedule

    ''' <summary>
    ''' Shows as many months as fit, from FirstMonth. A click picks CurrentDate (and moves the linked
    ''' Schedule to it); a double click raises DoubleClick; the header arrows page the months.
    ''' </summary>
    Public Class Calendar
        Inherits Control
        Implements ISupportInitialize

        Private Const TitleHeight As Integer = 20
        Private Const NamesHeight As Integer = 16
        Private _current As Date = Date.Today
        Private _first As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private _schedule As Schedule
        ' Called with the day a click picks (used by the calendar combo's drop-down).
        Friend DatePicked As Action(Of Date)
        Private ReadOnly _hits As New List(Of KeyValuePair(Of Rectangle, Date))
        Private ReadOnly _moves As New List(Of KeyValuePair(Of Rectangle, Integer))

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.StandardDoubleClick Or
                     ControlStyles.SupportsTransparentBackColor, True)
            BackColor = SystemColors.Window
        End Sub

        Public Property SelectionStyle As CalendarSelectionStyle = CalendarSelectionStyle.Date
        Public Property HideSelection As HideSelection
        Public Property VisualStyle As VisualStyle
        Public Property HeaderAppearance As Appearance
        Public ReadOnly Property HeadersFormatStyle As New ScheduleFormatStyle
        Public ReadOnly Property MonthBackgroundStyle As New ScheduleFormatStyle

        Public Property CurrentDate As Date
            Get
                Return _current
            End Get
            Set(ByVal value As Date)
                If value.Date = _current Then Return
                _current = value.Date
                Invalidate()
            End Set
        End Property

        Public Property FirstMonth As Date
            Get
                Return _first
            End Get
            Set(ByVal value As Date)
                _first = New Date(value.Year, value.Month, 1)
                Invalidate()
            End Set
        End Property

        ''' <summary>The schedule that follows the picked date (and whose date the calendar follows).</summary>
        Public Property Schedule As Schedule
            Get
                Return _schedule
            End Get
            Set(ByVal value As Schedule)
                If _schedule IsNot Nothing Then RemoveHandler _schedule.DateChanged, AddressOf ScheduleDateChanged
                _schedule = value
                If _schedule IsNot Nothing Then AddHandler _schedule.DateChanged, AddressOf ScheduleDateChanged
            End Set
        End Property

        Private Sub ScheduleDateChanged(ByVal sender As Object, ByVal e As EventArgs)
            CurrentDate = _schedule.Date
            Dim months As Integer = Math.Max(1, MonthsShown())
            If _current < _first OrElse _current >= _first.AddMonths(months) Then FirstMonth = _current
        End Sub

        Friend Function MonthHeight() As Integer
            Return TitleHeight + NamesHeight + 6 * (Font.Height + 4) + 4
        End Function

        Private Function MonthsShown() As Integer
            Return Math.Max(1, Height \ MonthHeight())
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            _hits.Clear()
            _moves.Clear()
            Dim mh As Integer = MonthHeight()
            Dim cellW As Single = Width / 7.0F
            Dim rowH As Integer = Font.Height + 4
            Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                  fb As New SolidBrush(ForeColor), bold As New Font(Font, FontStyle.Bold)
                For m As Integer = 0 To MonthsShown() - 1
                    Dim month As Date = _first.AddMonths(m)
                    Dim top As Integer = m * mh
                    MonthBackgroundStyle.Fill(g, New Rectangle(0, top, Width, mh), BackColor)
                    Dim title As New Rectangle(0, top, Width, TitleHeight)
                    HeadersFormatStyle.Fill(g, title, SystemColors.ControlLight)
                    Using hf As Font = HeadersFormatStyle.MakeFont(Font), hb As New SolidBrush(HeadersFormatStyle.Fore(ForeColor))
                        g.DrawString(month.ToString("MMMM yyyy"), hf, hb, title, sf)
                        If m = 0 Then
                            Dim prevR As New Rectangle(2, top, 18, TitleHeight)
                            g.DrawString("<", hf, hb, prevR, sf)
                            _moves.Add(New KeyValuePair(Of Rectangle, Integer)(prevR, -1))
                            Dim nextR As New Rectangle(Width - 20, top, 18, TitleHeight)
                            g.DrawString(">", hf, hb, nextR, sf)
                            _moves.Add(New KeyValuePair(Of Rectangle, Integer)(nextR, 1))
                        End If
                    End Using
                    Dim start As Date = month.AddDays(-CInt(month.DayOfWeek))
                    For c As Integer = 0 To 6
                        g.DrawString(start.AddDays(c).ToString("ddd").Substring(0, 2), Font, fb,
                                     New RectangleF(c * cellW, top + TitleHeight, cellW, NamesHeight), sf)
                    Next
                    g.DrawLine(SystemPens.ControlDark, 2, top + TitleHeight + NamesHeight, Width - 2, top + TitleHeight + NamesHeight)
                    For i As Integer = 0 To 41
                        Dim d As Date = start.AddDays(i)
                        Dim r As New Rectangle(CInt((i Mod 7) * cellW), top + TitleHeight + NamesHeight + 2 + (i \ 7) * rowH, CInt(cellW), rowH)
                        If d.Month <> month.Month Then Continue For
                        If d = _current AndAlso (HideSelection <> HideSelection.Always OrElse Focused) Then
                            g.FillRectangle(If(Focused OrElse HideSelection = HideSelection.Never, SystemBrushes.Highlight, SystemBrushes.ControlDark), r)
                            g.DrawString(d.Day.ToString(), Font, SystemBrushes.HighlightText, r, sf)
                        Else
                            g.DrawString(d.Day.ToString(), If(d = Date.Today, bold, Font), fb, r, sf)
                        End If
                        If d = Date.Today Then g.DrawRectangle(Pens.Red, r.X, r.Y, r.Width - 1, r.Height - 1)
                        _hits.Add(New KeyValuePair(Of Rectangle, Date)(r, d))
                    Next
                Next
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            For Each mv In _moves
                If mv.Key.Contains(e.Location) Then
                    FirstMonth = _first.AddMonths(mv.Value)
                    Return
                End If
            Next
            For Each h In _hits
                If h.Key.Contains(e.Location) Then
                    CurrentDate = h.Value
                    If _schedule IsNot Nothing Then _schedule.Date = h.Value
                    If DatePicked IsNot Nothing Then DatePicked(h.Value)
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class
End Namespace
