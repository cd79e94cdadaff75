#Region " Imports "

Imports R1AXCTRLLib
Imports InfoWin.UserControlInfoGrid
Imports System.Net.Dns
Imports Type = Interop.Reflection1.Type

#End Region

Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReflectionUserControl))
        Dim UiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Me.UiProgressBar1 = New Janus.Windows.EditControls.UIProgressBar()
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelInfo = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelInfoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.UserControlInfoGrid2 = New InfoWin.UserControlInfoGrid()
        Me.uiPanelGroupMain = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiTabMain = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiTabMainContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.AxR1winCtrl1 = New AxR1AXCTRLLib.AxR1winCtrl()
        Me.uiTabTasks = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiTabTasksContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TaskGrid1 = New AltaTec.TaskGrid()
        Me.uiPanelPhoto = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelPhotoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Photos1 = New LANREROPhoto.Photos()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblPicKeyItem3 = New System.Windows.Forms.Label()
        Me.lblPicKeyItem2 = New System.Windows.Forms.Label()
        Me.lblPicKeyItem1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UiButtonPicture = New Janus.Windows.EditControls.UIButton()
        Me.txtPicKeyItem3 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtPicKeyItem2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtPicKeyItem1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.uiPanelDocs = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelDocsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblKeyItem3 = New System.Windows.Forms.Label()
        Me.lblKeyItem2 = New System.Windows.Forms.Label()
        Me.lblKeyItem1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UiButtonReport = New Janus.Windows.EditControls.UIButton()
        Me.txtKeyItem3 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtKeyItem2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtKeyItem1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.uiPanelNotes = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelNotesContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.txt_Notes = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.AMS2_STYLES_NETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StyleNotesDataSet = New VelveTec.StyleNotesDataSet()
        Me.AMS2_STYLES_NETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AMS2_STYLES_NETBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblNoteItem3 = New System.Windows.Forms.Label()
        Me.lblNoteItem2 = New System.Windows.Forms.Label()
        Me.lblNoteItem1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UiButton1 = New Janus.Windows.EditControls.UIButton()
        Me.txtNoteItem3 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtNoteItem2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtNoteItem1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.UiContextMenu1 = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.CommandExit1 = New Janus.Windows.UI.CommandBars.UICommand("CommandExit")
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.CommandExit = New Janus.Windows.UI.CommandBars.UICommand("CommandExit")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AMS2_STYLES_NETTableAdapter = New VelveTec.StyleNotesDataSetTableAdapters.AMS2_STYLES_NETTableAdapter()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerRPT = New System.ComponentModel.BackgroundWorker()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelInfo.SuspendLayout()
        Me.uiPanelInfoContainer.SuspendLayout()
        CType(Me.uiPanelGroupMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelGroupMain.SuspendLayout()
        CType(Me.uiTabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTabMain.SuspendLayout()
        Me.uiTabMainContainer.SuspendLayout()
        CType(Me.AxR1winCtrl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiTabTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTabTasks.SuspendLayout()
        Me.uiTabTasksContainer.SuspendLayout()
        CType(Me.uiPanelPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelPhoto.SuspendLayout()
        Me.uiPanelPhotoContainer.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.uiPanelDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelDocs.SuspendLayout()
        Me.uiPanelDocsContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.uiPanelNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelNotes.SuspendLayout()
        Me.uiPanelNotesContainer.SuspendLayout()
        CType(Me.AMS2_STYLES_NETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleNotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMS2_STYLES_NETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AMS2_STYLES_NETBindingNavigator.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.UiStatusBar1.SuspendLayout()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiProgressBar1
        '
        Me.UiProgressBar1.BackgroundFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiProgressBar1.BackgroundFormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiProgressBar1.BackgroundFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UiProgressBar1.BorderStyle = Janus.Windows.UI.BorderStyle.None
        Me.UiProgressBar1.FlatBorderColor = System.Drawing.Color.White
        Me.UiProgressBar1.Location = New System.Drawing.Point(3, 2)
        Me.UiProgressBar1.Name = "UiProgressBar1"
        Me.UiProgressBar1.ProgressFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UiProgressBar1.ProgressFormatStyle.BackColorGradient = System.Drawing.Color.Yellow
        Me.UiProgressBar1.ProgressFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.UiProgressBar1.Size = New System.Drawing.Size(332, 19)
        Me.UiProgressBar1.TabIndex = 5
        Me.UiProgressBar1.Value = 50
        Me.UiProgressBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.DisabledFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.DisabledFormatStyle.BackColorGradient = System.Drawing.SystemColors.GrayText
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.DefaultPanelSettings.TabStateStyles.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UiPanelManager1.TabbedMdiSettings.TabStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiPanelManager1.TabbedMdiSettings.TabStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.TabbedMdiSettings.TabStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UiPanelManager1.TabbedMdiSettings.TabStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.TabbedMdiSettings.TabStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.UiPanelManager1.TabbedMdiSettings.TabStateStyles.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UiPanelManager1.UseThemes = False
        '
        'uiPanelInfo
        '
        Me.uiPanelInfo.Id = New System.Guid("b05b37cc-f850-4ee2-960b-cfe2716d99c2")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelInfo)
        '
        'uiPanelGroupMain
        '
        Me.uiPanelGroupMain.Id = New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f")
        Me.uiPanelGroupMain.StaticGroup = True
        '
        'uiTabMain
        '
        Me.uiTabMain.Id = New System.Guid("25c23730-5190-44fd-910f-f48fec535c53")
        Me.uiPanelGroupMain.Panels.Add(Me.uiTabMain)
        '
        'uiTabTasks
        '
        Me.uiTabTasks.Id = New System.Guid("527647f4-7a28-45ed-8ea8-9629b1cf98c2")
        Me.uiPanelGroupMain.Panels.Add(Me.uiTabTasks)
        '
        'uiPanelPhoto
        '
        Me.uiPanelPhoto.Id = New System.Guid("ae05f9cf-a0fc-4698-b0f4-a1f1a4ee6ccf")
        Me.uiPanelGroupMain.Panels.Add(Me.uiPanelPhoto)
        '
        'uiPanelDocs
        '
        Me.uiPanelDocs.Id = New System.Guid("1f9100c7-162b-4165-b3aa-60e10b2baa5d")
        Me.uiPanelGroupMain.Panels.Add(Me.uiPanelDocs)
        '
        'uiPanelNotes
        '
        Me.uiPanelNotes.Id = New System.Guid("d1e1ffef-bde8-4c9f-a041-1a3ebe6c1603")
        Me.uiPanelGroupMain.Panels.Add(Me.uiPanelNotes)
        Me.UiPanelManager1.Panels.Add(Me.uiPanelGroupMain)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("b05b37cc-f850-4ee2-960b-cfe2716d99c2"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(194, 443), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(472, 443), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("25c23730-5190-44fd-910f-f48fec535c53"), New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("527647f4-7a28-45ed-8ea8-9629b1cf98c2"), New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("ae05f9cf-a0fc-4698-b0f4-a1f1a4ee6ccf"), New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("1f9100c7-162b-4165-b3aa-60e10b2baa5d"), New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("d1e1ffef-bde8-4c9f-a041-1a3ebe6c1603"), New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), -1, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b05b37cc-f850-4ee2-960b-cfe2716d99c2"), New System.Drawing.Point(330, 237), New System.Drawing.Size(194, 194), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("51c58a18-b808-4758-9ad8-0634755a7f5f"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("25c23730-5190-44fd-910f-f48fec535c53"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("527647f4-7a28-45ed-8ea8-9629b1cf98c2"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("ae05f9cf-a0fc-4698-b0f4-a1f1a4ee6ccf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("1f9100c7-162b-4165-b3aa-60e10b2baa5d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("d1e1ffef-bde8-4c9f-a041-1a3ebe6c1603"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelInfo
        '
        Me.uiPanelInfo.FloatingLocation = New System.Drawing.Point(330, 237)
        Me.uiPanelInfo.FloatingSize = New System.Drawing.Size(194, 194)
        Me.uiPanelInfo.InnerContainer = Me.uiPanelInfoContainer
        Me.uiPanelInfo.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.uiPanelInfo.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.uiPanelInfo.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.uiPanelInfo.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelInfo.Name = "uiPanelInfo"
        Me.uiPanelInfo.Size = New System.Drawing.Size(194, 443)
        Me.uiPanelInfo.TabIndex = 4
        Me.uiPanelInfo.Text = "Info"
        '
        'uiPanelInfoContainer
        '
        Me.uiPanelInfoContainer.Controls.Add(Me.UserControlInfoGrid2)
        Me.uiPanelInfoContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPanelInfoContainer.Name = "uiPanelInfoContainer"
        Me.uiPanelInfoContainer.Size = New System.Drawing.Size(188, 419)
        Me.uiPanelInfoContainer.TabIndex = 0
        '
        'UserControlInfoGrid2
        '
        Me.UserControlInfoGrid2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UserControlInfoGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlInfoGrid2.Location = New System.Drawing.Point(0, 0)
        Me.UserControlInfoGrid2.Name = "UserControlInfoGrid2"
        Me.UserControlInfoGrid2.ProgramName = Nothing
        Me.UserControlInfoGrid2.Size = New System.Drawing.Size(188, 419)
        Me.UserControlInfoGrid2.TabIndex = 0
        Me.UserControlInfoGrid2.WhatToList = Nothing
        '
        'uiPanelGroupMain
        '
        Me.uiPanelGroupMain.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.UiCommandManager1.SetContextMenu(Me.uiPanelGroupMain, Me.UiContextMenu1)
        Me.uiPanelGroupMain.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.uiPanelGroupMain.Location = New System.Drawing.Point(197, 3)
        Me.uiPanelGroupMain.Name = "uiPanelGroupMain"
        Me.uiPanelGroupMain.SelectedPanel = Me.uiTabMain
        Me.uiPanelGroupMain.Size = New System.Drawing.Size(472, 443)
        Me.uiPanelGroupMain.TabIndex = 4
        Me.uiPanelGroupMain.Text = "Panel 0"
        '
        'uiTabMain
        '
        Me.uiTabMain.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.UiCommandManager1.SetContextMenu(Me.uiTabMain, Me.UiContextMenu1)
        Me.uiTabMain.InnerContainer = Me.uiTabMainContainer
        Me.uiTabMain.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.uiTabMain.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.uiTabMain.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.uiTabMain.Location = New System.Drawing.Point(0, 0)
        Me.uiTabMain.Name = "uiTabMain"
        Me.uiTabMain.Size = New System.Drawing.Size(472, 424)
        Me.uiTabMain.TabIndex = 4
        Me.uiTabMain.Text = "Main"
        '
        'uiTabMainContainer
        '
        Me.uiTabMainContainer.AutoScroll = True
        Me.uiTabMainContainer.Controls.Add(Me.AxR1winCtrl1)
        Me.uiTabMainContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiTabMainContainer.Name = "uiTabMainContainer"
        Me.uiTabMainContainer.Size = New System.Drawing.Size(470, 423)
        Me.uiTabMainContainer.TabIndex = 0
        '
        'AxR1winCtrl1
        '
        Me.AxR1winCtrl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxR1winCtrl1.Enabled = True
        Me.AxR1winCtrl1.Location = New System.Drawing.Point(0, 0)
        Me.AxR1winCtrl1.Name = "AxR1winCtrl1"
        Me.AxR1winCtrl1.OcxState = CType(resources.GetObject("AxR1winCtrl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxR1winCtrl1.Size = New System.Drawing.Size(470, 423)
        Me.AxR1winCtrl1.TabIndex = 6
        Me.AxR1winCtrl1.Visible = False
        '
        'uiTabTasks
        '
        Me.uiTabTasks.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiTabTasks.InnerContainer = Me.uiTabTasksContainer
        Me.uiTabTasks.Location = New System.Drawing.Point(0, 0)
        Me.uiTabTasks.Name = "uiTabTasks"
        Me.uiTabTasks.Size = New System.Drawing.Size(472, 424)
        Me.uiTabTasks.TabIndex = 4
        Me.uiTabTasks.Text = "Tasks"
        '
        'uiTabTasksContainer
        '
        Me.uiTabTasksContainer.Controls.Add(Me.TaskGrid1)
        Me.uiTabTasksContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiTabTasksContainer.Name = "uiTabTasksContainer"
        Me.uiTabTasksContainer.Size = New System.Drawing.Size(470, 423)
        Me.uiTabTasksContainer.TabIndex = 0
        '
        'TaskGrid1
        '
        Me.TaskGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGrid1.Location = New System.Drawing.Point(0, 0)
        Me.TaskGrid1.Name = "TaskGrid1"
        Me.TaskGrid1.ProjectName = Nothing
        Me.TaskGrid1.Size = New System.Drawing.Size(470, 423)
        Me.TaskGrid1.TabIndex = 0
        '
        'uiPanelPhoto
        '
        Me.uiPanelPhoto.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelPhoto.InnerContainer = Me.uiPanelPhotoContainer
        Me.uiPanelPhoto.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelPhoto.Name = "uiPanelPhoto"
        Me.uiPanelPhoto.Size = New System.Drawing.Size(472, 424)
        Me.uiPanelPhoto.TabIndex = 4
        Me.uiPanelPhoto.Text = "Images"
        '
        'uiPanelPhotoContainer
        '
        Me.uiPanelPhotoContainer.Controls.Add(Me.Photos1)
        Me.uiPanelPhotoContainer.Controls.Add(Me.Panel2)
        Me.uiPanelPhotoContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelPhotoContainer.Name = "uiPanelPhotoContainer"
        Me.uiPanelPhotoContainer.Size = New System.Drawing.Size(470, 423)
        Me.uiPanelPhotoContainer.TabIndex = 0
        '
        'Photos1
        '
        Me.Photos1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Photos1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Photos1.FullScreen = False
        Me.Photos1.Location = New System.Drawing.Point(0, 40)
        Me.Photos1.Name = "Photos1"
        Me.Photos1.Size = New System.Drawing.Size(470, 383)
        Me.Photos1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblPicKeyItem3)
        Me.Panel2.Controls.Add(Me.lblPicKeyItem2)
        Me.Panel2.Controls.Add(Me.lblPicKeyItem1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.UiButtonPicture)
        Me.Panel2.Controls.Add(Me.txtPicKeyItem3)
        Me.Panel2.Controls.Add(Me.txtPicKeyItem2)
        Me.Panel2.Controls.Add(Me.txtPicKeyItem1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(470, 40)
        Me.Panel2.TabIndex = 2
        '
        'lblPicKeyItem3
        '
        Me.lblPicKeyItem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPicKeyItem3.ForeColor = System.Drawing.Color.DimGray
        Me.lblPicKeyItem3.Location = New System.Drawing.Point(152, 0)
        Me.lblPicKeyItem3.Name = "lblPicKeyItem3"
        Me.lblPicKeyItem3.Size = New System.Drawing.Size(64, 16)
        Me.lblPicKeyItem3.TabIndex = 7
        Me.lblPicKeyItem3.Text = "Style"
        Me.lblPicKeyItem3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblPicKeyItem3.Visible = False
        '
        'lblPicKeyItem2
        '
        Me.lblPicKeyItem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPicKeyItem2.ForeColor = System.Drawing.Color.DimGray
        Me.lblPicKeyItem2.Location = New System.Drawing.Point(80, 0)
        Me.lblPicKeyItem2.Name = "lblPicKeyItem2"
        Me.lblPicKeyItem2.Size = New System.Drawing.Size(64, 16)
        Me.lblPicKeyItem2.TabIndex = 6
        Me.lblPicKeyItem2.Text = "Color"
        Me.lblPicKeyItem2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblPicKeyItem2.Visible = False
        '
        'lblPicKeyItem1
        '
        Me.lblPicKeyItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPicKeyItem1.ForeColor = System.Drawing.Color.DimGray
        Me.lblPicKeyItem1.Location = New System.Drawing.Point(8, 0)
        Me.lblPicKeyItem1.Name = "lblPicKeyItem1"
        Me.lblPicKeyItem1.Size = New System.Drawing.Size(64, 16)
        Me.lblPicKeyItem1.TabIndex = 5
        Me.lblPicKeyItem1.Text = "Style"
        Me.lblPicKeyItem1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblPicKeyItem1.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(336, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "View"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UiButtonPicture
        '
        Me.UiButtonPicture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiButtonPicture.Image = CType(resources.GetObject("UiButtonPicture.Image"), System.Drawing.Image)
        Me.UiButtonPicture.Location = New System.Drawing.Point(440, 8)
        Me.UiButtonPicture.Name = "UiButtonPicture"
        Me.UiButtonPicture.Size = New System.Drawing.Size(24, 23)
        Me.UiButtonPicture.TabIndex = 3
        Me.UiButtonPicture.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtPicKeyItem3
        '
        Me.txtPicKeyItem3.Location = New System.Drawing.Point(152, 16)
        Me.txtPicKeyItem3.Name = "txtPicKeyItem3"
        Me.txtPicKeyItem3.Size = New System.Drawing.Size(64, 20)
        Me.txtPicKeyItem3.TabIndex = 2
        Me.txtPicKeyItem3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPicKeyItem3.Visible = False
        Me.txtPicKeyItem3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtPicKeyItem2
        '
        Me.txtPicKeyItem2.Location = New System.Drawing.Point(80, 16)
        Me.txtPicKeyItem2.Name = "txtPicKeyItem2"
        Me.txtPicKeyItem2.Size = New System.Drawing.Size(64, 20)
        Me.txtPicKeyItem2.TabIndex = 1
        Me.txtPicKeyItem2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPicKeyItem2.Visible = False
        Me.txtPicKeyItem2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtPicKeyItem1
        '
        Me.txtPicKeyItem1.Location = New System.Drawing.Point(8, 16)
        Me.txtPicKeyItem1.Name = "txtPicKeyItem1"
        Me.txtPicKeyItem1.Size = New System.Drawing.Size(64, 20)
        Me.txtPicKeyItem1.TabIndex = 0
        Me.txtPicKeyItem1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPicKeyItem1.Visible = False
        Me.txtPicKeyItem1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'uiPanelDocs
        '
        Me.uiPanelDocs.BackColor = System.Drawing.Color.Gainsboro
        Me.uiPanelDocs.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelDocs.InnerContainer = Me.uiPanelDocsContainer
        Me.uiPanelDocs.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.uiPanelDocs.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.uiPanelDocs.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.uiPanelDocs.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocs.Name = "uiPanelDocs"
        Me.uiPanelDocs.Size = New System.Drawing.Size(472, 424)
        Me.uiPanelDocs.TabIndex = 4
        Me.uiPanelDocs.Text = "Documents"
        '
        'uiPanelDocsContainer
        '
        Me.uiPanelDocsContainer.Controls.Add(Me.CrystalReportViewer1)
        Me.uiPanelDocsContainer.Controls.Add(Me.Panel1)
        Me.uiPanelDocsContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelDocsContainer.Name = "uiPanelDocsContainer"
        Me.uiPanelDocsContainer.Size = New System.Drawing.Size(470, 423)
        Me.uiPanelDocsContainer.TabIndex = 0
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 40)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(470, 383)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.lblKeyItem3)
        Me.Panel1.Controls.Add(Me.lblKeyItem2)
        Me.Panel1.Controls.Add(Me.lblKeyItem1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.UiButtonReport)
        Me.Panel1.Controls.Add(Me.txtKeyItem3)
        Me.Panel1.Controls.Add(Me.txtKeyItem2)
        Me.Panel1.Controls.Add(Me.txtKeyItem1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(470, 40)
        Me.Panel1.TabIndex = 1
        '
        'lblKeyItem3
        '
        Me.lblKeyItem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyItem3.ForeColor = System.Drawing.Color.DimGray
        Me.lblKeyItem3.Location = New System.Drawing.Point(152, 0)
        Me.lblKeyItem3.Name = "lblKeyItem3"
        Me.lblKeyItem3.Size = New System.Drawing.Size(64, 16)
        Me.lblKeyItem3.TabIndex = 7
        Me.lblKeyItem3.Text = "Style"
        Me.lblKeyItem3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblKeyItem3.Visible = False
        '
        'lblKeyItem2
        '
        Me.lblKeyItem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyItem2.ForeColor = System.Drawing.Color.DimGray
        Me.lblKeyItem2.Location = New System.Drawing.Point(80, 0)
        Me.lblKeyItem2.Name = "lblKeyItem2"
        Me.lblKeyItem2.Size = New System.Drawing.Size(64, 16)
        Me.lblKeyItem2.TabIndex = 6
        Me.lblKeyItem2.Text = "Color"
        Me.lblKeyItem2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblKeyItem2.Visible = False
        '
        'lblKeyItem1
        '
        Me.lblKeyItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyItem1.ForeColor = System.Drawing.Color.DimGray
        Me.lblKeyItem1.Location = New System.Drawing.Point(8, 0)
        Me.lblKeyItem1.Name = "lblKeyItem1"
        Me.lblKeyItem1.Size = New System.Drawing.Size(64, 16)
        Me.lblKeyItem1.TabIndex = 5
        Me.lblKeyItem1.Text = "Style"
        Me.lblKeyItem1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblKeyItem1.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(336, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "View"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UiButtonReport
        '
        Me.UiButtonReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiButtonReport.Image = CType(resources.GetObject("UiButtonReport.Image"), System.Drawing.Image)
        Me.UiButtonReport.Location = New System.Drawing.Point(440, 8)
        Me.UiButtonReport.Name = "UiButtonReport"
        Me.UiButtonReport.Size = New System.Drawing.Size(24, 23)
        Me.UiButtonReport.TabIndex = 3
        Me.UiButtonReport.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtKeyItem3
        '
        Me.txtKeyItem3.Location = New System.Drawing.Point(152, 16)
        Me.txtKeyItem3.Name = "txtKeyItem3"
        Me.txtKeyItem3.Size = New System.Drawing.Size(64, 20)
        Me.txtKeyItem3.TabIndex = 2
        Me.txtKeyItem3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtKeyItem3.Visible = False
        Me.txtKeyItem3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtKeyItem2
        '
        Me.txtKeyItem2.Location = New System.Drawing.Point(80, 16)
        Me.txtKeyItem2.Name = "txtKeyItem2"
        Me.txtKeyItem2.Size = New System.Drawing.Size(64, 20)
        Me.txtKeyItem2.TabIndex = 1
        Me.txtKeyItem2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtKeyItem2.Visible = False
        Me.txtKeyItem2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtKeyItem1
        '
        Me.txtKeyItem1.Location = New System.Drawing.Point(8, 16)
        Me.txtKeyItem1.Name = "txtKeyItem1"
        Me.txtKeyItem1.Size = New System.Drawing.Size(64, 20)
        Me.txtKeyItem1.TabIndex = 0
        Me.txtKeyItem1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtKeyItem1.Visible = False
        Me.txtKeyItem1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'uiPanelNotes
        '
        Me.uiPanelNotes.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelNotes.InnerContainer = Me.uiPanelNotesContainer
        Me.uiPanelNotes.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelNotes.Name = "uiPanelNotes"
        Me.uiPanelNotes.Size = New System.Drawing.Size(472, 424)
        Me.uiPanelNotes.TabIndex = 4
        Me.uiPanelNotes.Text = "Notes"
        '
        'uiPanelNotesContainer
        '
        Me.uiPanelNotesContainer.BackColor = System.Drawing.Color.LightYellow
        Me.uiPanelNotesContainer.Controls.Add(Me.txt_Notes)
        Me.uiPanelNotesContainer.Controls.Add(Me.AMS2_STYLES_NETBindingNavigator)
        Me.uiPanelNotesContainer.Controls.Add(Me.Panel3)
        Me.uiPanelNotesContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelNotesContainer.Name = "uiPanelNotesContainer"
        Me.uiPanelNotesContainer.Size = New System.Drawing.Size(470, 423)
        Me.uiPanelNotesContainer.TabIndex = 0
        '
        'txt_Notes
        '
        Me.txt_Notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Notes.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.txt_Notes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AMS2_STYLES_NETBindingSource, "NOTES", True))
        Me.txt_Notes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_Notes.Location = New System.Drawing.Point(0, 65)
        Me.txt_Notes.Multiline = True
        Me.txt_Notes.Name = "txt_Notes"
        Me.txt_Notes.Size = New System.Drawing.Size(470, 358)
        Me.txt_Notes.TabIndex = 3
        Me.txt_Notes.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Notes.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'AMS2_STYLES_NETBindingSource
        '
        Me.AMS2_STYLES_NETBindingSource.DataMember = "AMS2_STYLES_NET"
        Me.AMS2_STYLES_NETBindingSource.DataSource = Me.StyleNotesDataSet
        '
        'StyleNotesDataSet
        '
        Me.StyleNotesDataSet.DataSetName = "StyleNotesDataSet"
        Me.StyleNotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AMS2_STYLES_NETBindingNavigator
        '
        Me.AMS2_STYLES_NETBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AMS2_STYLES_NETBindingNavigator.BindingSource = Me.AMS2_STYLES_NETBindingSource
        Me.AMS2_STYLES_NETBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AMS2_STYLES_NETBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.AMS2_STYLES_NETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.AMS2_STYLES_NETBindingNavigatorSaveItem})
        Me.AMS2_STYLES_NETBindingNavigator.Location = New System.Drawing.Point(0, 40)
        Me.AMS2_STYLES_NETBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AMS2_STYLES_NETBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AMS2_STYLES_NETBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AMS2_STYLES_NETBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AMS2_STYLES_NETBindingNavigator.Name = "AMS2_STYLES_NETBindingNavigator"
        Me.AMS2_STYLES_NETBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AMS2_STYLES_NETBindingNavigator.Size = New System.Drawing.Size(470, 25)
        Me.AMS2_STYLES_NETBindingNavigator.TabIndex = 6
        Me.AMS2_STYLES_NETBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'AMS2_STYLES_NETBindingNavigatorSaveItem
        '
        Me.AMS2_STYLES_NETBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AMS2_STYLES_NETBindingNavigatorSaveItem.Image = CType(resources.GetObject("AMS2_STYLES_NETBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AMS2_STYLES_NETBindingNavigatorSaveItem.Name = "AMS2_STYLES_NETBindingNavigatorSaveItem"
        Me.AMS2_STYLES_NETBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AMS2_STYLES_NETBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.lblNoteItem3)
        Me.Panel3.Controls.Add(Me.lblNoteItem2)
        Me.Panel3.Controls.Add(Me.lblNoteItem1)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.UiButton1)
        Me.Panel3.Controls.Add(Me.txtNoteItem3)
        Me.Panel3.Controls.Add(Me.txtNoteItem2)
        Me.Panel3.Controls.Add(Me.txtNoteItem1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(470, 40)
        Me.Panel3.TabIndex = 2
        '
        'lblNoteItem3
        '
        Me.lblNoteItem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoteItem3.ForeColor = System.Drawing.Color.DimGray
        Me.lblNoteItem3.Location = New System.Drawing.Point(152, 0)
        Me.lblNoteItem3.Name = "lblNoteItem3"
        Me.lblNoteItem3.Size = New System.Drawing.Size(64, 16)
        Me.lblNoteItem3.TabIndex = 7
        Me.lblNoteItem3.Text = "Style"
        Me.lblNoteItem3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblNoteItem3.Visible = False
        '
        'lblNoteItem2
        '
        Me.lblNoteItem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoteItem2.ForeColor = System.Drawing.Color.DimGray
        Me.lblNoteItem2.Location = New System.Drawing.Point(80, 0)
        Me.lblNoteItem2.Name = "lblNoteItem2"
        Me.lblNoteItem2.Size = New System.Drawing.Size(64, 16)
        Me.lblNoteItem2.TabIndex = 6
        Me.lblNoteItem2.Text = "Color"
        Me.lblNoteItem2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblNoteItem2.Visible = False
        '
        'lblNoteItem1
        '
        Me.lblNoteItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoteItem1.ForeColor = System.Drawing.Color.DimGray
        Me.lblNoteItem1.Location = New System.Drawing.Point(8, 0)
        Me.lblNoteItem1.Name = "lblNoteItem1"
        Me.lblNoteItem1.Size = New System.Drawing.Size(64, 16)
        Me.lblNoteItem1.TabIndex = 5
        Me.lblNoteItem1.Text = "Style"
        Me.lblNoteItem1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblNoteItem1.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(388, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 23)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "View"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UiButton1
        '
        Me.UiButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiButton1.Image = CType(resources.GetObject("UiButton1.Image"), System.Drawing.Image)
        Me.UiButton1.Location = New System.Drawing.Point(440, 8)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.Size = New System.Drawing.Size(24, 23)
        Me.UiButton1.TabIndex = 3
        Me.UiButton1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtNoteItem3
        '
        Me.txtNoteItem3.Location = New System.Drawing.Point(152, 16)
        Me.txtNoteItem3.Name = "txtNoteItem3"
        Me.txtNoteItem3.Size = New System.Drawing.Size(64, 20)
        Me.txtNoteItem3.TabIndex = 2
        Me.txtNoteItem3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtNoteItem3.Visible = False
        Me.txtNoteItem3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtNoteItem2
        '
        Me.txtNoteItem2.Location = New System.Drawing.Point(80, 16)
        Me.txtNoteItem2.Name = "txtNoteItem2"
        Me.txtNoteItem2.Size = New System.Drawing.Size(64, 20)
        Me.txtNoteItem2.TabIndex = 1
        Me.txtNoteItem2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtNoteItem2.Visible = False
        Me.txtNoteItem2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtNoteItem1
        '
        Me.txtNoteItem1.Location = New System.Drawing.Point(8, 16)
        Me.txtNoteItem1.Name = "txtNoteItem1"
        Me.txtNoteItem1.Size = New System.Drawing.Size(64, 20)
        Me.txtNoteItem1.TabIndex = 0
        Me.txtNoteItem1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtNoteItem1.Visible = False
        Me.txtNoteItem1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Controls.Add(Me.UiProgressBar1)
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 449)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        UiStatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel1.Control = Me.UiProgressBar1
        UiStatusBarPanel1.DrawBorder = False
        UiStatusBarPanel1.FormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        UiStatusBarPanel1.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        UiStatusBarPanel1.Key = ""
        UiStatusBarPanel1.PanelType = Janus.Windows.UI.StatusBar.StatusBarPanelType.ControlContainer
        UiStatusBarPanel1.ProgressBarValue = 0
        UiStatusBarPanel1.Width = 332
        UiStatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel2.DrawBorder = False
        UiStatusBarPanel2.Key = ""
        UiStatusBarPanel2.ProgressBarValue = 0
        UiStatusBarPanel2.Width = 332
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel1, UiStatusBarPanel2})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(672, 23)
        Me.UiStatusBar1.TabIndex = 2
        '
        'Timer1
        '
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandExit})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenu1})
        Me.UiCommandManager1.Id = New System.Guid("e494d866-0d05-4f96-89de-b3c6836ff897")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'UiContextMenu1
        '
        Me.UiContextMenu1.CommandManager = Me.UiCommandManager1
        Me.UiContextMenu1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandExit1})
        Me.UiContextMenu1.Key = "ContextMenu1"
        '
        'CommandExit1
        '
        Me.CommandExit1.Key = "CommandExit"
        Me.CommandExit1.Name = "CommandExit1"
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'CommandExit
        '
        Me.CommandExit.Key = "CommandExit"
        Me.CommandExit.Name = "CommandExit"
        Me.CommandExit.Text = "Exit"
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
        Me.TopRebar1.Size = New System.Drawing.Size(672, 0)
        '
        'Timer2
        '
        '
        'AMS2_STYLES_NETTableAdapter
        '
        Me.AMS2_STYLES_NETTableAdapter.ClearBeforeFill = True
        '
        'BackgroundWorker1
        '
        '
        'BackgroundWorker2
        '
        '
        'BackgroundWorkerRPT
        '
        '
        'ReflectionUserControl
        '
        Me.Controls.Add(Me.uiPanelGroupMain)
        Me.Controls.Add(Me.uiPanelInfo)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "ReflectionUserControl"
        Me.Size = New System.Drawing.Size(672, 472)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelInfo.ResumeLayout(False)
        Me.uiPanelInfoContainer.ResumeLayout(False)
        CType(Me.uiPanelGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelGroupMain.ResumeLayout(False)
        CType(Me.uiTabMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTabMain.ResumeLayout(False)
        Me.uiTabMainContainer.ResumeLayout(False)
        CType(Me.AxR1winCtrl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiTabTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTabTasks.ResumeLayout(False)
        Me.uiTabTasksContainer.ResumeLayout(False)
        CType(Me.uiPanelPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelPhoto.ResumeLayout(False)
        Me.uiPanelPhotoContainer.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.uiPanelDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelDocs.ResumeLayout(False)
        Me.uiPanelDocsContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.uiPanelNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelNotes.ResumeLayout(False)
        Me.uiPanelNotesContainer.ResumeLayout(False)
        Me.uiPanelNotesContainer.PerformLayout()
        CType(Me.AMS2_STYLES_NETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleNotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMS2_STYLES_NETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AMS2_STYLES_NETBindingNavigator.ResumeLayout(False)
        Me.AMS2_STYLES_NETBindingNavigator.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.UiStatusBar1.ResumeLayout(False)
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
