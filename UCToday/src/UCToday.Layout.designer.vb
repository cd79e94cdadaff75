Partial Class UCToday
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCToday))
        Dim ExplorerBarGroup1 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup
        Dim ExplorerBarGroup2 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup
        Dim ExplorerBarGroup3 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup
        Dim ExplorerBarGroup4 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.grpTopTenSlsm = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl
        Me.GridEXTopSlsm = New Janus.Windows.GridEX.GridEX
        Me.GroupTopTenCustomer = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl
        Me.GridEXTopCustomer = New Janus.Windows.GridEX.GridEX
        Me.GroupTopTenStyles = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl
        Me.GridEXTopStyles = New Janus.Windows.GridEX.GridEX
        Me.ExplorerBarContainerControl1 = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelChart = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelChartContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.Chart2 = New Dundas.Charting.WinControl.Chart
        Me.GridEXStatus = New Janus.Windows.GridEX.GridEX
        Me.StatusBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AMSDataSet = New Global.UCToday.AMSDataSet
        Me.ImageListChart = New System.Windows.Forms.ImageList(Me.components)
        Me.uiPanelRight = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelRightContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabControl = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPageSummary = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox
        Me.rdbtn_INV_CxDate = New System.Windows.Forms.RadioButton
        Me.rdbtn_INV_DateINV = New System.Windows.Forms.RadioButton
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.rbtnUnits = New System.Windows.Forms.RadioButton
        Me.rbtnDollars = New System.Windows.Forms.RadioButton
        Me.UiButton_ViewChart = New Janus.Windows.EditControls.UIButton
        Me.UiGroupBox_ToCancel = New Janus.Windows.EditControls.UIGroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbFromCancelDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.cmbToCancelDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.ExplorerBar1 = New Janus.Windows.ExplorerBar.ExplorerBar
        Me.UiTabPageDay = New Janus.Windows.UI.Tab.UITabPage
        Me.ScheduleDay = New Janus.Windows.Schedule.Schedule
        Me.GridEXYear = New Janus.Windows.GridEX.GridEX
        Me.UiTabPageCustomer = New Janus.Windows.UI.Tab.UITabPage
        Me.GridEXCustomers = New Janus.Windows.GridEX.GridEX
        Me.OrdersBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.UiTabPageDetail = New Janus.Windows.UI.Tab.UITabPage
        Me.GridEXOrders = New Janus.Windows.GridEX.GridEX
        Me.UiProgressBar1 = New Janus.Windows.EditControls.UIProgressBar
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorkerStatusClick = New System.ComponentModel.BackgroundWorker
        Me.GridEXPrintDocument1 = New Janus.Windows.GridEX.GridEXPrintDocument
        Me.SchedulePrintDocument1 = New Janus.Windows.Schedule.SchedulePrintDocument
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.ContextMenuChart = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandPrintChartGrid1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintChartGrid")
        Me.ContextMenuCalendar = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandPrintCalendar1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintCalendar")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandSelectPrinterCalendar1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSelectPrinterCalendar")
        Me.UiContextMenuOrders = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandPrintOrders1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintOrders")
        Me.UiContextMenuDetails = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandPrintDetail1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintDetail")
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandPrintCalendar = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintCalendar")
        Me.CommandSelectPrinterCalendar = New Janus.Windows.UI.CommandBars.UICommand("CommandSelectPrinterCalendar")
        Me.CommandPrintChartGrid = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintChartGrid")
        Me.CommandPrintOrders = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintOrders")
        Me.CommandPrintDetail = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintDetail")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.GetTodayCustomersTableAdapter = New Global.UCToday.AMSDataSetTableAdapters.GetTodayCustomersTableAdapter
        Me.OrdersBGW = New System.ComponentModel.BackgroundWorker
        Me.GetTodayTableAdapter = New Global.UCToday.AMSDataSetTableAdapters.GetTodayTableAdapter
        Me.grpTopTenSlsm.SuspendLayout()
        CType(Me.GridEXTopSlsm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTopTenCustomer.SuspendLayout()
        CType(Me.GridEXTopCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTopTenStyles.SuspendLayout()
        CType(Me.GridEXTopStyles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelChart.SuspendLayout()
        Me.uiPanelChartContainer.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelRight.SuspendLayout()
        Me.uiPanelRightContainer.SuspendLayout()
        CType(Me.UiTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabControl.SuspendLayout()
        Me.UiTabPageSummary.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox_ToCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox_ToCancel.SuspendLayout()
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExplorerBar1.SuspendLayout()
        Me.UiTabPageDay.SuspendLayout()
        CType(Me.ScheduleDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageCustomer.SuspendLayout()
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageDetail.SuspendLayout()
        CType(Me.GridEXOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContextMenuChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContextMenuCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTopTenSlsm
        '
        Me.grpTopTenSlsm.Controls.Add(Me.GridEXTopSlsm)
        Me.grpTopTenSlsm.Enabled = False
        Me.grpTopTenSlsm.Location = New System.Drawing.Point(8, 38)
        Me.grpTopTenSlsm.Name = "grpTopTenSlsm"
        Me.grpTopTenSlsm.Size = New System.Drawing.Size(240, 131)
        Me.grpTopTenSlsm.TabIndex = 1
        '
        'GridEXTopSlsm
        '
        Me.GridEXTopSlsm.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXTopSlsm.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXTopSlsm.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXTopSlsm.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEXTopSlsm.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopSlsm.ControlStyle.ScrollBarColor = System.Drawing.Color.AliceBlue
        Me.GridEXTopSlsm.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEXTopSlsm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTopSlsm.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopSlsm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXTopSlsm.GridLineColor = System.Drawing.Color.DarkOrange
        Me.GridEXTopSlsm.GridLines = Janus.Windows.GridEX.GridLines.Both
        Me.GridEXTopSlsm.GridLineStyle = Janus.Windows.GridEX.GridLineStyle.Dotted
        Me.GridEXTopSlsm.GroupByBoxVisible = False
        Me.GridEXTopSlsm.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTopSlsm.Name = "GridEXTopSlsm"
        Me.GridEXTopSlsm.SelectedFormatStyle.BackColor = System.Drawing.Color.SandyBrown
        Me.GridEXTopSlsm.Size = New System.Drawing.Size(240, 131)
        Me.GridEXTopSlsm.TabIndex = 3
        Me.GridEXTopSlsm.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXTopSlsm.Visible = False
        '
        'GroupTopTenCustomer
        '
        Me.GroupTopTenCustomer.Controls.Add(Me.GridEXTopCustomer)
        Me.GroupTopTenCustomer.Enabled = False
        Me.GroupTopTenCustomer.Location = New System.Drawing.Point(1, 8)
        Me.GroupTopTenCustomer.Name = "GroupTopTenCustomer"
        Me.GroupTopTenCustomer.Size = New System.Drawing.Size(0, 0)
        Me.GroupTopTenCustomer.TabIndex = 2
        '
        'GridEXTopCustomer
        '
        Me.GridEXTopCustomer.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXTopCustomer.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXTopCustomer.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXTopCustomer.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEXTopCustomer.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopCustomer.ControlStyle.ScrollBarColor = System.Drawing.Color.AliceBlue
        Me.GridEXTopCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTopCustomer.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopCustomer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXTopCustomer.FrozenColumns = 1
        Me.GridEXTopCustomer.GridLineColor = System.Drawing.Color.DarkOrange
        Me.GridEXTopCustomer.GridLines = Janus.Windows.GridEX.GridLines.Both
        Me.GridEXTopCustomer.GroupByBoxVisible = False
        Me.GridEXTopCustomer.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTopCustomer.Name = "GridEXTopCustomer"
        Me.GridEXTopCustomer.SelectedFormatStyle.BackColor = System.Drawing.Color.SandyBrown
        Me.GridEXTopCustomer.Size = New System.Drawing.Size(0, 0)
        Me.GridEXTopCustomer.TabIndex = 4
        Me.GridEXTopCustomer.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXTopCustomer.Visible = False
        '
        'GroupTopTenStyles
        '
        Me.GroupTopTenStyles.Controls.Add(Me.GridEXTopStyles)
        Me.GroupTopTenStyles.Enabled = False
        Me.GroupTopTenStyles.Location = New System.Drawing.Point(1, 8)
        Me.GroupTopTenStyles.Name = "GroupTopTenStyles"
        Me.GroupTopTenStyles.Size = New System.Drawing.Size(0, 0)
        Me.GroupTopTenStyles.TabIndex = 3
        '
        'GridEXTopStyles
        '
        Me.GridEXTopStyles.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXTopStyles.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXTopStyles.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXTopStyles.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEXTopStyles.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopStyles.ControlStyle.ScrollBarColor = System.Drawing.Color.AliceBlue
        Me.GridEXTopStyles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTopStyles.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopStyles.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXTopStyles.FrozenColumns = 1
        Me.GridEXTopStyles.GridLineColor = System.Drawing.Color.DarkOrange
        Me.GridEXTopStyles.GridLines = Janus.Windows.GridEX.GridLines.Both
        Me.GridEXTopStyles.GroupByBoxVisible = False
        Me.GridEXTopStyles.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTopStyles.Name = "GridEXTopStyles"
        Me.GridEXTopStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.SandyBrown
        Me.GridEXTopStyles.Size = New System.Drawing.Size(0, 0)
        Me.GridEXTopStyles.TabIndex = 4
        Me.GridEXTopStyles.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXTopStyles.Visible = False
        '
        'ExplorerBarContainerControl1
        '
        Me.ExplorerBarContainerControl1.Location = New System.Drawing.Point(8, 151)
        Me.ExplorerBarContainerControl1.Name = "ExplorerBarContainerControl1"
        Me.ExplorerBarContainerControl1.Size = New System.Drawing.Size(240, 204)
        Me.ExplorerBarContainerControl1.TabIndex = 5
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorAutoHideStrip = System.Drawing.Color.MediumBlue
        Me.UiPanelManager1.BackColorSplitter = System.Drawing.Color.DarkBlue
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.DefaultPanelSettings.AutoHideTabDisplay = Janus.Windows.UI.Dock.TabDisplayMode.Icon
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
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("cffbc8c2-fae3-4aa8-9d2d-2055752b07a0"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(292, 506), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0b6ce737-8a68-4fc3-b773-8b42f7e0a00c"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(453, 506), True)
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
        Me.uiPanelChart.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.VS2003
        Me.uiPanelChart.CaptionVisible = Janus.Windows.UI.InheritableBoolean.True
        Me.uiPanelChart.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelChart.ForeColor = System.Drawing.Color.MediumBlue
        Me.uiPanelChart.Image = CType(resources.GetObject("uiPanelChart.Image"), System.Drawing.Image)
        Me.uiPanelChart.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.VS2003
        Me.uiPanelChart.InnerContainer = Me.uiPanelChartContainer
        Me.uiPanelChart.InnerContainerFormatStyle.BackColor = System.Drawing.Color.Blue
        Me.uiPanelChart.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.Navy
        Me.uiPanelChart.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.uiPanelChart.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelChart.Name = "uiPanelChart"
        Me.uiPanelChart.Size = New System.Drawing.Size(292, 506)
        Me.uiPanelChart.TabIndex = 4
        Me.uiPanelChart.Text = "Charting"
        '
        'uiPanelChartContainer
        '
        Me.uiPanelChartContainer.Controls.Add(Me.Chart2)
        Me.uiPanelChartContainer.Controls.Add(Me.GridEXStatus)
        Me.uiPanelChartContainer.Location = New System.Drawing.Point(1, 32)
        Me.uiPanelChartContainer.Name = "uiPanelChartContainer"
        Me.uiPanelChartContainer.Size = New System.Drawing.Size(286, 473)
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
        Me.Chart2.Palette = Dundas.Charting.WinControl.ChartColorPalette.Pastel
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series1.ChartType = "Pie"
        Series1.Color = System.Drawing.Color.BlueViolet
        Series1.CustomAttributes = "LabelStyle=Inside"
        Series1.Name = "Series1"
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Size = New System.Drawing.Size(286, 273)
        Me.Chart2.TabIndex = 5
        Me.Chart2.Title = "TOTAL : $100.00"
        Me.Chart2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart2.TitleFontColor = System.Drawing.Color.White
        Me.Chart2.Visible = False
        '
        'GridEXStatus
        '
        Me.GridEXStatus.AllowCardSizing = False
        Me.GridEXStatus.AllowColumnDrag = False
        Me.GridEXStatus.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXStatus.AlternatingColors = True
        Me.GridEXStatus.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.GridEXStatus.BackColor = System.Drawing.Color.Blue
        Me.GridEXStatus.BackgroundImageDrawMode = Janus.Windows.GridEX.BackgroundImageDrawMode.Scaled
        Me.GridEXStatus.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.GridEXStatus.ColumnAutoResize = True
        Me.UiCommandManager1.SetContextMenu(Me.GridEXStatus, Me.ContextMenuChart)
        Me.GridEXStatus.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GridEXStatus.DataSource = Me.StatusBS
        GridEXLayout2.LayoutString = resources.GetString("GridEXStatus_DesignTimeLayout.LayoutString")
        Me.GridEXStatus.DesignTimeLayout = GridEXLayout2
        Me.GridEXStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridEXStatus.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXStatus.FocusCellFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.GridEXStatus.FocusCellFormatStyle.Blend = 0.75!
        Me.GridEXStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEXStatus.GridLines = Janus.Windows.GridEX.GridLines.Vertical
        Me.GridEXStatus.GroupByBoxVisible = False
        Me.GridEXStatus.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXStatus.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEXStatus.HeaderFormatStyle.BackColorGradient = System.Drawing.Color.Blue
        Me.GridEXStatus.HeaderFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridEXStatus.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEXStatus.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridEXStatus.ImageList = Me.ImageListChart
        Me.GridEXStatus.Location = New System.Drawing.Point(0, 0)
        Me.GridEXStatus.Name = "GridEXStatus"
        Me.GridEXStatus.RowFormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GridEXStatus.SelectedFormatStyle.Blend = 0.75!
        Me.GridEXStatus.SelectedFormatStyle.ForeColor = System.Drawing.Color.Empty
        Me.GridEXStatus.Size = New System.Drawing.Size(286, 200)
        Me.GridEXStatus.TabIndex = 4
        Me.GridEXStatus.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXStatus.Visible = False
        '
        'StatusBS
        '
        Me.StatusBS.DataMember = "GetToday"
        Me.StatusBS.DataSource = Me.AMSDataSet
        '
        'AMSDataSet
        '
        Me.AMSDataSet.DataSetName = "AMSDataSet"
        Me.AMSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImageListChart
        '
        Me.ImageListChart.ImageStream = CType(resources.GetObject("ImageListChart.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListChart.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListChart.Images.SetKeyName(0, "chart16.ico")
        '
        'uiPanelRight
        '
        Me.uiPanelRight.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelRight.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelRight.InnerContainer = Me.uiPanelRightContainer
        Me.uiPanelRight.Location = New System.Drawing.Point(295, 3)
        Me.uiPanelRight.Name = "uiPanelRight"
        Me.uiPanelRight.Size = New System.Drawing.Size(453, 506)
        Me.uiPanelRight.TabIndex = 4
        Me.uiPanelRight.Text = "FETCH"
        '
        'uiPanelRightContainer
        '
        Me.uiPanelRightContainer.Controls.Add(Me.UiTabControl)
        Me.uiPanelRightContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelRightContainer.Name = "uiPanelRightContainer"
        Me.uiPanelRightContainer.Size = New System.Drawing.Size(451, 504)
        Me.uiPanelRightContainer.TabIndex = 0
        '
        'UiTabControl
        '
        Me.UiTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabControl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabControl.ForeColor = System.Drawing.Color.White
        Me.UiTabControl.Location = New System.Drawing.Point(0, 0)
        Me.UiTabControl.Name = "UiTabControl"
        Me.UiTabControl.Size = New System.Drawing.Size(451, 504)
        Me.UiTabControl.TabDisplay = Janus.Windows.UI.Tab.TabDisplay.Text
        Me.UiTabControl.TabIndex = 0
        Me.UiTabControl.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageSummary, Me.UiTabPageDay, Me.UiTabPageCustomer, Me.UiTabPageDetail})
        Me.UiTabControl.TabsStateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.FormatStyle.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiTabControl.TabsStateStyles.HotFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiTabControl.TabsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UiTabControl.TabsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.UiTabControl.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Bottom
        Me.UiTabControl.TabStripFormatStyle.BackColor = System.Drawing.Color.MediumBlue
        Me.UiTabControl.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.MediumBlue
        Me.UiTabControl.UseThemes = False
        Me.UiTabControl.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VS2005
        '
        'UiTabPageSummary
        '
        Me.UiTabPageSummary.AutoScroll = True
        Me.UiTabPageSummary.Controls.Add(Me.UiGroupBox3)
        Me.UiTabPageSummary.Controls.Add(Me.UiGroupBox1)
        Me.UiTabPageSummary.Controls.Add(Me.UiButton_ViewChart)
        Me.UiTabPageSummary.Controls.Add(Me.UiGroupBox_ToCancel)
        Me.UiTabPageSummary.Controls.Add(Me.ExplorerBar1)
        Me.UiTabPageSummary.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageSummary.Name = "UiTabPageSummary"
        Me.UiTabPageSummary.PanelFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UiTabPageSummary.Size = New System.Drawing.Size(426, 502)
        Me.UiTabPageSummary.StateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTabPageSummary.StateStyles.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTabPageSummary.TabStop = True
        Me.UiTabPageSummary.Tag = "Summary"
        Me.UiTabPageSummary.Text = "Summary"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BorderColor = System.Drawing.Color.MediumBlue
        Me.UiGroupBox3.Controls.Add(Me.rdbtn_INV_CxDate)
        Me.UiGroupBox3.Controls.Add(Me.rdbtn_INV_DateINV)
        Me.UiGroupBox3.Enabled = False
        Me.UiGroupBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.UiGroupBox3.FormatStyle.BackColor = System.Drawing.Color.White
        Me.UiGroupBox3.Icon = CType(resources.GetObject("UiGroupBox3.Icon"), System.Drawing.Icon)
        Me.UiGroupBox3.Location = New System.Drawing.Point(8, 237)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(156, 66)
        Me.UiGroupBox3.TabIndex = 39
        Me.UiGroupBox3.Text = " View Shipped"
        Me.UiGroupBox3.UseThemes = False
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'rdbtn_INV_CxDate
        '
        Me.rdbtn_INV_CxDate.BackColor = System.Drawing.Color.Transparent
        Me.rdbtn_INV_CxDate.Checked = True
        Me.rdbtn_INV_CxDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbtn_INV_CxDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_INV_CxDate.ForeColor = System.Drawing.Color.MediumBlue
        Me.rdbtn_INV_CxDate.Location = New System.Drawing.Point(16, 20)
        Me.rdbtn_INV_CxDate.Name = "rdbtn_INV_CxDate"
        Me.rdbtn_INV_CxDate.Size = New System.Drawing.Size(112, 16)
        Me.rdbtn_INV_CxDate.TabIndex = 0
        Me.rdbtn_INV_CxDate.TabStop = True
        Me.rdbtn_INV_CxDate.Text = "by Cancel Date"
        Me.rdbtn_INV_CxDate.UseVisualStyleBackColor = False
        '
        'rdbtn_INV_DateINV
        '
        Me.rdbtn_INV_DateINV.BackColor = System.Drawing.Color.Transparent
        Me.rdbtn_INV_DateINV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbtn_INV_DateINV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbtn_INV_DateINV.ForeColor = System.Drawing.Color.MediumBlue
        Me.rdbtn_INV_DateINV.Location = New System.Drawing.Point(16, 40)
        Me.rdbtn_INV_DateINV.Name = "rdbtn_INV_DateINV"
        Me.rdbtn_INV_DateINV.Size = New System.Drawing.Size(112, 16)
        Me.rdbtn_INV_DateINV.TabIndex = 1
        Me.rdbtn_INV_DateINV.Text = "by Date Invoiced"
        Me.rdbtn_INV_DateINV.UseVisualStyleBackColor = False
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BorderColor = System.Drawing.Color.MediumBlue
        Me.UiGroupBox1.Controls.Add(Me.rbtnUnits)
        Me.UiGroupBox1.Controls.Add(Me.rbtnDollars)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.UiGroupBox1.FormatStyle.BackColor = System.Drawing.Color.White
        Me.UiGroupBox1.Icon = CType(resources.GetObject("UiGroupBox1.Icon"), System.Drawing.Icon)
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 162)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(156, 69)
        Me.UiGroupBox1.TabIndex = 37
        Me.UiGroupBox1.Text = " View Chart"
        Me.UiGroupBox1.UseThemes = False
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'rbtnUnits
        '
        Me.rbtnUnits.BackColor = System.Drawing.Color.Transparent
        Me.rbtnUnits.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnUnits.ForeColor = System.Drawing.Color.MediumBlue
        Me.rbtnUnits.Location = New System.Drawing.Point(16, 17)
        Me.rbtnUnits.Name = "rbtnUnits"
        Me.rbtnUnits.Size = New System.Drawing.Size(112, 24)
        Me.rbtnUnits.TabIndex = 0
        Me.rbtnUnits.Text = "In Units"
        Me.rbtnUnits.UseVisualStyleBackColor = False
        '
        'rbtnDollars
        '
        Me.rbtnDollars.BackColor = System.Drawing.Color.Transparent
        Me.rbtnDollars.Checked = True
        Me.rbtnDollars.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnDollars.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnDollars.ForeColor = System.Drawing.Color.MediumBlue
        Me.rbtnDollars.Location = New System.Drawing.Point(16, 43)
        Me.rbtnDollars.Name = "rbtnDollars"
        Me.rbtnDollars.Size = New System.Drawing.Size(112, 15)
        Me.rbtnDollars.TabIndex = 1
        Me.rbtnDollars.TabStop = True
        Me.rbtnDollars.Text = "In Dollars"
        Me.rbtnDollars.UseVisualStyleBackColor = False
        '
        'UiButton_ViewChart
        '
        Me.UiButton_ViewChart.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.CheckButton
        Me.UiButton_ViewChart.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.UiButton_ViewChart.Icon = CType(resources.GetObject("UiButton_ViewChart.Icon"), System.Drawing.Icon)
        Me.UiButton_ViewChart.ImageSize = New System.Drawing.Size(32, 32)
        Me.UiButton_ViewChart.Location = New System.Drawing.Point(8, 29)
        Me.UiButton_ViewChart.Name = "UiButton_ViewChart"
        Me.UiButton_ViewChart.Size = New System.Drawing.Size(156, 40)
        Me.UiButton_ViewChart.StateStyles.FormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UiButton_ViewChart.StateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton_ViewChart.StateStyles.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.UiButton_ViewChart.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.UiButton_ViewChart.StateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton_ViewChart.StateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton_ViewChart.StateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton_ViewChart.StateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton_ViewChart.StateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton_ViewChart.StateStyles.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.AliceBlue
        Me.UiButton_ViewChart.TabIndex = 36
        Me.UiButton_ViewChart.Text = "View Chart"
        Me.UiButton_ViewChart.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox_ToCancel
        '
        Me.UiGroupBox_ToCancel.BorderColor = System.Drawing.Color.MediumBlue
        Me.UiGroupBox_ToCancel.Controls.Add(Me.Label2)
        Me.UiGroupBox_ToCancel.Controls.Add(Me.cmbFromCancelDate)
        Me.UiGroupBox_ToCancel.Controls.Add(Me.cmbToCancelDate)
        Me.UiGroupBox_ToCancel.Controls.Add(Me.Label1)
        Me.UiGroupBox_ToCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox_ToCancel.ForeColor = System.Drawing.Color.Navy
        Me.UiGroupBox_ToCancel.FormatStyle.BackColor = System.Drawing.Color.White
        Me.UiGroupBox_ToCancel.Icon = CType(resources.GetObject("UiGroupBox_ToCancel.Icon"), System.Drawing.Icon)
        Me.UiGroupBox_ToCancel.Location = New System.Drawing.Point(8, 75)
        Me.UiGroupBox_ToCancel.Name = "UiGroupBox_ToCancel"
        Me.UiGroupBox_ToCancel.Size = New System.Drawing.Size(156, 81)
        Me.UiGroupBox_ToCancel.TabIndex = 35
        Me.UiGroupBox_ToCancel.Text = "Date Range"
        Me.UiGroupBox_ToCancel.UseThemes = False
        Me.UiGroupBox_ToCancel.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(6, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 20)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "To"
        '
        'cmbFromCancelDate
        '
        Me.cmbFromCancelDate.BorderStyle = Janus.Windows.CalendarCombo.BorderStyle.Flat
        Me.cmbFromCancelDate.ButtonsStyle.ButtonAppearance = Janus.Windows.CalendarCombo.ButtonAppearance.Regular
        Me.cmbFromCancelDate.ButtonsStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbFromCancelDate.ButtonsStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.cmbFromCancelDate.ButtonsStyle.FormatStyle.BackColor = System.Drawing.Color.White
        Me.cmbFromCancelDate.ButtonsStyle.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbFromCancelDate.ButtonsStyle.FormatStyle.BackgrodunGradientMode = Janus.Windows.CalendarCombo.BackgroundGradientMode.ForwardDiagonal
        Me.cmbFromCancelDate.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cmbFromCancelDate.DropDownCalendar.HeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.cmbFromCancelDate.DropDownCalendar.HeaderFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbFromCancelDate.DropDownCalendar.HeaderFormatStyle.BackgrodunGradientMode = Janus.Windows.CalendarCombo.BackgroundGradientMode.ForwardDiagonal
        Me.cmbFromCancelDate.DropDownCalendar.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.cmbFromCancelDate.DropDownCalendar.Name = ""
        Me.cmbFromCancelDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cmbFromCancelDate.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.cmbFromCancelDate.Location = New System.Drawing.Point(46, 22)
        Me.cmbFromCancelDate.MaxDate = New Date(2049, 12, 31, 0, 0, 0, 0)
        Me.cmbFromCancelDate.Name = "cmbFromCancelDate"
        Me.cmbFromCancelDate.Size = New System.Drawing.Size(104, 20)
        Me.cmbFromCancelDate.TabIndex = 1
        Me.cmbFromCancelDate.ThemedAreas = Janus.Windows.CalendarCombo.ThemedArea.None
        Me.cmbFromCancelDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'cmbToCancelDate
        '
        Me.cmbToCancelDate.BorderStyle = Janus.Windows.CalendarCombo.BorderStyle.Flat
        Me.cmbToCancelDate.ButtonsStyle.ButtonAppearance = Janus.Windows.CalendarCombo.ButtonAppearance.Regular
        Me.cmbToCancelDate.ButtonsStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbToCancelDate.ButtonsStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.cmbToCancelDate.ButtonsStyle.FormatStyle.BackColor = System.Drawing.Color.White
        Me.cmbToCancelDate.ButtonsStyle.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbToCancelDate.ButtonsStyle.FormatStyle.BackgrodunGradientMode = Janus.Windows.CalendarCombo.BackgroundGradientMode.ForwardDiagonal
        Me.cmbToCancelDate.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cmbToCancelDate.DropDownCalendar.HeaderFormatStyle.BackColor = System.Drawing.Color.White
        Me.cmbToCancelDate.DropDownCalendar.HeaderFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbToCancelDate.DropDownCalendar.HeaderFormatStyle.BackgrodunGradientMode = Janus.Windows.CalendarCombo.BackgroundGradientMode.ForwardDiagonal
        Me.cmbToCancelDate.DropDownCalendar.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.cmbToCancelDate.DropDownCalendar.Name = ""
        Me.cmbToCancelDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cmbToCancelDate.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.cmbToCancelDate.Location = New System.Drawing.Point(46, 53)
        Me.cmbToCancelDate.Name = "cmbToCancelDate"
        Me.cmbToCancelDate.Size = New System.Drawing.Size(104, 20)
        Me.cmbToCancelDate.TabIndex = 0
        Me.cmbToCancelDate.ThemedAreas = Janus.Windows.CalendarCombo.ThemedArea.None
        Me.cmbToCancelDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "From"
        '
        'ExplorerBar1
        '
        Me.ExplorerBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ExplorerBar1.BackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ExplorerBar1.BackgroundFormatStyle.BackgroundGradientMode = Janus.Windows.ExplorerBar.BackgroundGradientMode.Vertical
        Me.ExplorerBar1.BorderStyle = Janus.Windows.ExplorerBar.BorderStyle.Flat
        Me.ExplorerBar1.Controls.Add(Me.grpTopTenSlsm)
        Me.ExplorerBar1.Controls.Add(Me.GroupTopTenCustomer)
        Me.ExplorerBar1.Controls.Add(Me.GroupTopTenStyles)
        Me.ExplorerBar1.Controls.Add(Me.ExplorerBarContainerControl1)
        Me.ExplorerBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ExplorerBar1.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.ExplorerBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExplorerBar1.ForeColor = System.Drawing.Color.MediumBlue
        ExplorerBarGroup1.Container = True
        ExplorerBarGroup1.ContainerControl = Me.grpTopTenSlsm
        ExplorerBarGroup1.ContainerHeight = 132
        ExplorerBarGroup1.Enabled = False
        ExplorerBarGroup1.Expanded = False
        ExplorerBarGroup1.Image = CType(resources.GetObject("ExplorerBarGroup1.Image"), System.Drawing.Image)
        ExplorerBarGroup1.Key = "Rep Open Orders"
        ExplorerBarGroup1.StateStyles.FormatStyle.FontSize = 7.0!
        ExplorerBarGroup1.Text = "SalesRep Performance"
        ExplorerBarGroup2.Container = True
        ExplorerBarGroup2.ContainerControl = Me.GroupTopTenCustomer
        ExplorerBarGroup2.ContainerHeight = 132
        ExplorerBarGroup2.Enabled = False
        ExplorerBarGroup2.Expanded = False
        ExplorerBarGroup2.Image = CType(resources.GetObject("ExplorerBarGroup2.Image"), System.Drawing.Image)
        ExplorerBarGroup2.Key = "Customer Orders"
        ExplorerBarGroup2.StateStyles.FormatStyle.FontSize = 7.0!
        ExplorerBarGroup2.Text = "Top Customers Open Orders"
        ExplorerBarGroup3.Container = True
        ExplorerBarGroup3.ContainerControl = Me.GroupTopTenStyles
        ExplorerBarGroup3.ContainerHeight = 132
        ExplorerBarGroup3.Enabled = False
        ExplorerBarGroup3.Expanded = False
        ExplorerBarGroup3.Image = CType(resources.GetObject("ExplorerBarGroup3.Image"), System.Drawing.Image)
        ExplorerBarGroup3.Key = "Top Styles"
        ExplorerBarGroup3.StateStyles.FormatStyle.FontSize = 7.0!
        ExplorerBarGroup3.Text = "Top Products Open Orders"
        ExplorerBarGroup4.Container = True
        ExplorerBarGroup4.ContainerControl = Me.ExplorerBarContainerControl1
        ExplorerBarGroup4.ContainerHeight = 205
        ExplorerBarGroup4.Enabled = False
        ExplorerBarGroup4.Expanded = False
        ExplorerBarGroup4.Image = CType(resources.GetObject("ExplorerBarGroup4.Image"), System.Drawing.Image)
        ExplorerBarGroup4.Key = "Accounts"
        ExplorerBarGroup4.Text = "Combine Accounts"
        Me.ExplorerBar1.Groups.AddRange(New Janus.Windows.ExplorerBar.ExplorerBarGroup() {ExplorerBarGroup1, ExplorerBarGroup2, ExplorerBarGroup3, ExplorerBarGroup4})
        Me.ExplorerBar1.GroupSeparation = 20
        Me.ExplorerBar1.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ExplorerBar1.GroupsStateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ExplorerBar1.GroupsStateStyles.FormatStyle.BackgroundGradientMode = Janus.Windows.ExplorerBar.BackgroundGradientMode.Horizontal
        Me.ExplorerBar1.HeaderRoundedCorners = Janus.Windows.ExplorerBar.HeaderRoundCorners.All
        Me.ExplorerBar1.ItemsStateStyles.FormatStyle.Blend = 0.55!
        Me.ExplorerBar1.Location = New System.Drawing.Point(170, 0)
        Me.ExplorerBar1.Name = "ExplorerBar1"
        Me.ExplorerBar1.ScrollBarStyle.ButtonAppearance = Janus.Windows.ExplorerBar.ScrollBarAppearance.Regular
        Me.ExplorerBar1.ScrollBarStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ExplorerBar1.Size = New System.Drawing.Size(256, 502)
        Me.ExplorerBar1.TabIndex = 30
        Me.ExplorerBar1.Text = "Top Customers"
        Me.ExplorerBar1.ThemedAreas = Janus.Windows.ExplorerBar.ThemedArea.None
        Me.ExplorerBar1.TopMargin = 20
        Me.ExplorerBar1.VisualStyle = Janus.Windows.ExplorerBar.VisualStyle.Office2003
        '
        'UiTabPageDay
        '
        Me.UiTabPageDay.Controls.Add(Me.ScheduleDay)
        Me.UiTabPageDay.Controls.Add(Me.GridEXYear)
        Me.UiTabPageDay.Enabled = False
        Me.UiTabPageDay.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageDay.Name = "UiTabPageDay"
        Me.UiTabPageDay.Size = New System.Drawing.Size(426, 502)
        Me.UiTabPageDay.StateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiTabPageDay.TabStop = True
        Me.UiTabPageDay.Tag = "Calendar"
        Me.UiTabPageDay.Text = "Calendar"
        '
        'ScheduleDay
        '
        Me.ScheduleDay.AllowEdit = False
        Me.ScheduleDay.AppointmentsFormatStyle.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ScheduleDay.AppointmentsFormatStyle.ForeColor = System.Drawing.Color.Blue
        Me.ScheduleDay.BorderStyle = Janus.Windows.Schedule.BorderStyle.Flat
        Me.UiCommandManager1.SetContextMenu(Me.ScheduleDay, Me.ContextMenuCalendar)
        Me.ScheduleDay.Date = New Date(2002, 12, 22, 0, 0, 0, 0)
        Me.ScheduleDay.DayFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleDay.DayNavigationButtons = True
        Me.ScheduleDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScheduleDay.FirstVisibleTime = System.TimeSpan.Parse("00:00:00")
        Me.ScheduleDay.GridLineColor = System.Drawing.Color.Blue
        Me.ScheduleDay.HeaderAppearance = Janus.Windows.Schedule.Appearance.Regular
        Me.ScheduleDay.HeadersFormatStyle.Alpha = 100
        Me.ScheduleDay.HeadersFormatStyle.BackColor = System.Drawing.Color.DodgerBlue
        Me.ScheduleDay.HeadersFormatStyle.BackColorAlphaMode = Janus.Windows.Schedule.AlphaMode.UseAlpha
        Me.ScheduleDay.HeadersFormatStyle.FontBold = Janus.Windows.Schedule.TriState.True
        Me.ScheduleDay.HeadersFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.ScheduleDay.HeadersFormatStyle.ForeColorAlphaMode = Janus.Windows.Schedule.AlphaMode.UseAlpha
        Me.ScheduleDay.HourBackgroundStyle.BackColor = System.Drawing.Color.LightBlue
        Me.ScheduleDay.Location = New System.Drawing.Point(0, 0)
        Me.ScheduleDay.MonthDaysFormatStyle.Alpha = 100
        Me.ScheduleDay.MonthDaysFormatStyle.BackColor = System.Drawing.Color.White
        Me.ScheduleDay.MonthDaysFormatStyle.BackColorGradient = System.Drawing.Color.AliceBlue
        Me.ScheduleDay.MonthDaysFormatStyle.BackgroundGradientMode = Janus.Windows.Schedule.BackgroundGradientMode.BackwardDiagonal
        Me.ScheduleDay.MonthDaysFormatStyle.ForeColor = System.Drawing.Color.DarkBlue
        Me.ScheduleDay.MonthFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleDay.Name = "ScheduleDay"
        Me.ScheduleDay.ScrollBarStyle.ButtonAppearance = Janus.Windows.Schedule.Appearance.Regular
        Me.ScheduleDay.ScrollBarStyle.ControlColor = System.Drawing.Color.SlateGray
        Me.ScheduleDay.ShowOwnerList = False
        Me.ScheduleDay.ShowOwnersHeader = False
        Me.ScheduleDay.Size = New System.Drawing.Size(426, 462)
        Me.ScheduleDay.TabIndex = 2
        Me.ScheduleDay.ThemedAreas = Janus.Windows.Schedule.ThemedArea.None
        Me.ScheduleDay.View = Janus.Windows.Schedule.ScheduleView.Day
        Me.ScheduleDay.Visible = False
        Me.ScheduleDay.WeekDaysBackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ScheduleDay.WeekFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleDay.WorkingHourBackgroundStyle.BackColor = System.Drawing.Color.AliceBlue
        '
        'GridEXYear
        '
        Me.GridEXYear.AllowCardSizing = False
        Me.GridEXYear.AllowColumnDrag = False
        Me.GridEXYear.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXYear.AutomaticSort = False
        Me.GridEXYear.Cursor = System.Windows.Forms.Cursors.Default
        GridEXLayout1.LayoutString = resources.GetString("GridEXYear_DesignTimeLayout.LayoutString")
        Me.GridEXYear.DesignTimeLayout = GridEXLayout1
        Me.GridEXYear.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridEXYear.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Default
        Me.GridEXYear.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.GridEXYear.GroupByBoxVisible = False
        Me.GridEXYear.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXYear.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEXYear.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridEXYear.Location = New System.Drawing.Point(0, 462)
        Me.GridEXYear.Name = "GridEXYear"
        Me.GridEXYear.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXYear.ScrollBars = Janus.Windows.GridEX.ScrollBars.None
        Me.GridEXYear.Size = New System.Drawing.Size(426, 40)
        Me.GridEXYear.TabIndex = 3
        Me.GridEXYear.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXYear.Visible = False
        '
        'UiTabPageCustomer
        '
        Me.UiTabPageCustomer.Controls.Add(Me.GridEXCustomers)
        Me.UiTabPageCustomer.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageCustomer.Name = "UiTabPageCustomer"
        Me.UiTabPageCustomer.Size = New System.Drawing.Size(426, 502)
        Me.UiTabPageCustomer.TabStop = True
        Me.UiTabPageCustomer.Tag = "Orders"
        Me.UiTabPageCustomer.Text = "Orders"
        '
        'GridEXCustomers
        '
        Me.GridEXCustomers.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXCustomers.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.Empty
        Me.GridEXCustomers.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.UiCommandManager1.SetContextMenu(Me.GridEXCustomers, Me.UiContextMenuOrders)
        Me.GridEXCustomers.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXCustomers.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridEXCustomers.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.GridEXCustomers.ControlStyle.ScrollBarColor = System.Drawing.Color.LightSlateGray
        Me.GridEXCustomers.DataSource = Me.OrdersBS
        GridEXLayout3.LayoutString = resources.GetString("GridEXCustomers_DesignTimeLayout.LayoutString")
        Me.GridEXCustomers.DesignTimeLayout = GridEXLayout3
        Me.GridEXCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXCustomers.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXCustomers.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.GridEXCustomers.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXCustomers.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.GridEXCustomers.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.GridEXCustomers.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridEXCustomers.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEXCustomers.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEXCustomers.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
        Me.GridEXCustomers.GroupRowFormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.GridEXCustomers.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
        Me.GridEXCustomers.GroupTotals = Janus.Windows.GridEX.GroupTotals.Automatic
        Me.GridEXCustomers.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXCustomers.Location = New System.Drawing.Point(0, 0)
        Me.GridEXCustomers.Name = "GridEXCustomers"
        Me.GridEXCustomers.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXCustomers.SelectedFormatStyle.BackColor = System.Drawing.Color.DodgerBlue
        Me.GridEXCustomers.Size = New System.Drawing.Size(426, 502)
        Me.GridEXCustomers.TabIndex = 1
        Me.GridEXCustomers.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXCustomers.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXCustomers.Visible = False
        '
        'OrdersBS
        '
        Me.OrdersBS.DataMember = "GetTodayCustomers"
        Me.OrdersBS.DataSource = Me.AMSDataSet
        '
        'UiTabPageDetail
        '
        Me.UiTabPageDetail.Controls.Add(Me.GridEXOrders)
        Me.UiTabPageDetail.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPageDetail.Name = "UiTabPageDetail"
        Me.UiTabPageDetail.Size = New System.Drawing.Size(426, 502)
        Me.UiTabPageDetail.TabStop = True
        Me.UiTabPageDetail.Tag = "Detail"
        Me.UiTabPageDetail.Text = "Detail"
        '
        'GridEXOrders
        '
        Me.GridEXOrders.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.UiCommandManager1.SetContextMenu(Me.GridEXOrders, Me.UiContextMenuDetails)
        Me.GridEXOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXOrders.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEXOrders.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXOrders.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedGroup
        Me.GridEXOrders.Hierarchical = True
        Me.GridEXOrders.Location = New System.Drawing.Point(0, 0)
        Me.GridEXOrders.Name = "GridEXOrders"
        Me.GridEXOrders.Size = New System.Drawing.Size(426, 502)
        Me.GridEXOrders.TabIndex = 2
        Me.GridEXOrders.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXOrders.Visible = False
        '
        'UiProgressBar1
        '
        Me.UiProgressBar1.BackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.UiProgressBar1.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.UiProgressBar1.BackgroundFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.UiProgressBar1.BorderStyle = Janus.Windows.UI.BorderStyle.Flat
        Me.UiProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiProgressBar1.FlatBorderColor = System.Drawing.Color.LightSteelBlue
        Me.UiProgressBar1.Location = New System.Drawing.Point(1, 480)
        Me.UiProgressBar1.Name = "UiProgressBar1"
        Me.UiProgressBar1.ProgressFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UiProgressBar1.ProgressFormatStyle.BackColorGradient = System.Drawing.Color.Yellow
        Me.UiProgressBar1.ProgressFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.UiProgressBar1.ProgressFormatStyle.ForeColor = System.Drawing.Color.White
        Me.UiProgressBar1.Size = New System.Drawing.Size(426, 23)
        Me.UiProgressBar1.StringAlignment = System.Drawing.StringAlignment.Near
        Me.UiProgressBar1.TabIndex = 14
        Me.UiProgressBar1.TabStop = False
        Me.UiProgressBar1.UseThemes = False
        Me.UiProgressBar1.Value = 1
        Me.UiProgressBar1.Visible = False
        Me.UiProgressBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Timer2
        '
        '
        'BackgroundWorkerStatusClick
        '
        '
        'GridEXPrintDocument1
        '
        Me.GridEXPrintDocument1.FitColumns = Janus.Windows.GridEX.FitColumnsMode.SizingColumns
        Me.GridEXPrintDocument1.PrintCollapsedRows = False
        '
        'SchedulePrintDocument1
        '
        Me.SchedulePrintDocument1.FooterRight = "7/26/2006"
        Me.SchedulePrintDocument1.Schedule = Me.ScheduleDay
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPrintCalendar, Me.CommandSelectPrinterCalendar, Me.CommandPrintChartGrid, Me.CommandPrintOrders, Me.CommandPrintDetail})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.ContextMenuChart, Me.ContextMenuCalendar, Me.UiContextMenuOrders, Me.UiContextMenuDetails})
        Me.UiCommandManager1.EditContextMenu.SetUseJanusEditMenu(Me.ScheduleDay, True)
        Me.UiCommandManager1.Id = New System.Guid("21ee9a9e-4a73-4a58-9bc1-23c1c62650a6")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'ContextMenuChart
        '
        Me.ContextMenuChart.CommandManager = Me.UiCommandManager1
        Me.ContextMenuChart.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPrintChartGrid1})
        Me.ContextMenuChart.Key = "ContextMenuChart"
        '
        'CommandPrintChartGrid1
        '
        Me.CommandPrintChartGrid1.Key = "CommandPrintChartGrid"
        Me.CommandPrintChartGrid1.Name = "CommandPrintChartGrid1"
        Me.CommandPrintChartGrid1.Text = "Print Statuses"
        '
        'ContextMenuCalendar
        '
        Me.ContextMenuCalendar.CommandManager = Me.UiCommandManager1
        Me.ContextMenuCalendar.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPrintCalendar1, Me.Separator1, Me.CommandSelectPrinterCalendar1})
        Me.ContextMenuCalendar.Key = "ContextMenuCalendar"
        '
        'CommandPrintCalendar1
        '
        Me.CommandPrintCalendar1.Key = "CommandPrintCalendar"
        Me.CommandPrintCalendar1.Name = "CommandPrintCalendar1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'CommandSelectPrinterCalendar1
        '
        Me.CommandSelectPrinterCalendar1.Key = "CommandSelectPrinterCalendar"
        Me.CommandSelectPrinterCalendar1.Name = "CommandSelectPrinterCalendar1"
        '
        'UiContextMenuOrders
        '
        Me.UiContextMenuOrders.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuOrders.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPrintOrders1})
        Me.UiContextMenuOrders.Key = "ContextMenuOrders"
        '
        'CommandPrintOrders1
        '
        Me.CommandPrintOrders1.Key = "CommandPrintOrders"
        Me.CommandPrintOrders1.Name = "CommandPrintOrders1"
        '
        'UiContextMenuDetails
        '
        Me.UiContextMenuDetails.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuDetails.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPrintDetail1})
        Me.UiContextMenuDetails.Key = "ContextMenuDetails"
        '
        'CommandPrintDetail1
        '
        Me.CommandPrintDetail1.Key = "CommandPrintDetail"
        Me.CommandPrintDetail1.Name = "CommandPrintDetail1"
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'CommandPrintCalendar
        '
        Me.CommandPrintCalendar.Key = "CommandPrintCalendar"
        Me.CommandPrintCalendar.Name = "CommandPrintCalendar"
        Me.CommandPrintCalendar.Text = "Print Calendar"
        '
        'CommandSelectPrinterCalendar
        '
        Me.CommandSelectPrinterCalendar.Key = "CommandSelectPrinterCalendar"
        Me.CommandSelectPrinterCalendar.Name = "CommandSelectPrinterCalendar"
        Me.CommandSelectPrinterCalendar.Text = "Select Printer"
        '
        'CommandPrintChartGrid
        '
        Me.CommandPrintChartGrid.Key = "CommandPrintChartGrid"
        Me.CommandPrintChartGrid.Name = "CommandPrintChartGrid"
        Me.CommandPrintChartGrid.Text = "Print Grid"
        '
        'CommandPrintOrders
        '
        Me.CommandPrintOrders.Key = "CommandPrintOrders"
        Me.CommandPrintOrders.Name = "CommandPrintOrders"
        Me.CommandPrintOrders.Text = "Print Orders"
        '
        'CommandPrintDetail
        '
        Me.CommandPrintDetail.Key = "CommandPrintDetail"
        Me.CommandPrintDetail.Name = "CommandPrintDetail"
        Me.CommandPrintDetail.Text = "Print Order Details"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.UiCommandManager1
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(751, 0)
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'GetTodayCustomersTableAdapter
        '
        Me.GetTodayCustomersTableAdapter.ClearBeforeFill = True
        '
        'OrdersBGW
        '
        '
        'GetTodayTableAdapter
        '
        Me.GetTodayTableAdapter.ClearBeforeFill = True
        '
        'UCToday
        '
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.Controls.Add(Me.uiPanelRight)
        Me.Controls.Add(Me.uiPanelChart)
        Me.Controls.Add(Me.TopRebar1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UCToday"
        Me.Size = New System.Drawing.Size(751, 512)
        Me.grpTopTenSlsm.ResumeLayout(False)
        CType(Me.GridEXTopSlsm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTopTenCustomer.ResumeLayout(False)
        CType(Me.GridEXTopCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTopTenStyles.ResumeLayout(False)
        CType(Me.GridEXTopStyles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelChart.ResumeLayout(False)
        Me.uiPanelChartContainer.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelRight.ResumeLayout(False)
        Me.uiPanelRightContainer.ResumeLayout(False)
        CType(Me.UiTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabControl.ResumeLayout(False)
        Me.UiTabPageSummary.ResumeLayout(False)
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.UiGroupBox_ToCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox_ToCancel.ResumeLayout(False)
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExplorerBar1.ResumeLayout(False)
        Me.UiTabPageDay.ResumeLayout(False)
        CType(Me.ScheduleDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageCustomer.ResumeLayout(False)
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageDetail.ResumeLayout(False)
        CType(Me.GridEXOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContextMenuChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContextMenuCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
