Imports Janus.Windows.GridEX
Imports Janus.Windows.ButtonBar
Imports Janus.Windows.UI.Dock

Partial Class frmMainNet
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainNet))
        Dim JanusColorScheme1 As Janus.Windows.Common.JanusColorScheme = New Janus.Windows.Common.JanusColorScheme
        Me.imlToolbarIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.HMenu_hs1 = New System.Windows.Forms.MenuItem
        Me.HMenu_hs2 = New System.Windows.Forms.MenuItem
        Me.HMenu_hs3 = New System.Windows.Forms.MenuItem
        Me.HMenu_hs4 = New System.Windows.Forms.MenuItem
        Me.GridEXPrintDocument1 = New Janus.Windows.GridEX.GridEXPrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ImageList_ProgList = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListMenu = New System.Windows.Forms.ImageList(Me.components)
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.VisualStyleManager1 = New Janus.Windows.Common.VisualStyleManager(Me.components)
        Me.uiPanelGroup1 = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelAMS = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelAMSContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarAMS = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarDALRERELPrograms = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelProducts = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelProductsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabProducts = New Janus.Windows.UI.Tab.UITab
        Me.UiTabProductView = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarProducts = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabProductPrograms = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarProduct_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage11 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarProducts_Rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelCommerce = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelCommerceContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabOrders = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarCommerce = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarCommerce_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage12 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarCommerce_Rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelEDI = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelEDIContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabEDI = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage19 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarEDI = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage20 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarEDI_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage21 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarEDI_rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelProduction = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelProductionContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabProduction = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarProduction = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage6 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarProduction_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage13 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarProduction_Rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelBilling = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelBillingContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabBilling = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage7 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarBilling = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage8 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarBilling_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage14 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarBilling_Rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelShipping = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelShippingContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabShipping = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage9 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarShipping = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage10 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarShipping_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage15 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarShipping_Rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelAccounting = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelAccountingContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiTabAccounting = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage16 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarAccounting = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage17 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarAccounting_prgm = New Janus.Windows.ButtonBar.ButtonBar
        Me.UiTabPage18 = New Janus.Windows.UI.Tab.UITabPage
        Me.ButtonBarAccounting_Rep = New Janus.Windows.ButtonBar.ButtonBar
        Me.uiPanelGroupMain = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelView = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelViewContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.labelCompany = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelVersion2 = New System.Windows.Forms.Label
        Me.uiPanelProgram = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelProgramContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanelReport = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelReportContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.TextBoxShipping_rep = New System.Windows.Forms.TextBox
        Me.uiPanel2 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanel3 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel3Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanel5 = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanel4 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel4Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanel6 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel6Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanelMain = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelMainContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel0Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBarGridTools = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandFile1 = New Janus.Windows.UI.CommandBars.UICommand("CommandFile")
        Me.CommandView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandView")
        Me.CommandTools1 = New Janus.Windows.UI.CommandBars.UICommand("CommandTools")
        Me.cmdVisualStyle1 = New Janus.Windows.UI.CommandBars.UICommand("cmdVisualStyle")
        Me.Separator10 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandReports1 = New Janus.Windows.UI.CommandBars.UICommand("CommandReports")
        Me.CommandPrograms1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrograms")
        Me.Separator11 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandHelp1 = New Janus.Windows.UI.CommandBars.UICommand("CommandHelp")
        Me.UiCommandBarGrids = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandNew1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandSearch1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSearch")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrint1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandPrintPreview1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintPreview")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandFormat1 = New Janus.Windows.UI.CommandBars.UICommand("CommandFormat")
        Me.CommandGroupBy1 = New Janus.Windows.UI.CommandBars.UICommand("CommandGroupBy")
        Me.CommandSort1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSort")
        Me.Separator4 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandShowGroupby1 = New Janus.Windows.UI.CommandBars.UICommand("CommandShowGroupby")
        Me.CommandAllowAddNew1 = New Janus.Windows.UI.CommandBars.UICommand("CommandAllowAddNew")
        Me.Separator5 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandGridView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandGridView")
        Me.Separator6 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandDelete1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.Separator8 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandAcct2 = New Janus.Windows.UI.CommandBars.UICommand("CommandAcct")
        Me.Separator9 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandLaunchLable1 = New Janus.Windows.UI.CommandBars.UICommand("CommandLaunchLable")
        Me.CommandQuickLaunch1 = New Janus.Windows.UI.CommandBars.UICommand("CommandQuickLaunch")
        Me.Separator22 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrintQue3 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintQue")
        Me.CommandNew = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandSearch = New Janus.Windows.UI.CommandBars.UICommand("CommandSearch")
        Me.CommandPrint = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandPrintPreview = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintPreview")
        Me.CommandFormat = New Janus.Windows.UI.CommandBars.UICommand("CommandFormat")
        Me.CommandGroupBy = New Janus.Windows.UI.CommandBars.UICommand("CommandGroupBy")
        Me.CommandSort = New Janus.Windows.UI.CommandBars.UICommand("CommandSort")
        Me.CommandShowGroupby = New Janus.Windows.UI.CommandBars.UICommand("CommandShowGroupby")
        Me.CommandAllowAddNew = New Janus.Windows.UI.CommandBars.UICommand("CommandAllowAddNew")
        Me.CommandGridView = New Janus.Windows.UI.CommandBars.UICommand("CommandGridView")
        Me.CommandOpenView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandOpenView")
        Me.CommandSaveView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSaveView")
        Me.CommandDefaultView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDefaultView")
        Me.CommandDelete = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.CommandAcct = New Janus.Windows.UI.CommandBars.UICommand("CommandAcct")
        Me.CommandHouse = New Janus.Windows.UI.CommandBars.UICommand("CommandHouse")
        Me.CommandQuickLaunch = New Janus.Windows.UI.CommandBars.UICommand("CommandQuickLaunch")
        Me.CommandLaunchLable = New Janus.Windows.UI.CommandBars.UICommand("CommandLaunchLable")
        Me.CommandFile = New Janus.Windows.UI.CommandBars.UICommand("CommandFile")
        Me.CommandNew2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandEdit1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEdit")
        Me.Separator12 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrint2 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandPrintPreview2 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintPreview")
        Me.Separator13 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExit1 = New Janus.Windows.UI.CommandBars.UICommand("CommandExit")
        Me.CommandView = New Janus.Windows.UI.CommandBars.UICommand("CommandView")
        Me.CommandCurrentView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCurrentView")
        Me.Separator14 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandShowFields1 = New Janus.Windows.UI.CommandBars.UICommand("CommandShowFields")
        Me.CommandSort2 = New Janus.Windows.UI.CommandBars.UICommand("CommandSort")
        Me.CommandGroupBy2 = New Janus.Windows.UI.CommandBars.UICommand("CommandGroupBy")
        Me.CommandFormat2 = New Janus.Windows.UI.CommandBars.UICommand("CommandFormat")
        Me.CommandExpandCollaps1 = New Janus.Windows.UI.CommandBars.UICommand("CommandExpandCollaps")
        Me.CommandSummary1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSummary")
        Me.Separator16 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandShowGroupby2 = New Janus.Windows.UI.CommandBars.UICommand("CommandShowGroupby")
        Me.CommandSetup = New Janus.Windows.UI.CommandBars.UICommand("CommandSetup")
        Me.CommandTools = New Janus.Windows.UI.CommandBars.UICommand("CommandTools")
        Me.CommandAcct3 = New Janus.Windows.UI.CommandBars.UICommand("CommandAcct")
        Me.Separator19 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandConsole1 = New Janus.Windows.UI.CommandBars.UICommand("CommandConsole")
        Me.CommandShowSessions1 = New Janus.Windows.UI.CommandBars.UICommand("CommandShowSessions")
        Me.CommandPrintQue2 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintQue")
        Me.CommandShowJob2 = New Janus.Windows.UI.CommandBars.UICommand("CommandShowJob")
        Me.Separator20 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandLogin1 = New Janus.Windows.UI.CommandBars.UICommand("CommandLogin")
        Me.CommandReports = New Janus.Windows.UI.CommandBars.UICommand("CommandReports")
        Me.CommandProducts2 = New Janus.Windows.UI.CommandBars.UICommand("CommandProducts")
        Me.CommandOrder2 = New Janus.Windows.UI.CommandBars.UICommand("CommandOrder")
        Me.CommandEdi2 = New Janus.Windows.UI.CommandBars.UICommand("CommandEdi")
        Me.CommandProduction2 = New Janus.Windows.UI.CommandBars.UICommand("CommandProduction")
        Me.CommandBilling2 = New Janus.Windows.UI.CommandBars.UICommand("CommandBilling")
        Me.CommandShipping2 = New Janus.Windows.UI.CommandBars.UICommand("CommandShipping")
        Me.CommandAccounting2 = New Janus.Windows.UI.CommandBars.UICommand("CommandAccounting")
        Me.Separator18 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrintQue1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintQue")
        Me.CommandShowJob1 = New Janus.Windows.UI.CommandBars.UICommand("CommandShowJob")
        Me.CommandPrograms = New Janus.Windows.UI.CommandBars.UICommand("CommandPrograms")
        Me.CommandAMS1 = New Janus.Windows.UI.CommandBars.UICommand("CommandAMS")
        Me.CommandProducts1 = New Janus.Windows.UI.CommandBars.UICommand("CommandProducts")
        Me.CommandOrder1 = New Janus.Windows.UI.CommandBars.UICommand("CommandOrder")
        Me.CommandEdi1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEdi")
        Me.CommandProduction1 = New Janus.Windows.UI.CommandBars.UICommand("CommandProduction")
        Me.CommandBilling1 = New Janus.Windows.UI.CommandBars.UICommand("CommandBilling")
        Me.CommandShipping1 = New Janus.Windows.UI.CommandBars.UICommand("CommandShipping")
        Me.CommandAccounting1 = New Janus.Windows.UI.CommandBars.UICommand("CommandAccounting")
        Me.CommandOperations1 = New Janus.Windows.UI.CommandBars.UICommand("CommandOperations")
        Me.CommandHelp = New Janus.Windows.UI.CommandBars.UICommand("CommandHelp")
        Me.CommandHelpAMS21 = New Janus.Windows.UI.CommandBars.UICommand("CommandHelpAMS2")
        Me.CommandHelpDALREREL1 = New Janus.Windows.UI.CommandBars.UICommand("CommandHelpDALREREL")
        Me.Separator17 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandSupport1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSupport")
        Me.Separator21 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandHelpAbout1 = New Janus.Windows.UI.CommandBars.UICommand("CommandHelpAbout")
        Me.CommandEdit = New Janus.Windows.UI.CommandBars.UICommand("CommandEdit")
        Me.CommandExit = New Janus.Windows.UI.CommandBars.UICommand("CommandExit")
        Me.CommandCurrentView = New Janus.Windows.UI.CommandBars.UICommand("CommandCurrentView")
        Me.CommandCurrentV1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCurrentV")
        Me.Separator15 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandCardView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCardView")
        Me.CommandTableView1 = New Janus.Windows.UI.CommandBars.UICommand("CommandTableView")
        Me.CommandSingleCard1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSingleCard")
        Me.CommandDefaultView2 = New Janus.Windows.UI.CommandBars.UICommand("CommandDefaultView")
        Me.CommandOpenView = New Janus.Windows.UI.CommandBars.UICommand("CommandOpenView")
        Me.CommandSaveView = New Janus.Windows.UI.CommandBars.UICommand("CommandSaveView")
        Me.CommandDefaultView = New Janus.Windows.UI.CommandBars.UICommand("CommandDefaultView")
        Me.CommandCurrentV = New Janus.Windows.UI.CommandBars.UICommand("CommandCurrentV")
        Me.CommandCardView = New Janus.Windows.UI.CommandBars.UICommand("CommandCardView")
        Me.CommandTableView = New Janus.Windows.UI.CommandBars.UICommand("CommandTableView")
        Me.CommandSingleCard = New Janus.Windows.UI.CommandBars.UICommand("CommandSingleCard")
        Me.CommandShowFields = New Janus.Windows.UI.CommandBars.UICommand("CommandShowFields")
        Me.CommandExpandCollaps = New Janus.Windows.UI.CommandBars.UICommand("CommandExpandCollaps")
        Me.CommandExpand1 = New Janus.Windows.UI.CommandBars.UICommand("CommandExpand")
        Me.CommandCollapse1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCollapse")
        Me.CommandExpand = New Janus.Windows.UI.CommandBars.UICommand("CommandExpand")
        Me.CommandCollapse = New Janus.Windows.UI.CommandBars.UICommand("CommandCollapse")
        Me.CommandSummary = New Janus.Windows.UI.CommandBars.UICommand("CommandSummary")
        Me.CommandProducts = New Janus.Windows.UI.CommandBars.UICommand("CommandProducts")
        Me.CommandOrder = New Janus.Windows.UI.CommandBars.UICommand("CommandOrder")
        Me.CommandProduction = New Janus.Windows.UI.CommandBars.UICommand("CommandProduction")
        Me.CommandBilling = New Janus.Windows.UI.CommandBars.UICommand("CommandBilling")
        Me.CommandShipping = New Janus.Windows.UI.CommandBars.UICommand("CommandShipping")
        Me.CommandAccounting = New Janus.Windows.UI.CommandBars.UICommand("CommandAccounting")
        Me.CommandOperations = New Janus.Windows.UI.CommandBars.UICommand("CommandOperations")
        Me.CommandAMS = New Janus.Windows.UI.CommandBars.UICommand("CommandAMS")
        Me.CommandHelpAMS2 = New Janus.Windows.UI.CommandBars.UICommand("CommandHelpAMS2")
        Me.CommandHelpDALREREL = New Janus.Windows.UI.CommandBars.UICommand("CommandHelpDALREREL")
        Me.CommandHelpAbout = New Janus.Windows.UI.CommandBars.UICommand("CommandHelpAbout")
        Me.CommandPrintQue = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintQue")
        Me.CommandShowJob = New Janus.Windows.UI.CommandBars.UICommand("CommandShowJob")
        Me.CommandConsole = New Janus.Windows.UI.CommandBars.UICommand("CommandConsole")
        Me.CommandShowSessions = New Janus.Windows.UI.CommandBars.UICommand("CommandShowSessions")
        Me.CommandQAD = New Janus.Windows.UI.CommandBars.UICommand("CommandQAD")
        Me.CommandUpdates = New Janus.Windows.UI.CommandBars.UICommand("CommandUpdates")
        Me.CommandSupport = New Janus.Windows.UI.CommandBars.UICommand("CommandSupport")
        Me.CommandEdi = New Janus.Windows.UI.CommandBars.UICommand("CommandEdi")
        Me.CommandLogin = New Janus.Windows.UI.CommandBars.UICommand("CommandLogin")
        Me.cmdVisualStyle = New Janus.Windows.UI.CommandBars.UICommand("cmdVisualStyle")
        Me.UiContextMenu1 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandHouse1 = New Janus.Windows.UI.CommandBars.UICommand("CommandHouse")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandAcct1 = New Janus.Windows.UI.CommandBars.UICommand("CommandAcct")
        Me.Separator7 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.HelpDALREREL = New System.Windows.Forms.HelpProvider
        Me.BackgroundWorkerReports = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorkerLoad = New System.ComponentModel.BackgroundWorker
        Me.EditBox1 = New Janus.Windows.GridEX.EditControls.EditBox
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelGroup1.SuspendLayout()
        CType(Me.uiPanelAMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelAMS.SuspendLayout()
        Me.uiPanelAMSContainer.SuspendLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.ButtonBarAMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.ButtonBarDALRERELPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProducts.SuspendLayout()
        Me.uiPanelProductsContainer.SuspendLayout()
        CType(Me.UiTabProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabProducts.SuspendLayout()
        Me.UiTabProductView.SuspendLayout()
        CType(Me.ButtonBarProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabProductPrograms.SuspendLayout()
        CType(Me.ButtonBarProduct_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage11.SuspendLayout()
        CType(Me.ButtonBarProducts_Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelCommerce, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelCommerce.SuspendLayout()
        Me.uiPanelCommerceContainer.SuspendLayout()
        CType(Me.UiTabOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabOrders.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        CType(Me.ButtonBarCommerce, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage4.SuspendLayout()
        CType(Me.ButtonBarCommerce_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage12.SuspendLayout()
        CType(Me.ButtonBarCommerce_Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelEDI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelEDI.SuspendLayout()
        Me.uiPanelEDIContainer.SuspendLayout()
        CType(Me.UiTabEDI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabEDI.SuspendLayout()
        Me.UiTabPage19.SuspendLayout()
        CType(Me.ButtonBarEDI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage20.SuspendLayout()
        CType(Me.ButtonBarEDI_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage21.SuspendLayout()
        CType(Me.ButtonBarEDI_rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelProduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProduction.SuspendLayout()
        Me.uiPanelProductionContainer.SuspendLayout()
        CType(Me.UiTabProduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabProduction.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        CType(Me.ButtonBarProduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage6.SuspendLayout()
        CType(Me.ButtonBarProduction_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage13.SuspendLayout()
        CType(Me.ButtonBarProduction_Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelBilling.SuspendLayout()
        Me.uiPanelBillingContainer.SuspendLayout()
        CType(Me.UiTabBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabBilling.SuspendLayout()
        Me.UiTabPage7.SuspendLayout()
        CType(Me.ButtonBarBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage8.SuspendLayout()
        CType(Me.ButtonBarBilling_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage14.SuspendLayout()
        CType(Me.ButtonBarBilling_Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelShipping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelShipping.SuspendLayout()
        Me.uiPanelShippingContainer.SuspendLayout()
        CType(Me.UiTabShipping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabShipping.SuspendLayout()
        Me.UiTabPage9.SuspendLayout()
        CType(Me.ButtonBarShipping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage10.SuspendLayout()
        CType(Me.ButtonBarShipping_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage15.SuspendLayout()
        CType(Me.ButtonBarShipping_Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelAccounting.SuspendLayout()
        Me.uiPanelAccountingContainer.SuspendLayout()
        CType(Me.UiTabAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabAccounting.SuspendLayout()
        Me.UiTabPage16.SuspendLayout()
        CType(Me.ButtonBarAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage17.SuspendLayout()
        CType(Me.ButtonBarAccounting_prgm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage18.SuspendLayout()
        CType(Me.ButtonBarAccounting_Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelGroupMain.SuspendLayout()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelView.SuspendLayout()
        Me.uiPanelViewContainer.SuspendLayout()
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProgram.SuspendLayout()
        CType(Me.uiPanelReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelReport.SuspendLayout()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel2.SuspendLayout()
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel3.SuspendLayout()
        CType(Me.uiPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel4.SuspendLayout()
        CType(Me.uiPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel6.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBarGridTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBarGrids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imlToolbarIcons
        '
        Me.imlToolbarIcons.ImageStream = CType(resources.GetObject("imlToolbarIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolbarIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolbarIcons.Images.SetKeyName(0, "")
        Me.imlToolbarIcons.Images.SetKeyName(1, "")
        Me.imlToolbarIcons.Images.SetKeyName(2, "")
        Me.imlToolbarIcons.Images.SetKeyName(3, "")
        Me.imlToolbarIcons.Images.SetKeyName(4, "")
        Me.imlToolbarIcons.Images.SetKeyName(5, "")
        Me.imlToolbarIcons.Images.SetKeyName(6, "")
        Me.imlToolbarIcons.Images.SetKeyName(7, "")
        Me.imlToolbarIcons.Images.SetKeyName(8, "")
        Me.imlToolbarIcons.Images.SetKeyName(9, "")
        Me.imlToolbarIcons.Images.SetKeyName(10, "")
        Me.imlToolbarIcons.Images.SetKeyName(11, "")
        Me.imlToolbarIcons.Images.SetKeyName(12, "")
        Me.imlToolbarIcons.Images.SetKeyName(13, "")
        Me.imlToolbarIcons.Images.SetKeyName(14, "")
        Me.imlToolbarIcons.Images.SetKeyName(15, "")
        Me.imlToolbarIcons.Images.SetKeyName(16, "")
        Me.imlToolbarIcons.Images.SetKeyName(17, "")
        Me.imlToolbarIcons.Images.SetKeyName(18, "")
        Me.imlToolbarIcons.Images.SetKeyName(19, "")
        Me.imlToolbarIcons.Images.SetKeyName(20, "")
        '
        'HMenu_hs1
        '
        Me.HMenu_hs1.Index = -1
        Me.HMenu_hs1.Text = "house"
        '
        'HMenu_hs2
        '
        Me.HMenu_hs2.Index = -1
        Me.HMenu_hs2.Text = "house"
        '
        'HMenu_hs3
        '
        Me.HMenu_hs3.Index = -1
        Me.HMenu_hs3.Text = "house"
        '
        'HMenu_hs4
        '
        Me.HMenu_hs4.Index = -1
        Me.HMenu_hs4.Text = "house"
        '
        'GridEXPrintDocument1
        '
        Me.GridEXPrintDocument1.TranslateSystemColors = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.GridEXPrintDocument1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Views .gxl | *.gxl|All Files|*.*"
        Me.OpenFileDialog1.InitialDirectory = "C:\AMS3000\LAYOUTS\"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Views .gxl | *.gxl|All Files|*.*"
        Me.SaveFileDialog1.InitialDirectory = "C:\AMS3000\LAYOUTS\"
        '
        'ImageList_ProgList
        '
        Me.ImageList_ProgList.ImageStream = CType(resources.GetObject("ImageList_ProgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_ProgList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_ProgList.Images.SetKeyName(0, "")
        Me.ImageList_ProgList.Images.SetKeyName(1, "")
        Me.ImageList_ProgList.Images.SetKeyName(2, "")
        Me.ImageList_ProgList.Images.SetKeyName(3, "")
        Me.ImageList_ProgList.Images.SetKeyName(4, "")
        Me.ImageList_ProgList.Images.SetKeyName(5, "")
        Me.ImageList_ProgList.Images.SetKeyName(6, "")
        Me.ImageList_ProgList.Images.SetKeyName(7, "")
        Me.ImageList_ProgList.Images.SetKeyName(8, "")
        Me.ImageList_ProgList.Images.SetKeyName(9, "")
        Me.ImageList_ProgList.Images.SetKeyName(10, "")
        Me.ImageList_ProgList.Images.SetKeyName(11, "")
        Me.ImageList_ProgList.Images.SetKeyName(12, "")
        Me.ImageList_ProgList.Images.SetKeyName(13, "")
        Me.ImageList_ProgList.Images.SetKeyName(14, "")
        Me.ImageList_ProgList.Images.SetKeyName(15, "")
        Me.ImageList_ProgList.Images.SetKeyName(16, "")
        Me.ImageList_ProgList.Images.SetKeyName(17, "")
        Me.ImageList_ProgList.Images.SetKeyName(18, "")
        Me.ImageList_ProgList.Images.SetKeyName(19, "")
        Me.ImageList_ProgList.Images.SetKeyName(20, "")
        Me.ImageList_ProgList.Images.SetKeyName(21, "")
        Me.ImageList_ProgList.Images.SetKeyName(22, "")
        Me.ImageList_ProgList.Images.SetKeyName(23, "")
        Me.ImageList_ProgList.Images.SetKeyName(24, "")
        Me.ImageList_ProgList.Images.SetKeyName(25, "")
        '
        'ImageListMenu
        '
        Me.ImageListMenu.ImageStream = CType(resources.GetObject("ImageListMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMenu.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMenu.Images.SetKeyName(0, "")
        Me.ImageListMenu.Images.SetKeyName(1, "")
        Me.ImageListMenu.Images.SetKeyName(2, "")
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.AllowPanelDrag = False
        Me.UiPanelManager1.AllowPanelDrop = False
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.DefaultPanelSettings.CaptionFormatStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiPanelManager1.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager1.DefaultPanelSettings.DarkCaptionFormatStyle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiPanelManager1.DefaultPanelSettings.LargeImageSize = New System.Drawing.Size(0, 0)
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.DisabledFormatStyle.BackColorGradient = System.Drawing.Color.Gray
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.FormatStyle.FontBold = CType(2, Janus.Windows.UI.TriState)
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.PressedFormatStyle.FontBold = CType(2, Janus.Windows.UI.TriState)
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UiPanelManager1.ImageList = Me.ImageList_ProgList
        Me.UiPanelManager1.TabbedMdiSettings.BorderColor = System.Drawing.Color.MediumBlue
        Me.UiPanelManager1.VisualStyleManager = Me.VisualStyleManager1
        '
        'uiPanelGroup1
        '
        Me.uiPanelGroup1.Id = New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405")
        Me.uiPanelAMS.Id = New System.Guid("f9678e24-42ae-4a7a-a830-74c9a5d5118f")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelAMS)
        Me.uiPanelProducts.Id = New System.Guid("320da291-5982-4020-8fc6-b5eddedf16b4")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelProducts)
        Me.uiPanelCommerce.Id = New System.Guid("2bda8109-59e4-4004-b84c-30f3da378f9d")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelCommerce)
        Me.uiPanelEDI.Id = New System.Guid("a09e3c7c-48d6-40b4-81ba-6c62fe07b0b4")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelEDI)
        Me.uiPanelProduction.Id = New System.Guid("bb65a6fb-dd00-49a1-b52e-2cad87695307")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelProduction)
        Me.uiPanelBilling.Id = New System.Guid("c49e2964-8fa3-49d5-bf56-727fad64cae1")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelBilling)
        Me.uiPanelShipping.Id = New System.Guid("9dc32923-3407-4591-9615-8c5e4562d6cb")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelShipping)
        Me.uiPanelAccounting.Id = New System.Guid("32d71f96-ba6a-4210-9661-a5b80fa1ef2b")
        Me.uiPanelGroup1.Panels.Add(Me.uiPanelAccounting)
        Me.UiPanelManager1.Panels.Add(Me.uiPanelGroup1)
        Me.uiPanelGroupMain.Id = New System.Guid("3818f74c-dc87-4ab0-aef4-ec216eb1843d")
        Me.uiPanelGroupMain.StaticGroup = True
        Me.uiPanelView.Id = New System.Guid("6cbbb084-5bea-416d-b3a4-47da81127cdd")
        Me.uiPanelGroupMain.Panels.Add(Me.uiPanelView)
        Me.uiPanelProgram.Id = New System.Guid("89fbf94d-788e-4b47-8000-29626940cba6")
        Me.uiPanelGroupMain.Panels.Add(Me.uiPanelProgram)
        Me.uiPanelReport.Id = New System.Guid("bb572049-2a20-4311-ac66-76fe9b537df1")
        Me.uiPanelGroupMain.Panels.Add(Me.uiPanelReport)
        Me.UiPanelManager1.Panels.Add(Me.uiPanelGroupMain)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), CType(4, Janus.Windows.UI.Dock.PanelGroupStyle), CType(0, Janus.Windows.UI.Dock.PanelDockStyle), False, New System.Drawing.Size(296, 571), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("f9678e24-42ae-4a7a-a830-74c9a5d5118f"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("320da291-5982-4020-8fc6-b5eddedf16b4"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2bda8109-59e4-4004-b84c-30f3da378f9d"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a09e3c7c-48d6-40b4-81ba-6c62fe07b0b4"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("bb65a6fb-dd00-49a1-b52e-2cad87695307"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("c49e2964-8fa3-49d5-bf56-727fad64cae1"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("9dc32923-3407-4591-9615-8c5e4562d6cb"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("32d71f96-ba6a-4210-9661-a5b80fa1ef2b"), New System.Guid("366d5f13-6f92-4d0b-bfd9-03cd57b44405"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("3818f74c-dc87-4ab0-aef4-ec216eb1843d"), CType(2, Janus.Windows.UI.Dock.PanelGroupStyle), CType(4, Janus.Windows.UI.Dock.PanelDockStyle), True, New System.Drawing.Size(521, 571), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6cbbb084-5bea-416d-b3a4-47da81127cdd"), New System.Guid("3818f74c-dc87-4ab0-aef4-ec216eb1843d"), 233, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("89fbf94d-788e-4b47-8000-29626940cba6"), New System.Guid("3818f74c-dc87-4ab0-aef4-ec216eb1843d"), 233, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("bb572049-2a20-4311-ac66-76fe9b537df1"), New System.Guid("3818f74c-dc87-4ab0-aef4-ec216eb1843d"), -1, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("f9678e24-42ae-4a7a-a830-74c9a5d5118f"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("320da291-5982-4020-8fc6-b5eddedf16b4"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2bda8109-59e4-4004-b84c-30f3da378f9d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a09e3c7c-48d6-40b4-81ba-6c62fe07b0b4"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("bb65a6fb-dd00-49a1-b52e-2cad87695307"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("c49e2964-8fa3-49d5-bf56-727fad64cae1"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("9dc32923-3407-4591-9615-8c5e4562d6cb"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("32d71f96-ba6a-4210-9661-a5b80fa1ef2b"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("3818f74c-dc87-4ab0-aef4-ec216eb1843d"), CType(2, Janus.Windows.UI.Dock.PanelGroupStyle), True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6cbbb084-5bea-416d-b3a4-47da81127cdd"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("89fbf94d-788e-4b47-8000-29626940cba6"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("bb572049-2a20-4311-ac66-76fe9b537df1"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        JanusColorScheme1.ActiveCaptionColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        JanusColorScheme1.ActiveCaptionTextColor = System.Drawing.Color.White
        JanusColorScheme1.ControlColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        JanusColorScheme1.ControlDarkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        JanusColorScheme1.ControlTextColor = System.Drawing.Color.Black
        JanusColorScheme1.GrayTextColor = System.Drawing.Color.Gray
        JanusColorScheme1.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        JanusColorScheme1.HighlightTextColor = System.Drawing.Color.White
        JanusColorScheme1.InfoColor = System.Drawing.Color.White
        JanusColorScheme1.InfoTextColor = System.Drawing.Color.Black
        JanusColorScheme1.MenuColor = System.Drawing.Color.White
        JanusColorScheme1.MenuTextColor = System.Drawing.Color.Black
        JanusColorScheme1.Name = "LANREROBlue"
        JanusColorScheme1.WindowColor = System.Drawing.Color.White
        JanusColorScheme1.WindowTextColor = System.Drawing.Color.Black
        Me.VisualStyleManager1.ColorSchemes.Add(JanusColorScheme1)
        Me.VisualStyleManager1.DefaultColorScheme = "LANREROBlue"
        '
        'uiPanelGroup1
        '
        Me.uiPanelGroup1.AllowPanelDrag = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelGroup1.AllowPanelDrop = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelGroup1.BackColor = System.Drawing.Color.White
        Me.uiPanelGroup1.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelGroup1.GroupStyle = CType(4, Janus.Windows.UI.Dock.PanelGroupStyle)
        Me.uiPanelGroup1.Location = New System.Drawing.Point(3, 55)
        Me.uiPanelGroup1.Name = "uiPanelGroup1"
        Me.uiPanelGroup1.SelectedPanel = Me.uiPanelAMS
        Me.uiPanelGroup1.ShowOutlookNavigatorConfigureMenu = False
        Me.uiPanelGroup1.Size = New System.Drawing.Size(296, 571)
        Me.uiPanelGroup1.TabIndex = 14
        Me.uiPanelGroup1.TabStateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelGroup1.TabStateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.uiPanelGroup1.TabStateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelGroup1.TabStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelGroup1.VisibleOutlookButtons = CType(0, Janus.Windows.UI.Dock.OutlookNavigationButtonType)
        '
        'uiPanelAMS
        '
        Me.uiPanelAMS.BackColor = System.Drawing.Color.White
        Me.uiPanelAMS.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelAMS.Enabled = False
        Me.uiPanelAMS.Image = CType(resources.GetObject("uiPanelAMS.Image"), System.Drawing.Image)
        Me.uiPanelAMS.ImageIndex = 22
        Me.uiPanelAMS.InnerContainer = Me.uiPanelAMSContainer
        Me.uiPanelAMS.LargeImage = CType(resources.GetObject("uiPanelAMS.LargeImage"), System.Drawing.Image)
        Me.uiPanelAMS.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelAMS.Name = "uiPanelAMS"
        Me.uiPanelAMS.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelAMS.TabIndex = 4
        Me.uiPanelAMS.Text = "Apparel Management"
        '
        'uiPanelAMSContainer
        '
        Me.uiPanelAMSContainer.Controls.Add(Me.UiTab1)
        Me.uiPanelAMSContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelAMSContainer.Name = "uiPanelAMSContainer"
        Me.uiPanelAMSContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelAMSContainer.TabIndex = 0
        '
        'UiTab1
        '
        Me.UiTab1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTab1.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTab1.ImageList = Me.imlToolbarIcons
        Me.UiTab1.Location = New System.Drawing.Point(0, 0)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTab1.Size = New System.Drawing.Size(290, 509)
        Me.UiTab1.TabIndex = 1
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2})
        Me.UiTab1.TabStripAlignment = CType(3, Janus.Windows.UI.Tab.TabStripAlignment)
        Me.UiTab1.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()

    End Sub

End Class
