Partial Public Class UCTodayWIP
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCTodayWIP))
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim ExplorerBarGroup1 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup()
        Dim ExplorerBarGroup2 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup()
        Dim ExplorerBarGroup3 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.grpTopTenSlsm = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl()
        Me.GridEXTopSlsm = New Janus.Windows.GridEX.GridEX()
        Me.GroupTopTenCustomer = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl()
        Me.GridEXTopCustomer = New Janus.Windows.GridEX.GridEX()
        Me.GroupTopTenStyles = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl()
        Me.GridEXTopStyles = New Janus.Windows.GridEX.GridEX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GridEXStatus = New Janus.Windows.GridEX.GridEX()
        Me.ImageListChart = New System.Windows.Forms.ImageList(Me.components)
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelChart = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelChartContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Chart2 = New Dundas.Charting.WinControl.Chart()
        Me.uiPanelRight = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelRightContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.UiTabControl = New Janus.Windows.UI.Tab.UITab()
        Me.UiTabPageSummary = New Janus.Windows.UI.Tab.UITabPage()
        Me.ExplorerBar1 = New Janus.Windows.ExplorerBar.ExplorerBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ckbox_returns = New System.Windows.Forms.CheckBox()
        Me.ckbox_cancel = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtnDollars = New System.Windows.Forms.RadioButton()
        Me.rbtnUnits = New System.Windows.Forms.RadioButton()
        Me.mcmbMonth = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.mcmbYear = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.btnRecalc = New System.Windows.Forms.Button()
        Me.LabelYear = New System.Windows.Forms.Label()
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.UiTabPageDay = New Janus.Windows.UI.Tab.UITabPage()
        Me.ScheduleDay = New Janus.Windows.Schedule.Schedule()
        Me.GridEXYear = New Janus.Windows.GridEX.GridEX()
        Me.UiTabPageCustomer = New Janus.Windows.UI.Tab.UITabPage()
        Me.GridEXCustomers = New Janus.Windows.GridEX.GridEX()
        Me.UiTabPageDetail = New Janus.Windows.UI.Tab.UITabPage()
        Me.GridEXOrders = New Janus.Windows.GridEX.GridEX()
        Me.grpTopTenSlsm.SuspendLayout()
        CType(Me.GridEXTopSlsm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTopTenCustomer.SuspendLayout()
        CType(Me.GridEXTopCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTopTenStyles.SuspendLayout()
        CType(Me.GridEXTopStyles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelChart.SuspendLayout()
        Me.uiPanelChartContainer.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelRight.SuspendLayout()
        Me.uiPanelRightContainer.SuspendLayout()
        CType(Me.UiTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabControl.SuspendLayout()
        Me.UiTabPageSummary.SuspendLayout()
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExplorerBar1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.UiTabPageDay.SuspendLayout()
        CType(Me.ScheduleDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageCustomer.SuspendLayout()
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageDetail.SuspendLayout()
        CType(Me.GridEXOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTopTenSlsm
        '
        Me.grpTopTenSlsm.Controls.Add(Me.GridEXTopSlsm)
        Me.grpTopTenSlsm.Enabled = False
        Me.grpTopTenSlsm.Location = New System.Drawing.Point(8, 40)
        Me.grpTopTenSlsm.Name = "grpTopTenSlsm"
        Me.grpTopTenSlsm.Size = New System.Drawing.Size(215, 131)
        Me.grpTopTenSlsm.TabIndex = 1
        '
        'GridEXTopSlsm
        '
        Me.GridEXTopSlsm.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXTopSlsm.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXTopSlsm.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
        Me.GridEXTopSlsm.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEXTopSlsm.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed
        Me.GridEXTopSlsm.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.GridEXTopSlsm.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEXTopSlsm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTopSlsm.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXTopSlsm.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.GridEXTopSlsm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridEXTopSlsm.GridLineColor = System.Drawing.Color.DarkOrange
        Me.GridEXTopSlsm.GridLines = Janus.Windows.GridEX.GridLines.Vertical
        Me.GridEXTopSlsm.GridLineStyle = Janus.Windows.GridEX.GridLineStyle.Dotted
        Me.GridEXTopSlsm.GroupByBoxVisible = False
        Me.GridEXTopSlsm.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTopSlsm.Name = "GridEXTopSlsm"
        Me.GridEXTopSlsm.SelectedFormatStyle.BackColor = System.Drawing.Color.SandyBrown
        Me.GridEXTopSlsm.Size = New System.Drawing.Size(215, 131)
        Me.GridEXTopSlsm.TabIndex = 3
        Me.GridEXTopSlsm.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'GroupTopTenCustomer
        '
        Me.GroupTopTenCustomer.Controls.Add(Me.GridEXTopCustomer)
        Me.GroupTopTenCustomer.Enabled = False
        Me.GroupTopTenCustomer.Location = New System.Drawing.Point(8, 55)
        Me.GroupTopTenCustomer.Name = "GroupTopTenCustomer"
        Me.GroupTopTenCustomer.Size = New System.Drawing.Size(296, 131)
        Me.GroupTopTenCustomer.TabIndex = 2
        '
        'GridEXTopCustomer
        '
        Me.GridEXTopCustomer.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXTopCustomer.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXTopCustomer.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
        Me.GridEXTopCustomer.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEXTopCustomer.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed
        Me.GridEXTopCustomer.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.GridEXTopCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTopCustomer.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.GridEXTopCustomer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXTopCustomer.FrozenColumns = 1
        Me.GridEXTopCustomer.GridLineColor = System.Drawing.Color.DarkOrange
        Me.GridEXTopCustomer.GridLines = Janus.Windows.GridEX.GridLines.Vertical
        Me.GridEXTopCustomer.GroupByBoxVisible = False
        Me.GridEXTopCustomer.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTopCustomer.Name = "GridEXTopCustomer"
        Me.GridEXTopCustomer.SelectedFormatStyle.BackColor = System.Drawing.Color.SandyBrown
        Me.GridEXTopCustomer.Size = New System.Drawing.Size(296, 131)
        Me.GridEXTopCustomer.TabIndex = 4
        Me.GridEXTopCustomer.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'GroupTopTenStyles
        '
        Me.GroupTopTenStyles.Controls.Add(Me.GridEXTopStyles)
        Me.GroupTopTenStyles.Enabled = False
        Me.GroupTopTenStyles.Location = New System.Drawing.Point(8, 84)
        Me.GroupTopTenStyles.Name = "GroupTopTenStyles"
        Me.GroupTopTenStyles.Size = New System.Drawing.Size(296, 131)
        Me.GroupTopTenStyles.TabIndex = 3
        '
        'GridEXTopStyles
        '
        Me.GridEXTopStyles.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXTopStyles.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXTopStyles.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
        Me.GridEXTopStyles.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEXTopStyles.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed
        Me.GridEXTopStyles.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.GridEXTopStyles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTopStyles.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.GridEXTopStyles.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXTopStyles.FrozenColumns = 1
        Me.GridEXTopStyles.GridLineColor = System.Drawing.Color.DarkOrange
        Me.GridEXTopStyles.GridLines = Janus.Windows.GridEX.GridLines.Vertical
        Me.GridEXTopStyles.GroupByBoxVisible = False
        Me.GridEXTopStyles.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTopStyles.Name = "GridEXTopStyles"
        Me.GridEXTopStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.SandyBrown
        Me.GridEXTopStyles.Size = New System.Drawing.Size(296, 131)
        Me.GridEXTopStyles.TabIndex = 4
        Me.GridEXTopStyles.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'GridEXStatus
        '
        Me.GridEXStatus.AllowCardSizing = False
        Me.GridEXStatus.AllowColumnDrag = False
        Me.GridEXStatus.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXStatus.BackColor = System.Drawing.Color.Maroon
        Me.GridEXStatus.BackgroundImageDrawMode = Janus.Windows.GridEX.BackgroundImageDrawMode.[Default]
        Me.GridEXStatus.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.GridEXStatus.ColumnAutoResize = True
        Me.GridEXStatus.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GridEXStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridEXStatus.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXStatus.ExternalImageList = Me.ImageListChart
        Me.GridEXStatus.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.GridEXStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEXStatus.GridLines = Janus.Windows.GridEX.GridLines.None
        Me.GridEXStatus.GroupByBoxVisible = False
        Me.GridEXStatus.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXStatus.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEXStatus.HeaderFormatStyle.BackColorGradient = System.Drawing.Color.Blue
        Me.GridEXStatus.HeaderFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridEXStatus.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.[True]
        Me.GridEXStatus.HeaderFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.GridEXStatus.Location = New System.Drawing.Point(0, 0)
        Me.GridEXStatus.Name = "GridEXStatus"
        Me.GridEXStatus.RowFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GridEXStatus.Size = New System.Drawing.Size(275, 232)
        Me.GridEXStatus.TabIndex = 6
        Me.GridEXStatus.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXStatus.TotalRow = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXStatus.Visible = False
        '
        'ImageListChart
        '
        Me.ImageListChart.ImageStream = CType(resources.GetObject("ImageListChart.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListChart.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListChart.Images.SetKeyName(0, "chart16.ico")
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelChart.Id = New System.Guid("ba91f2b1-4340-4df3-ab11-c691854e665d")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelChart)
        Me.uiPanelRight.Id = New System.Guid("3738c6e3-34a6-4e98-9586-007bf8504269")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelRight)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("ba91f2b1-4340-4df3-ab11-c691854e665d"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(281, 514), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("3738c6e3-34a6-4e98-9586-007bf8504269"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(393, 514), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("ba91f2b1-4340-4df3-ab11-c691854e665d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("3738c6e3-34a6-4e98-9586-007bf8504269"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelChart
        '
        Me.uiPanelChart.ActiveCaptionFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.uiPanelChart.ActiveCaptionFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.uiPanelChart.CaptionFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.uiPanelChart.CaptionFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.uiPanelChart.CaptionFormatStyle.FontBold = Janus.Windows.UI.TriState.[True]
        Me.uiPanelChart.CaptionFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.uiPanelChart.CaptionHeight = 32
        Me.uiPanelChart.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.VS2005
        Me.uiPanelChart.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelChart.Image = CType(resources.GetObject("uiPanelChart.Image"), System.Drawing.Image)
        Me.uiPanelChart.InnerContainer = Me.uiPanelChartContainer
        Me.uiPanelChart.InnerContainerFormatStyle.BackColor = System.Drawing.Color.Maroon
        Me.uiPanelChart.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uiPanelChart.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.uiPanelChart.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelChart.Name = "uiPanelChart"
        Me.uiPanelChart.Size = New System.Drawing.Size(281, 514)
        Me.uiPanelChart.TabIndex = 4
        Me.uiPanelChart.Text = "Charting"
        '
        'uiPanelChartContainer
        '
        Me.uiPanelChartContainer.Controls.Add(Me.Chart2)
        Me.uiPanelChartContainer.Controls.Add(Me.GridEXStatus)
        Me.uiPanelChartContainer.Location = New System.Drawing.Point(1, 32)
        Me.uiPanelChartContainer.Name = "uiPanelChartContainer"
        Me.uiPanelChartContainer.Size = New System.Drawing.Size(275, 481)
        Me.uiPanelChartContainer.TabIndex = 0
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Maroon
        Me.Chart2.BackGradientEndColor = System.Drawing.Color.Black
        Me.Chart2.BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
        Me.Chart2.BorderLineColor = System.Drawing.Color.Maroon
        Me.Chart2.BorderLineWidth = 0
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
        ChartArea1.InnerPlotPosition.Height = 95
        ChartArea1.InnerPlotPosition.Width = 95.29023!
        ChartArea1.InnerPlotPosition.X = 2.2998!
        ChartArea1.InnerPlotPosition.Y = 2.49057!
        ChartArea1.Name = "Default"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 95
        ChartArea1.Position.Width = 95
        ChartArea1.Position.X = 3
        ChartArea1.Position.Y = 1
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Me.Chart2.ChartData = ""
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart2.Legend.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Chart2.Legend.BorderColor = System.Drawing.Color.Black
        Me.Chart2.Legend.Enabled = False
        Me.Chart2.Legend.FontColor = System.Drawing.Color.White
        Me.Chart2.Legend.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Chart2.Legend.ShadowOffset = 2
        Me.Chart2.Location = New System.Drawing.Point(0, 232)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = Dundas.Charting.WinControl.ChartColorPalette.None
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series1.ChartType = "Pie"
        Series1.Color = System.Drawing.Color.BlueViolet
        Series1.CustomAttributes = "LabelStyle=Inside"
        Series1.Name = "Series1"
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Size = New System.Drawing.Size(275, 249)
        Me.Chart2.TabIndex = 7
        Me.Chart2.Title = "TOTAL UNITS:100"
        Me.Chart2.TitleFontColor = System.Drawing.Color.White
        Me.Chart2.Visible = False
        '
        'uiPanelRight
        '
        Me.uiPanelRight.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelRight.InnerContainer = Me.uiPanelRightContainer
        Me.uiPanelRight.Location = New System.Drawing.Point(284, 3)
        Me.uiPanelRight.Name = "uiPanelRight"
        Me.uiPanelRight.Size = New System.Drawing.Size(393, 514)
        Me.uiPanelRight.TabIndex = 4
        Me.uiPanelRight.Text = "Right"
        '
        'uiPanelRightContainer
        '
        Me.uiPanelRightContainer.Controls.Add(Me.UiTabControl)
        Me.uiPanelRightContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelRightContainer.Name = "uiPanelRightContainer"
        Me.uiPanelRightContainer.Size = New System.Drawing.Size(391, 512)
        Me.uiPanelRightContainer.TabIndex = 0
        '
        'UiTabControl
        '
        Me.UiTabControl.Controls.Add(Me.UiTabPageSummary)
        Me.UiTabControl.Controls.Add(Me.UiTabPageDay)
        Me.UiTabControl.Controls.Add(Me.UiTabPageCustomer)
        Me.UiTabControl.Controls.Add(Me.UiTabPageDetail)
        Me.UiTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabControl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabControl.ForeColor = System.Drawing.Color.White
        Me.UiTabControl.Location = New System.Drawing.Point(0, 0)
        Me.UiTabControl.Name = "UiTabControl"
        Me.UiTabControl.Size = New System.Drawing.Size(391, 512)
        Me.UiTabControl.TabDisplay = Janus.Windows.UI.Tab.TabDisplay.ImageAndText
        Me.UiTabControl.TabIndex = 1
        Me.UiTabControl.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageSummary, Me.UiTabPageDay, Me.UiTabPageCustomer, Me.UiTabPageDetail})
        Me.UiTabControl.TabsStateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.ForeColor = System.Drawing.Color.IndianRed
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiTabControl.TabsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.Snow
        Me.UiTabControl.TabsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.UiTabControl.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Top
        Me.UiTabControl.TabStripFormatStyle.BackColor = System.Drawing.Color.DarkRed
        Me.UiTabControl.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.DarkRed
        Me.UiTabControl.UseThemes = False
        Me.UiTabControl.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VS2005
        '
        'UiTabPageSummary
        '
        Me.UiTabPageSummary.AutoScroll = True
        Me.UiTabPageSummary.Controls.Add(Me.ExplorerBar1)
        Me.UiTabPageSummary.Controls.Add(Me.GroupBox3)
        Me.UiTabPageSummary.Controls.Add(Me.GroupBox2)
        Me.UiTabPageSummary.Controls.Add(Me.GroupBox1)
        Me.UiTabPageSummary.Controls.Add(Me.mcmbMonth)
        Me.UiTabPageSummary.Controls.Add(Me.mcmbYear)
        Me.UiTabPageSummary.Controls.Add(Me.btnRecalc)
        Me.UiTabPageSummary.Controls.Add(Me.LabelYear)
        Me.UiTabPageSummary.Controls.Add(Me.lblMonth)
        Me.UiTabPageSummary.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageSummary.Name = "UiTabPageSummary"
        Me.UiTabPageSummary.PanelFormatStyle.BackColor = System.Drawing.Color.Snow
        Me.UiTabPageSummary.Size = New System.Drawing.Size(366, 510)
        Me.UiTabPageSummary.TabIndex = 0
        Me.UiTabPageSummary.Tag = "Summary"
        Me.UiTabPageSummary.Text = "Summary"
        '
        'ExplorerBar1
        '
        Me.ExplorerBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExplorerBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ExplorerBar1.BorderStyle = Janus.Windows.ExplorerBar.BorderStyle.FixedSingle
        Me.ExplorerBar1.Controls.Add(Me.grpTopTenSlsm)
        Me.ExplorerBar1.Controls.Add(Me.GroupTopTenCustomer)
        Me.ExplorerBar1.Controls.Add(Me.GroupTopTenStyles)
        Me.ExplorerBar1.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.ExplorerBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExplorerBar1.ForeColor = System.Drawing.Color.DarkRed
        ExplorerBarGroup1.Container = True
        ExplorerBarGroup1.ContainerControl = Me.grpTopTenSlsm
        ExplorerBarGroup1.ContainerHeight = 132
        ExplorerBarGroup1.Enabled = False
        ExplorerBarGroup1.Expanded = False
        ExplorerBarGroup1.Image = CType(resources.GetObject("ExplorerBarGroup1.Image"), System.Drawing.Image)
        ExplorerBarGroup1.Key = "Group1"
        ExplorerBarGroup1.Text = "Top Contractors"
        ExplorerBarGroup2.Container = True
        ExplorerBarGroup2.ContainerControl = Me.GroupTopTenCustomer
        ExplorerBarGroup2.ContainerHeight = 132
        ExplorerBarGroup2.Enabled = False
        ExplorerBarGroup2.Expanded = False
        ExplorerBarGroup2.Image = CType(resources.GetObject("ExplorerBarGroup2.Image"), System.Drawing.Image)
        ExplorerBarGroup2.Key = "Group2"
        ExplorerBarGroup2.Text = "Top Customers"
        ExplorerBarGroup3.Container = True
        ExplorerBarGroup3.ContainerControl = Me.GroupTopTenStyles
        ExplorerBarGroup3.ContainerHeight = 132
        ExplorerBarGroup3.Enabled = False
        ExplorerBarGroup3.Expanded = False
        ExplorerBarGroup3.Image = CType(resources.GetObject("ExplorerBarGroup3.Image"), System.Drawing.Image)
        ExplorerBarGroup3.Key = "Group3"
        ExplorerBarGroup3.Text = "Top Products"
        Me.ExplorerBar1.Groups.AddRange(New Janus.Windows.ExplorerBar.ExplorerBarGroup() {ExplorerBarGroup1, ExplorerBarGroup2, ExplorerBarGroup3})
        Me.ExplorerBar1.GroupSeparation = 20
        Me.ExplorerBar1.GroupsFormatStyle.BackColor = System.Drawing.Color.White
        Me.ExplorerBar1.GroupsFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ExplorerBar1.HeaderRoundedCorners = Janus.Windows.ExplorerBar.HeaderRoundCorners.Top
        Me.ExplorerBar1.ItemsFormatStyle.Blend = 0.55!
        Me.ExplorerBar1.Location = New System.Drawing.Point(128, 32)
        Me.ExplorerBar1.Name = "ExplorerBar1"
        Me.ExplorerBar1.ScrollBarStyle.ButtonAppearance = Janus.Windows.ExplorerBar.ScrollBarAppearance.Flat
        Me.ExplorerBar1.ScrollBarStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ExplorerBar1.Size = New System.Drawing.Size(231, 432)
        Me.ExplorerBar1.TabIndex = 42
        Me.ExplorerBar1.Text = "Top Customers"
        Me.ExplorerBar1.ThemedAreas = Janus.Windows.ExplorerBar.ThemedArea.None
        Me.ExplorerBar1.TopMargin = 20
        Me.ExplorerBar1.VisualStyle = Janus.Windows.ExplorerBar.VisualStyle.CustomCornersLightBorder
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.ckbox_returns)
        Me.GroupBox3.Controls.Add(Me.ckbox_cancel)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(104, 56)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.TabStop = False
        '
        'ckbox_returns
        '
        Me.ckbox_returns.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ckbox_returns.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbox_returns.ForeColor = System.Drawing.Color.DarkRed
        Me.ckbox_returns.Location = New System.Drawing.Point(6, 32)
        Me.ckbox_returns.Name = "ckbox_returns"
        Me.ckbox_returns.Size = New System.Drawing.Size(91, 16)
        Me.ckbox_returns.TabIndex = 1
        Me.ckbox_returns.Text = "Returns"
        '
        'ckbox_cancel
        '
        Me.ckbox_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ckbox_cancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbox_cancel.ForeColor = System.Drawing.Color.DarkRed
        Me.ckbox_cancel.Location = New System.Drawing.Point(6, 8)
        Me.ckbox_cancel.Name = "ckbox_cancel"
        Me.ckbox_cancel.Size = New System.Drawing.Size(91, 24)
        Me.ckbox_cancel.TabIndex = 0
        Me.ckbox_cancel.Text = "Contractors"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(104, 112)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Checked = True
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton4.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Completion Date"
        '
        'RadioButton3
        '
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton3.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "For Date"
        '
        'RadioButton2
        '
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton2.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Cut Date"
        '
        'RadioButton1
        '
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton1.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Entry Date"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbtnDollars)
        Me.GroupBox1.Controls.Add(Me.rbtnUnits)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(104, 56)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        '
        'rbtnDollars
        '
        Me.rbtnDollars.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnDollars.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnDollars.ForeColor = System.Drawing.Color.DarkRed
        Me.rbtnDollars.Location = New System.Drawing.Point(8, 32)
        Me.rbtnDollars.Name = "rbtnDollars"
        Me.rbtnDollars.Size = New System.Drawing.Size(80, 16)
        Me.rbtnDollars.TabIndex = 1
        Me.rbtnDollars.Text = "Cost"
        '
        'rbtnUnits
        '
        Me.rbtnUnits.Checked = True
        Me.rbtnUnits.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnUnits.ForeColor = System.Drawing.Color.DarkRed
        Me.rbtnUnits.Location = New System.Drawing.Point(8, 16)
        Me.rbtnUnits.Name = "rbtnUnits"
        Me.rbtnUnits.Size = New System.Drawing.Size(72, 16)
        Me.rbtnUnits.TabIndex = 0
        Me.rbtnUnits.TabStop = True
        Me.rbtnUnits.Text = "Units"
        '
        'mcmbMonth
        '
        Me.mcmbMonth.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.mcmbMonth.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.mcmbMonth.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.mcmbMonth.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
        Me.mcmbMonth.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.mcmbMonth.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed
        Me.mcmbMonth.ControlStyle.HoverBaseColor = System.Drawing.Color.Maroon
        Me.mcmbMonth.ControlStyle.WindowTextColor = System.Drawing.Color.DarkRed
        Me.mcmbMonth.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.mcmbMonth.DesignTimeLayout = GridEXLayout1
        Me.mcmbMonth.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.mcmbMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mcmbMonth.Location = New System.Drawing.Point(64, 112)
        Me.mcmbMonth.Name = "mcmbMonth"
        Me.mcmbMonth.SelectedIndex = -1
        Me.mcmbMonth.SelectedItem = Nothing
        Me.mcmbMonth.Size = New System.Drawing.Size(56, 20)
        Me.mcmbMonth.TabIndex = 38
        Me.mcmbMonth.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.mcmbMonth.Value = Nothing
        '
        'mcmbYear
        '
        Me.mcmbYear.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.mcmbYear.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.mcmbYear.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.mcmbYear.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
        Me.mcmbYear.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.mcmbYear.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed
        Me.mcmbYear.ControlStyle.HoverBaseColor = System.Drawing.Color.Maroon
        Me.mcmbYear.ControlStyle.WindowTextColor = System.Drawing.Color.DarkRed
        Me.mcmbYear.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        GridEXLayout2.LayoutString = resources.GetString("GridEXLayout2.LayoutString")
        Me.mcmbYear.DesignTimeLayout = GridEXLayout2
        Me.mcmbYear.DisplayMember = "YEAR"
        Me.mcmbYear.Enabled = False
        Me.mcmbYear.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.mcmbYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mcmbYear.Location = New System.Drawing.Point(64, 80)
        Me.mcmbYear.Name = "mcmbYear"
        Me.mcmbYear.SelectedIndex = -1
        Me.mcmbYear.SelectedItem = Nothing
        Me.mcmbYear.Size = New System.Drawing.Size(56, 20)
        Me.mcmbYear.TabIndex = 37
        Me.mcmbYear.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.mcmbYear.Value = Nothing
        Me.mcmbYear.ValueMember = "YEAR"
        '
        'btnRecalc
        '
        Me.btnRecalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnRecalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecalc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecalc.ForeColor = System.Drawing.Color.DarkRed
        Me.btnRecalc.Image = CType(resources.GetObject("btnRecalc.Image"), System.Drawing.Image)
        Me.btnRecalc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRecalc.Location = New System.Drawing.Point(16, 32)
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Size = New System.Drawing.Size(104, 36)
        Me.btnRecalc.TabIndex = 36
        Me.btnRecalc.Text = "  View"
        Me.btnRecalc.UseVisualStyleBackColor = False
        '
        'LabelYear
        '
        Me.LabelYear.BackColor = System.Drawing.Color.Transparent
        Me.LabelYear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYear.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelYear.Location = New System.Drawing.Point(16, 80)
        Me.LabelYear.Name = "LabelYear"
        Me.LabelYear.Size = New System.Drawing.Size(48, 16)
        Me.LabelYear.TabIndex = 35
        Me.LabelYear.Text = "Year"
        '
        'lblMonth
        '
        Me.lblMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblMonth.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth.ForeColor = System.Drawing.Color.DarkRed
        Me.lblMonth.Location = New System.Drawing.Point(16, 112)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(48, 16)
        Me.lblMonth.TabIndex = 34
        Me.lblMonth.Text = "Month"
        '
        'UiTabPageDay
        '
        Me.UiTabPageDay.Controls.Add(Me.ScheduleDay)
        Me.UiTabPageDay.Controls.Add(Me.GridEXYear)
        Me.UiTabPageDay.Enabled = False
        Me.UiTabPageDay.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageDay.Name = "UiTabPageDay"
        Me.UiTabPageDay.Size = New System.Drawing.Size(366, 510)
        Me.UiTabPageDay.StateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiTabPageDay.TabIndex = 1
        Me.UiTabPageDay.Tag = "Calendar"
        Me.UiTabPageDay.Text = "Calendar"
        Me.UiTabPageDay.Visible = False
        '
        'ScheduleDay
        '
        Me.ScheduleDay.AllDayAreaBackgroundStyle.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ScheduleDay.AllowEdit = False
        Me.ScheduleDay.AppointmentsFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ScheduleDay.AppointmentsFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.ScheduleDay.BorderStyle = Janus.Windows.Schedule.BorderStyle.Flat
        Me.ScheduleDay.ClockStyle = Janus.Windows.Schedule.ClockStyle.Pie
        Me.ScheduleDay.Date = New Date(2002, 12, 22, 0, 0, 0, 0)
        Me.ScheduleDay.DayFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleDay.DayNavigationButtons = True
        Me.ScheduleDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScheduleDay.FirstVisibleTime = System.TimeSpan.Parse("00:00:00")
        Me.ScheduleDay.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.ScheduleDay.GridLineColor = System.Drawing.Color.DarkRed
        Me.ScheduleDay.HeaderAppearance = Janus.Windows.Schedule.Appearance.Normal
        Me.ScheduleDay.HeadersFormatStyle.Alpha = 100
        Me.ScheduleDay.HeadersFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ScheduleDay.HeadersFormatStyle.FontBold = Janus.Windows.Schedule.TriState.[True]
        Me.ScheduleDay.HeadersFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.ScheduleDay.HeadersFormatStyle.ForeColorAlphaMode = Janus.Windows.Schedule.AlphaMode.Unchanged
        Me.ScheduleDay.HourBackgroundStyle.BackColor = System.Drawing.Color.MistyRose
        Me.ScheduleDay.Location = New System.Drawing.Point(0, 0)
        Me.ScheduleDay.MonthDaysFormatStyle.Alpha = 100
        Me.ScheduleDay.MonthDaysFormatStyle.BackColor = System.Drawing.Color.White
        Me.ScheduleDay.MonthDaysFormatStyle.BackColorGradient = System.Drawing.Color.Snow
        Me.ScheduleDay.MonthDaysFormatStyle.BackgroundGradientMode = Janus.Windows.Schedule.BackgroundGradientMode.VerticalCenter
        Me.ScheduleDay.MonthDaysFormatStyle.ForeColor = System.Drawing.Color.Maroon
        Me.ScheduleDay.MonthFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleDay.Name = "ScheduleDay"
        Me.ScheduleDay.ScrollBarStyle.ButtonAppearance = Janus.Windows.Schedule.Appearance.Normal
        Me.ScheduleDay.ScrollBarStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.ScheduleDay.ShowOwnerList = False
        Me.ScheduleDay.ShowOwnersHeader = False
        Me.ScheduleDay.Size = New System.Drawing.Size(366, 470)
        Me.ScheduleDay.TabIndex = 4
        Me.ScheduleDay.ThemedAreas = CType((((Janus.Windows.Schedule.ThemedArea.None Or Janus.Windows.Schedule.ThemedArea.DayNavigator) _
                        Or Janus.Windows.Schedule.ThemedArea.MonthNavigator) _
                        Or Janus.Windows.Schedule.ThemedArea.YearNavigator), Janus.Windows.Schedule.ThemedArea)
        Me.ScheduleDay.View = Janus.Windows.Schedule.ScheduleView.Day
        Me.ScheduleDay.WeekDaysBackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ScheduleDay.WeekFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleDay.WorkingHourBackgroundStyle.BackColor = System.Drawing.Color.Snow
        '
        'GridEXYear
        '
        Me.GridEXYear.AllowCardSizing = False
        Me.GridEXYear.AllowColumnDrag = False
        Me.GridEXYear.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXYear.AutomaticSort = False
        Me.GridEXYear.Cursor = System.Windows.Forms.Cursors.Default
        GridEXLayout3.LayoutString = resources.GetString("GridEXLayout3.LayoutString")
        Me.GridEXYear.DesignTimeLayout = GridEXLayout3
        Me.GridEXYear.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridEXYear.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXYear.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.GridEXYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXYear.GroupByBoxVisible = False
        Me.GridEXYear.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXYear.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEXYear.HeaderFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.GridEXYear.Location = New System.Drawing.Point(0, 470)
        Me.GridEXYear.Name = "GridEXYear"
        Me.GridEXYear.PreviewRowFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.GridEXYear.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXYear.ScrollBars = Janus.Windows.GridEX.ScrollBars.None
        Me.GridEXYear.Size = New System.Drawing.Size(366, 40)
        Me.GridEXYear.TabIndex = 3
        Me.GridEXYear.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'UiTabPageCustomer
        '
        Me.UiTabPageCustomer.Controls.Add(Me.GridEXCustomers)
        Me.UiTabPageCustomer.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageCustomer.Name = "UiTabPageCustomer"
        Me.UiTabPageCustomer.Size = New System.Drawing.Size(366, 475)
        Me.UiTabPageCustomer.TabIndex = 2
        Me.UiTabPageCustomer.Tag = "Orders"
        Me.UiTabPageCustomer.Text = "WIP"
        Me.UiTabPageCustomer.Visible = False
        '
        'GridEXCustomers
        '
        Me.GridEXCustomers.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXCustomers.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXCustomers.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXCustomers.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.GridEXCustomers.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.GridEXCustomers.Location = New System.Drawing.Point(0, 0)
        Me.GridEXCustomers.Name = "GridEXCustomers"
        Me.GridEXCustomers.Size = New System.Drawing.Size(366, 475)
        Me.GridEXCustomers.TabIndex = 1
        Me.GridEXCustomers.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'UiTabPageDetail
        '
        Me.UiTabPageDetail.Controls.Add(Me.GridEXOrders)
        Me.UiTabPageDetail.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageDetail.Name = "UiTabPageDetail"
        Me.UiTabPageDetail.Size = New System.Drawing.Size(447, 475)
        Me.UiTabPageDetail.TabIndex = 3
        Me.UiTabPageDetail.Tag = "Detail"
        Me.UiTabPageDetail.Text = "Detail"
        Me.UiTabPageDetail.Visible = False
        '
        'GridEXOrders
        '
        Me.GridEXOrders.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXOrders.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXOrders.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXOrders.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.GridEXOrders.Hierarchical = True
        Me.GridEXOrders.Location = New System.Drawing.Point(0, 0)
        Me.GridEXOrders.Name = "GridEXOrders"
        Me.GridEXOrders.Size = New System.Drawing.Size(447, 475)
        Me.GridEXOrders.TabIndex = 2
        Me.GridEXOrders.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'UCTodayWIP
        '
        Me.Controls.Add(Me.uiPanelRight)
        Me.Controls.Add(Me.uiPanelChart)
        Me.Name = "UCTodayWIP"
        Me.Size = New System.Drawing.Size(680, 520)
        Me.grpTopTenSlsm.ResumeLayout(False)
        CType(Me.GridEXTopSlsm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTopTenCustomer.ResumeLayout(False)
        CType(Me.GridEXTopCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTopTenStyles.ResumeLayout(False)
        CType(Me.GridEXTopStyles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelChart.ResumeLayout(False)
        Me.uiPanelChartContainer.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelRight.ResumeLayout(False)
        Me.uiPanelRightContainer.ResumeLayout(False)
        CType(Me.UiTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabControl.ResumeLayout(False)
        Me.UiTabPageSummary.ResumeLayout(False)
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExplorerBar1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.UiTabPageDay.ResumeLayout(False)
        CType(Me.ScheduleDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageCustomer.ResumeLayout(False)
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageDetail.ResumeLayout(False)
        CType(Me.GridEXOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
