<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCTasks
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelChart As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelChartContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEXStatus As Janus.Windows.GridEX.GridEX
    Friend WithEvents Chart2 As Dundas.Charting.WinControl.Chart
    Friend WithEvents uiPanelRight As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelRightContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiTabControl As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPageSummary As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageDay As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageCustomer As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents GridEXCustomers As Janus.Windows.GridEX.GridEX
    Friend WithEvents TaskGridMyTasks As AltaTec.TaskGrid
    Friend WithEvents TaskGridAssign As AltaTec.TaskGrid
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents CommandMonthView As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDayView As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandWeekView As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDayView1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandWeekView1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandWorkWeek As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandWorkWeek1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandMonthView1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents Schedule1 As Janus.Windows.Schedule.Schedule
    Friend WithEvents Calendar1 As Janus.Windows.Schedule.Calendar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_SchedulePrint As System.Windows.Forms.LinkLabel
    Friend WithEvents SchedulePrintDocument1 As Janus.Windows.Schedule.SchedulePrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents UiTabPageDocs As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCTasks))
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelChart = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelChartContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.Chart2 = New Dundas.Charting.WinControl.Chart
        Me.GridEXStatus = New Janus.Windows.GridEX.GridEX
        Me.uiPanelRight = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelRightContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabControl = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPageSummary = New Janus.Windows.UI.Tab.UITabPage
        Me.TaskGridMyTasks = New AltaTec.TaskGrid
        Me.UiTabPageCustomer = New Janus.Windows.UI.Tab.UITabPage
        Me.TaskGridAssign = New AltaTec.TaskGrid
        Me.GridEXCustomers = New Janus.Windows.GridEX.GridEX
        Me.UiTabPageDay = New Janus.Windows.UI.Tab.UITabPage
        Me.Schedule1 = New Janus.Windows.Schedule.Schedule
        Me.Calendar1 = New Janus.Windows.Schedule.Calendar
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_SchedulePrint = New System.Windows.Forms.LinkLabel
        Me.UiTabPageDocs = New Janus.Windows.UI.Tab.UITabPage
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandMonthView = New Janus.Windows.UI.CommandBars.UICommand("CommandMonthView")
        Me.CommandDayView = New Janus.Windows.UI.CommandBars.UICommand("CommandDayView")
        Me.CommandWeekView = New Janus.Windows.UI.CommandBars.UICommand("CommandWeekView")
        Me.CommandWorkWeek = New Janus.Windows.UI.CommandBars.UICommand("CommandWorkWeek")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandDayView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDayView")
        Me.CommandWeekView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandWeekView")
        Me.CommandWorkWeek1 = New Janus.Windows.UI.CommandBars.UICommand("CommandWorkWeek")
        Me.CommandMonthView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandMonthView")
        Me.SchedulePrintDocument1 = New Janus.Windows.Schedule.SchedulePrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelChart.SuspendLayout()
        Me.uiPanelChartContainer.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelRight.SuspendLayout()
        Me.uiPanelRightContainer.SuspendLayout()
        CType(Me.UiTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabControl.SuspendLayout()
        Me.UiTabPageSummary.SuspendLayout()
        Me.UiTabPageCustomer.SuspendLayout()
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageDay.SuspendLayout()
        CType(Me.Schedule1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calendar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.UiTabPageDocs.SuspendLayout()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorAutoHideStrip = System.Drawing.Color.MediumBlue
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.UiPanelManager1.BackColorSplitter = System.Drawing.Color.DarkBlue
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideTabDisplay = Janus.Windows.UI.Dock.TabDisplayMode.ImageAndText
        Me.UiPanelManager1.DefaultPanelSettings.BorderCaptionColor = System.Drawing.Color.DarkBlue
        Me.UiPanelManager1.DefaultPanelSettings.BorderPanelColor = System.Drawing.Color.DarkBlue
        Me.UiPanelManager1.LayoutStream = CType(resources.GetObject("UiPanelManager1.LayoutStream"), System.IO.Stream)
        Me.UiPanelManager1.TabbedMdiSettings.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiPanelManager1.UseThemes = False
        Me.uiPanelChart.Id = New System.Guid("cffbc8c2-fae3-4aa8-9d2d-2055752b07a0")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelChart)
        Me.uiPanelRight.Id = New System.Guid("0b6ce737-8a68-4fc3-b773-8b42f7e0a00c")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelRight)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("cffbc8c2-fae3-4aa8-9d2d-2055752b07a0"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(197, 506), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0b6ce737-8a68-4fc3-b773-8b42f7e0a00c"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(469, 506), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("cffbc8c2-fae3-4aa8-9d2d-2055752b07a0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0b6ce737-8a68-4fc3-b773-8b42f7e0a00c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelChart
        '
        Me.uiPanelChart.ActiveCaptionFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uiPanelChart.ActiveCaptionFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uiPanelChart.ActiveCaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiPanelChart.ActiveCaptionFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.uiPanelChart.BorderCaptionColor = System.Drawing.Color.DarkBlue
        Me.uiPanelChart.BorderPanelColor = System.Drawing.Color.DarkBlue
        Me.uiPanelChart.CaptionFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uiPanelChart.CaptionFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uiPanelChart.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.uiPanelChart.CaptionFormatStyle.FontBold = Janus.Windows.UI.TriState.True
        Me.uiPanelChart.CaptionFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uiPanelChart.CaptionHeight = 32
        Me.uiPanelChart.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.HorizontalText
        Me.uiPanelChart.CaptionVisible = Janus.Windows.UI.InheritableBoolean.True
        Me.uiPanelChart.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelChart.ForeColor = System.Drawing.Color.MediumBlue
        Me.uiPanelChart.Image = CType(resources.GetObject("uiPanelChart.Image"), System.Drawing.Image)
        Me.uiPanelChart.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.ClientArea
        Me.uiPanelChart.InnerContainer = Me.uiPanelChartContainer
        Me.uiPanelChart.InnerContainerFormatStyle.BackColor = System.Drawing.Color.Blue
        Me.uiPanelChart.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.Navy
        Me.uiPanelChart.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.uiPanelChart.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelChart.Name = "uiPanelChart"
        Me.uiPanelChart.Size = New System.Drawing.Size(197, 506)
        Me.uiPanelChart.TabIndex = 4
        Me.uiPanelChart.Text = "My Tasks"
        '
        'uiPanelChartContainer
        '
        Me.uiPanelChartContainer.Controls.Add(Me.Chart2)
        Me.uiPanelChartContainer.Controls.Add(Me.GridEXStatus)
        Me.uiPanelChartContainer.Location = New System.Drawing.Point(1, 32)
        Me.uiPanelChartContainer.Name = "uiPanelChartContainer"
        Me.uiPanelChartContainer.Size = New System.Drawing.Size(191, 473)
        Me.uiPanelChartContainer.TabIndex = 0
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Blue
        Me.Chart2.BackGradientEndColor = System.Drawing.Color.DarkBlue
        Me.Chart2.BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
        Me.Chart2.BorderLineColor = System.Drawing.Color.Blue
        Me.Chart2.BorderLineWidth = 2
        Me.Chart2.BorderSkin.FrameBackColor = System.Drawing.Color.CornflowerBlue
        Me.Chart2.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.DarkBlue
        Me.Chart2.BorderSkin.PageColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea1.Area3DStyle.PointDepth = 200
        ChartArea1.Area3DStyle.RightAngleAxes = False
        ChartArea1.Area3DStyle.XAngle = 60
        ChartArea1.AxisX.LabelStyle.FontColor = System.Drawing.Color.White
        ChartArea1.AxisX.LabelStyle.Interval = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.Interval = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.Interval = 0
        ChartArea1.AxisX.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.White
        ChartArea1.AxisX2.LabelStyle.Interval = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.Interval = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.Interval = 0
        ChartArea1.AxisX2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.FontColor = System.Drawing.Color.White
        ChartArea1.AxisY.LabelStyle.Interval = 0
        ChartArea1.AxisY.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.Interval = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.Interval = 0
        ChartArea1.AxisY.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY2.LabelStyle.Interval = 0
        ChartArea1.AxisY2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.Interval = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.Interval = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 95.0!
        ChartArea1.InnerPlotPosition.Width = 95.29023!
        ChartArea1.InnerPlotPosition.X = 2.2998!
        ChartArea1.InnerPlotPosition.Y = 2.49057!
        ChartArea1.Name = "Default"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 95.0!
        ChartArea1.Position.Width = 95.0!
        ChartArea1.Position.X = 3.0!
        ChartArea1.Position.Y = 1.0!
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Me.Chart2.ChartData = ""
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart2.Legend.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Chart2.Legend.BorderColor = System.Drawing.Color.Black
        Me.Chart2.Legend.Enabled = False
        Me.Chart2.Legend.FontColor = System.Drawing.Color.White
        Me.Chart2.Legend.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Chart2.Legend.ShadowOffset = 2
        Me.Chart2.Location = New System.Drawing.Point(0, 200)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = Dundas.Charting.WinControl.ChartColorPalette.Excel
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series1.ChartType = "Pie"
        Series1.Color = System.Drawing.Color.BlueViolet
        Series1.CustomAttributes = "LabelStyle=Inside"
        Series1.Name = "Series1"
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Size = New System.Drawing.Size(191, 273)
        Me.Chart2.TabIndex = 5
        Me.Chart2.Visible = False
        '
        'GridEXStatus
        '
        Me.GridEXStatus.AllowCardSizing = False
        Me.GridEXStatus.AllowColumnDrag = False
        Me.GridEXStatus.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXStatus.BackColor = System.Drawing.Color.Blue
        Me.GridEXStatus.BackgroundImageDrawMode = Janus.Windows.GridEX.BackgroundImageDrawMode.BehindEverything
        Me.GridEXStatus.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.GridEXStatus.ColumnAutoResize = True
        Me.GridEXStatus.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GridEXStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridEXStatus.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Standard
        Me.GridEXStatus.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXStatus.FocusCellFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.GridEXStatus.FocusCellFormatStyle.Blend = 0.75!
        Me.GridEXStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEXStatus.GridLines = Janus.Windows.GridEX.GridLines.Horizontal
        Me.GridEXStatus.GroupByBoxVisible = False
        Me.GridEXStatus.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXStatus.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEXStatus.HeaderFormatStyle.BackColorGradient = System.Drawing.Color.Blue
        Me.GridEXStatus.HeaderFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridEXStatus.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEXStatus.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridEXStatus.Location = New System.Drawing.Point(0, 0)
        Me.GridEXStatus.Name = "GridEXStatus"
        Me.GridEXStatus.RowFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GridEXStatus.SelectedFormatStyle.Blend = 0.75!
        Me.GridEXStatus.SelectedFormatStyle.ForeColor = System.Drawing.Color.Empty
        Me.GridEXStatus.Size = New System.Drawing.Size(191, 200)
        Me.GridEXStatus.TabIndex = 4
        Me.GridEXStatus.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXStatus.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXStatus.Visible = False
        '
        'uiPanelRight
        '
        Me.uiPanelRight.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelRight.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelRight.InnerContainer = Me.uiPanelRightContainer
        Me.uiPanelRight.Location = New System.Drawing.Point(200, 3)
        Me.uiPanelRight.Name = "uiPanelRight"
        Me.uiPanelRight.Size = New System.Drawing.Size(469, 506)
        Me.uiPanelRight.TabIndex = 4
        Me.uiPanelRight.Text = "FETCH"
        '
        'uiPanelRightContainer
        '
        Me.uiPanelRightContainer.Controls.Add(Me.UiTabControl)
        Me.uiPanelRightContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelRightContainer.Name = "uiPanelRightContainer"
        Me.uiPanelRightContainer.Size = New System.Drawing.Size(467, 504)
        Me.uiPanelRightContainer.TabIndex = 0
        '
        'UiTabControl
        '
        Me.UiTabControl.Controls.Add(Me.UiTabPageSummary)
        Me.UiTabControl.Controls.Add(Me.UiTabPageCustomer)
        Me.UiTabControl.Controls.Add(Me.UiTabPageDay)
        Me.UiTabControl.Controls.Add(Me.UiTabPageDocs)
        Me.UiTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabControl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabControl.ForeColor = System.Drawing.Color.White
        Me.UiTabControl.Location = New System.Drawing.Point(0, 0)
        Me.UiTabControl.Name = "UiTabControl"
        Me.UiTabControl.PanelFormatStyle.BackColor = System.Drawing.Color.DarkGray
        Me.UiTabControl.Size = New System.Drawing.Size(467, 504)
        Me.UiTabControl.TabDisplay = Janus.Windows.UI.Tab.TabDisplay.Text
        Me.UiTabControl.TabIndex = 0
        Me.UiTabControl.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageSummary, Me.UiTabPageCustomer, Me.UiTabPageDay, Me.UiTabPageDocs})
        Me.UiTabControl.TabsStateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.UiTabControl.TabsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UiTabControl.TabsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.UiTabControl.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Bottom
        Me.UiTabControl.TabStripFormatStyle.BackColor = System.Drawing.Color.MediumBlue
        Me.UiTabControl.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.MediumBlue
        Me.UiTabControl.UseThemes = False
        Me.UiTabControl.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OfficeXP
        '
        'UiTabPageSummary
        '
        Me.UiTabPageSummary.AutoScroll = True
        Me.UiTabPageSummary.Controls.Add(Me.TaskGridMyTasks)
        Me.UiTabPageSummary.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageSummary.Name = "UiTabPageSummary"
        Me.UiTabPageSummary.PanelFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UiTabPageSummary.Size = New System.Drawing.Size(442, 502)
        Me.UiTabPageSummary.TabIndex = 0
        Me.UiTabPageSummary.Tag = "My Tasks"
        Me.UiTabPageSummary.Text = "My Tasks"
        '
        'TaskGridMyTasks
        '
        Me.TaskGridMyTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGridMyTasks.ForeColor = System.Drawing.Color.Navy
        Me.TaskGridMyTasks.Location = New System.Drawing.Point(0, 0)
        Me.TaskGridMyTasks.Name = "TaskGridMyTasks"
        Me.TaskGridMyTasks.ProjectName = Nothing
        Me.TaskGridMyTasks.Size = New System.Drawing.Size(442, 502)
        Me.TaskGridMyTasks.TabIndex = 0
        '
        'UiTabPageCustomer
        '
        Me.UiTabPageCustomer.Controls.Add(Me.TaskGridAssign)
        Me.UiTabPageCustomer.Controls.Add(Me.GridEXCustomers)
        Me.UiTabPageCustomer.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageCustomer.Name = "UiTabPageCustomer"
        Me.UiTabPageCustomer.Size = New System.Drawing.Size(442, 502)
        Me.UiTabPageCustomer.TabIndex = 2
        Me.UiTabPageCustomer.Tag = "Orders"
        Me.UiTabPageCustomer.Text = "My Assignments"
        '
        'TaskGridAssign
        '
        Me.TaskGridAssign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGridAssign.ForeColor = System.Drawing.Color.Navy
        Me.TaskGridAssign.Location = New System.Drawing.Point(0, 0)
        Me.TaskGridAssign.Name = "TaskGridAssign"
        Me.TaskGridAssign.ProjectName = Nothing
        Me.TaskGridAssign.Size = New System.Drawing.Size(442, 502)
        Me.TaskGridAssign.TabIndex = 2
        '
        'GridEXCustomers
        '
        Me.GridEXCustomers.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXCustomers.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXCustomers.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXCustomers.GroupTotals = Janus.Windows.GridEX.GroupTotals.Automatic
        Me.GridEXCustomers.Location = New System.Drawing.Point(0, 0)
        Me.GridEXCustomers.Name = "GridEXCustomers"
        Me.GridEXCustomers.Size = New System.Drawing.Size(442, 502)
        Me.GridEXCustomers.TabIndex = 1
        Me.GridEXCustomers.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXCustomers.Visible = False
        '
        'UiTabPageDay
        '
        Me.UiTabPageDay.AutoScroll = True
        Me.UiTabPageDay.Controls.Add(Me.Schedule1)
        Me.UiTabPageDay.Controls.Add(Me.Calendar1)
        Me.UiTabPageDay.Controls.Add(Me.Panel1)
        Me.UiTabPageDay.Enabled = False
        Me.UiTabPageDay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabPageDay.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageDay.Name = "UiTabPageDay"
        Me.UiTabPageDay.Size = New System.Drawing.Size(442, 502)
        Me.UiTabPageDay.StateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiTabPageDay.TabIndex = 1
        Me.UiTabPageDay.Tag = "Calendar"
        Me.UiTabPageDay.Text = "My Calendar"
        '
        'Schedule1
        '
        Me.Schedule1.Date = New Date(2004, 11, 5, 0, 0, 0, 0)
        Me.Schedule1.Dates.Add(New Date(2004, 11, 5, 0, 0, 0, 0))
        Me.Schedule1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Schedule1.ForeColor = System.Drawing.Color.Black
        Me.Schedule1.Location = New System.Drawing.Point(0, 0)
        Me.Schedule1.Name = "Schedule1"
        Me.Schedule1.Size = New System.Drawing.Size(265, 478)
        Me.Schedule1.TabIndex = 1
        Me.Schedule1.VisualStyle = Janus.Windows.Schedule.VisualStyle.VS2005
        '
        'Calendar1
        '
        Me.Calendar1.AllowDrop = True
        Me.Calendar1.CurrentDate = New Date(2004, 11, 5, 0, 0, 0, 0)
        Me.Calendar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Calendar1.FirstMonth = New Date(2004, 11, 1, 0, 0, 0, 0)
        Me.Calendar1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar1.ForeColor = System.Drawing.Color.Black
        Me.Calendar1.HideSelection = Janus.Windows.Schedule.HideSelection.Always
        Me.Calendar1.Location = New System.Drawing.Point(265, 0)
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.Schedule = Me.Schedule1
        Me.Calendar1.SelectionStyle = CType((Janus.Windows.Schedule.CalendarSelectionStyle.Date Or Janus.Windows.Schedule.CalendarSelectionStyle.Month), Janus.Windows.Schedule.CalendarSelectionStyle)
        Me.Calendar1.Size = New System.Drawing.Size(177, 472)
        Me.Calendar1.TabIndex = 3
        Me.Calendar1.VisualStyle = Janus.Windows.Schedule.VisualStyle.VS2005
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.lbl_SchedulePrint)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 478)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(442, 24)
        Me.Panel1.TabIndex = 4
        '
        'lbl_SchedulePrint
        '
        Me.lbl_SchedulePrint.Location = New System.Drawing.Point(8, 6)
        Me.lbl_SchedulePrint.Name = "lbl_SchedulePrint"
        Me.lbl_SchedulePrint.Size = New System.Drawing.Size(104, 16)
        Me.lbl_SchedulePrint.TabIndex = 0
        Me.lbl_SchedulePrint.TabStop = True
        Me.lbl_SchedulePrint.Text = "Print"
        '
        'UiTabPageDocs
        '
        Me.UiTabPageDocs.Controls.Add(Me.CrystalReportViewer1)
        Me.UiTabPageDocs.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageDocs.Name = "UiTabPageDocs"
        Me.UiTabPageDocs.Size = New System.Drawing.Size(442, 502)
        Me.UiTabPageDocs.TabIndex = 3
        Me.UiTabPageDocs.Tag = "Documents"
        Me.UiTabPageDocs.Text = "Documents"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BackColor = System.Drawing.SystemColors.Control
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.DisplayStatusBar = False
        Me.CrystalReportViewer1.DisplayToolbar = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.ForeColor = System.Drawing.Color.Black
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(442, 502)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandMonthView, Me.CommandDayView, Me.CommandWeekView, Me.CommandWorkWeek})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.Id = New System.Guid("8bdf383b-7121-4c9e-bd03-9da57a5dfdf0")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        Me.BottomRebar1.TabIndex = 0
        '
        'CommandMonthView
        '
        Me.CommandMonthView.Key = "CommandMonthView"
        Me.CommandMonthView.Name = "CommandMonthView"
        Me.CommandMonthView.Text = "Month View"
        '
        'CommandDayView
        '
        Me.CommandDayView.Key = "CommandDayView"
        Me.CommandDayView.Name = "CommandDayView"
        Me.CommandDayView.Text = "Day View"
        '
        'CommandWeekView
        '
        Me.CommandWeekView.Key = "CommandWeekView"
        Me.CommandWeekView.Name = "CommandWeekView"
        Me.CommandWeekView.Text = "Week View"
        '
        'CommandWorkWeek
        '
        Me.CommandWorkWeek.Key = "CommandWorkWeek"
        Me.CommandWorkWeek.Name = "CommandWorkWeek"
        Me.CommandWorkWeek.Text = "Work Week"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.UiCommandManager1
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        Me.LeftRebar1.TabIndex = 0
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        Me.RightRebar1.TabIndex = 0
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(672, 0)
        Me.TopRebar1.TabIndex = 0
        '
        'CommandDayView1
        '
        Me.CommandDayView1.Key = "CommandDayView"
        Me.CommandDayView1.Name = "CommandDayView1"
        '
        'CommandWeekView1
        '
        Me.CommandWeekView1.Key = "CommandWeekView"
        Me.CommandWeekView1.Name = "CommandWeekView1"
        '
        'CommandWorkWeek1
        '
        Me.CommandWorkWeek1.Key = "CommandWorkWeek"
        Me.CommandWorkWeek1.Name = "CommandWorkWeek1"
        '
        'CommandMonthView1
        '
        Me.CommandMonthView1.Key = "CommandMonthView"
        Me.CommandMonthView1.Name = "CommandMonthView1"
        '
        'SchedulePrintDocument1
        '
        Me.SchedulePrintDocument1.FooterCenter = "Contoso Retail Systems"
        Me.SchedulePrintDocument1.FooterRight = "11/5/2004"
        Me.SchedulePrintDocument1.Schedule = Me.Schedule1
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.SchedulePrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'UCTasks
        '
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.Controls.Add(Me.uiPanelRight)
        Me.Controls.Add(Me.uiPanelChart)
        Me.Controls.Add(Me.TopRebar1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UCTasks"
        Me.Size = New System.Drawing.Size(672, 512)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelChart.ResumeLayout(False)
        Me.uiPanelChartContainer.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelRight.ResumeLayout(False)
        Me.uiPanelRightContainer.ResumeLayout(False)
        CType(Me.UiTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabControl.ResumeLayout(False)
        Me.UiTabPageSummary.ResumeLayout(False)
        Me.UiTabPageCustomer.ResumeLayout(False)
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageDay.ResumeLayout(False)
        CType(Me.Schedule1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calendar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.UiTabPageDocs.ResumeLayout(False)
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
