' A stand-in for the Dundas Chart for Windows Forms control (Dundas.Charting.WinControl), written for this project.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Dundas.Charting.WinControl

    Public Enum GradientType
        None
        LeftRight
        TopBottom
        Center
        DiagonalLeft
        DiagonalRight
    End Enum

    Public Enum LightStyle
        None
        Simplistic
        Realistic
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
        Years
        Months
        Weeks
        Days
        Hours
        Minutes
        Seconds
        Milliseconds
        NotSet
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum ChartColorPalette
        None
        Excel
        Pastel
    End Enum

    ''' <summary>
    ''' A chart that draws itself: the background, the title and each pie series of its first chart
    ''' area (3D style: tilted by XAngle, turned by YAngle, with depth), with the points' labels.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property BackGradientType As GradientType = GradientType.None
        Public Property BorderLineColor As Color = Color.Empty
        Public Property BorderLineWidth As Integer = 1
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property Legend As New Legend
        Public Property Palette As ChartColorPalette = ChartColorPalette.Excel
        Public Property ChartData As String = ""
        Public Property TitleFontColor As Color = Color.Black
        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Series As New SeriesCollection
        Private titleText As String = ""
        Private titleFnt As Font

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            ChartAreas = New ChartAreaCollection(Me)
        End Sub

        Public Property Title As String
            Get
                Return titleText
            End Get
            Set(ByVal value As String)
                titleText = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property TitleFont As Font
            Get
                Return If(titleFnt, New Font(Font, FontStyle.Bold))
            End Get
            Set(ByVal value As Font)
                titleFnt = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Shared ReadOnly ExcelColors As Color() = {Color.FromArgb(153, 153, 255), Color.FromArgb(153, 51, 102), Color.FromArgb(255, 255, 204), Color.FromArgb(204, 255, 255), Color.FromArgb(102, 0, 102), Color.FromArgb(255, 128, 128), Color.FromArgb(0, 102, 204), Color.FromArgb(204, 204, 255)}
        Private Shared ReadOnly PastelColors As Color() = {Color.SkyBlue, Color.LimeGreen, Color.MediumOrchid, Color.LightCoral, Color.SteelBlue, Color.YellowGreen, Color.Turquoise, Color.HotPink}

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As Rectangle = ClientRectangle
            If r.Width < 4 OrElse r.Height < 4 Then Return
            Using b As Brush = MakeBrush(r, BackColor, BackGradientEndColor, BackGradientType)
                g.FillRectangle(b, r)
            End Using
            If Not BorderLineColor.IsEmpty AndAlso BorderLineWidth > 0 Then
                Using p As New Pen(BorderLineColor, BorderLineWidth)
                    g.DrawRectangle(p, 0, 0, r.Width - 1, r.Height - 1)
                End Using
            End If
            Dim top As Single = 4
            If titleText <> "" Then
                Using tb As New SolidBrush(TitleFontColor)
                    Dim sz As SizeF = g.MeasureString(titleText, TitleFont, r.Width)
                    g.DrawString(titleText, TitleFont, tb, New RectangleF(0, 4, r.Width, sz.Height), New StringFormat With {.Alignment = StringAlignment.Center})
                    top += sz.Height + 4
                End Using
            End If
            If ChartAreas.Count = 0 Then Return
            ' Only the first chart area is used; further areas are ignored, whereas Dundas lays
            ' out and draws each of them.
            Dim area As ChartArea = ChartAreas(0)
            Dim plot As New RectangleF(0, top, r.Width, r.Height - top)
            If Not area.Position.Auto Then
                plot = New RectangleF(plot.X + plot.Width * area.Position.X / 100, plot.Y + plot.Height * area.Position.Y / 100,
                                      plot.Width * area.Position.Width / 100, plot.Height * area.Position.Height / 100)
            End If
            ' Series of any other ChartType, such as the default Column, draw nothing here, and
            ' the legend, border skin, axes and grids are never painted, though Dundas draws all
            ' of them.
            For Each s As Series In Series
                If String.Equals(s.ChartType, "Pie", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(s.ChartType, "Doughnut", StringComparison.OrdinalIgnoreCase) Then
                    ' A Doughnut is drawn as a full pie with no hole, unlike Dundas, which leaves
                    ' the middle open.
                    DrawPie(g, s, area, plot)
                End If
            Next
        End Sub

        Private Sub DrawPie(ByVal g As Graphics, ByVal s As Series, ByVal area As ChartArea, ByVal plot As RectangleF)
            Dim total As Double = 0
            For Each p As DataPoint In s.Points
                If p.YValue > 0 Then total += p.YValue
            Next
            If total <= 0 Then Return
            Dim style As ChartArea3DStyle = area.Area3DStyle
            ' Light is never read here, so 3D slices get only the darker side band and no
            ' lighting, which Dundas applies according to LightStyle.
            Dim tilt As Single = If(style.Enable3D, CSng(1 - Math.Min(80, Math.Abs(style.XAngle)) / 150.0), 1.0F)
            Dim diameter As Single = Math.Min(plot.Width, plot.Height / tilt) * 0.9F
            Dim depth As Single = If(style.Enable3D, diameter * 0.08F, 0)
            Dim pie As New RectangleF(plot.X + (plot.Width - diameter) / 2, plot.Y + (plot.Height - diameter * tilt - depth) / 2, diameter, diameter * tilt)
            If pie.Width < 2 OrElse pie.Height < 2 Then Return
            ' Angles of each slice, from YAngle clockwise.
            Dim starts As New List(Of Single), sweeps As New List(Of Single), colors As New List(Of Color), pts As New List(Of DataPoint)
            Dim angle As Single = style.YAngle
            Dim paletteColors As Color() = If(Me.Palette = ChartColorPalette.Pastel, PastelColors, ExcelColors)
            Dim i As Integer = 0
            For Each p As DataPoint In s.Points
                If p.YValue > 0 Then
                    Dim c As Color = p.Color
                    If c.IsEmpty Then c = If(Me.Palette = ChartColorPalette.None AndAlso Not s.Color.IsEmpty, s.Color, paletteColors(i Mod paletteColors.Length))
                    starts.Add(angle) : sweeps.Add(CSng(360 * p.YValue / total)) : colors.Add(c) : pts.Add(p)
                    angle += sweeps(sweeps.Count - 1)
                End If
                i += 1
            Next
            For k As Integer = CInt(depth) To 1 Step -1
                For j As Integer = 0 To starts.Count - 1
                    Using b As New SolidBrush(ControlPaint.Dark(colors(j)))
                        g.FillPie(b, pie.X, pie.Y + k, pie.Width, pie.Height, starts(j), sweeps(j))
                    End Using
                Next
            Next
            Dim border As Color = If(s.BorderColor.IsEmpty, Color.Black, s.BorderColor)
            Using pen As New Pen(border)
                For j As Integer = 0 To starts.Count - 1
                    Dim endColor As Color = If(pts(j).BackGradientEndColor.IsEmpty, colors(j), pts(j).BackGradientEndColor)
                    Using b As Brush = MakeBrush(Rectangle.Round(pie), colors(j), endColor, pts(j).BackGradientType)
                        g.FillPie(b, pie.X, pie.Y, pie.Width, pie.Height, starts(j), sweeps(j))
                    End Using
                    g.DrawPie(pen, pie.X, pie.Y, pie.Width, pie.Height, starts(j), sweeps(j))
                Next
            End Using
            ' Labels: "#PERCENT" is the slice's share; a point without a label shows its X value.
            Using tb As New SolidBrush(Color.Black)
                Dim fmt As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For j As Integer = 0 To starts.Count - 1
                    Dim p As DataPoint = pts(j)
                    Dim text As String = If(String.IsNullOrEmpty(p.Label), If(s.ShowLabelAsValue, p.YValue.ToString(), p.XText), p.Label)
                    ' Only #PERCENT, #VALY and #VALX are replaced, with fixed formats; Dundas also
                    ' knows other keywords such as #TOTAL and format suffixes in braces, which
                    ' stay as literal text here.
                    text = text.Replace("#PERCENT", (p.YValue / total).ToString("0.0%")).Replace("#VALY", p.YValue.ToString()).Replace("#VALX", p.XText)
                    If text.Trim = "" Then Continue For
                    Dim mid As Double = (starts(j) + sweeps(j) / 2) * Math.PI / 180
                    Dim cx As Single = CSng(pie.X + pie.Width / 2 + Math.Cos(mid) * pie.Width * 0.32)
                    Dim cy As Single = CSng(pie.Y + pie.Height / 2 + Math.Sin(mid) * pie.Height * 0.32)
                    g.DrawString(text, Font, tb, cx, cy, fmt)
                Next
            End Using
        End Sub

        Private Shared Function MakeBrush(ByVal r As Rectangle, ByVal c1 As Color, ByVal c2 As Color, ByVal type As GradientType) As Brush
            If type = GradientType.None OrElse c2.IsEmpty OrElse r.Width < 2 OrElse r.Height < 2 Then Return New SolidBrush(c1)
            Dim mode As LinearGradientMode
            Select Case type
                Case GradientType.LeftRight : mode = LinearGradientMode.Horizontal
                Case GradientType.DiagonalLeft : mode = LinearGradientMode.ForwardDiagonal
                Case GradientType.DiagonalRight : mode = LinearGradientMode.BackwardDiagonal
                ' Center falls to the vertical case here, whereas Dundas fills a Center gradient
                ' outward from the middle.
                Case Else : mode = LinearGradientMode.Vertical
            End Select
            Return New LinearGradientBrush(r, c1, c2, mode)
        End Function
    End Class

    Public Class BorderSkin
        Public Property FrameBackColor As Color
        Public Property FrameBackGradientEndColor As Color
        Public Property PageColor As Color
    End Class

    ''' <summary>Kept for its settings; the dashboards switch it off and the stand-in draws none.</summary>
    Public Class Legend
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Enabled As Boolean = True
        Public Property FontColor As Color
        Public Property ShadowColor As Color
        Public Property ShadowOffset As Integer
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ChartArea
            Get
                For Each a As ChartArea In Me
                    If a.Name = name Then Return a
                Next
                Throw New ArgumentException("No chart area named " & name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ChartArea)
            item.Area3DStyle.Owner = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ChartArea3D
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class

    Public Class ChartArea
        Inherits ChartArea3D
        Public Property Name As String = "Default"
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderStyle As ChartDashStyle
        Public ReadOnly Property Position As New ElementPosition
        Public ReadOnly Property InnerPlotPosition As New ElementPosition
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
    End Class

    Public Class ChartArea3DStyle
        Friend Owner As Control
        Private yAng As Integer
        Public Property Enable3D As Boolean
        Public Property Light As LightStyle
        Public Property PointDepth As Integer = 100
        Public Property RightAngleAxes As Boolean = True
        Public Property XAngle As Integer = 30

        ''' <summary>Turns the pie; the chart redraws at once.</summary>
        Public Property YAngle As Integer
            Get
                Return yAng
            End Get
            Set(ByVal value As Integer)
                yAng = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>A position in percent of the chart.</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class Axis
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
    End Class

    Public Class Grid
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalOffsetType As DateTimeIntervalType
    End Class

    Public Class TickMark
        Inherits Grid
        Public Property LineColor As Color
    End Class

    Public Class LabelStyle
        Inherits Grid
        Public Property FontColor As Color
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
    End Class

    Public Class Series
        ''' <summary>
        ''' Custom attributes are only stored and read back; the drawing code reads none of them,
        ''' whereas Dundas applies ones such as PieLabelStyle when it draws.
        ''' </summary>
        Private ReadOnly attributes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Property Name As String = ""
        Public Property ChartType As String = "Column"
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property ShowLabelAsValue As Boolean
        Public ReadOnly Property Points As New DataPointCollection

        ''' <summary>A custom attribute such as LabelStyle.</summary>
        Default Public Property Item(ByVal name As String) As String
            Get
                Dim v As String = Nothing
                attributes.TryGetValue(name, v)
                Return v
            End Get
            Set(ByVal value As String)
                attributes(name) = value
            End Set
        End Property

        ''' <summary>Custom attributes as "Name=Value, Name=Value".</summary>
        Public Property CustomAttributes As String
            Get
                Return String.Join(", ", attributes.Select(Function(kv) kv.Key & "=" & kv.Value))
            End Get
            Set(ByVal value As String)
                attributes.Clear()
                For Each part As String In If(value, "").Split(","c)
                    Dim kv As String() = part.Split("="c)
                    If kv.Length = 2 Then attributes(kv(0).Trim) = kv(1).Trim
                Next
            End Set
        End Property
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>Replaces the points by one per X value, with the Y value at the same index.</summary>
        Public Sub DataBindXY(ByVal xValue As IEnumerable, ByVal ParamArray yValues As IEnumerable())
            ' Only the first Y sequence is read; Dundas gives each point one Y value per sequence
            ' passed, but here any further sequences are ignored.
            Clear()
            Dim ys As New List(Of Object)
            If yValues IsNot Nothing AndAlso yValues.Length > 0 AndAlso yValues(0) IsNot Nothing Then
                For Each y As Object In yValues(0)
                    ys.Add(y)
                Next
            End If
            Dim i As Integer = 0
            For Each x As Object In xValue
                Dim y As Object = If(i < ys.Count, ys(i), Nothing)
                Add(New DataPoint With {.XText = If(x Is Nothing, "", x.ToString()), .YValue = If(y Is Nothing OrElse IsDBNull(y), 0.0, Convert.ToDouble(y))})
                i += 1
            Next
        End Sub
    End Class

    Public Class DataPoint
        Friend XText As String = ""
        Friend YValue As Double
        Public Property Color As Color = Color.Empty
        Public Property BackGradientType As GradientType
        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property Label As String = ""
    End Class

End Namespace
