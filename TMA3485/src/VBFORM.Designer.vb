<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VBFORM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelInfo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelInfoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelMain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelProgram As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelProgramContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelTask As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelTaskContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelDocuments As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelDocumentsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents BackgroundWorkerODBC As System.ComponentModel.BackgroundWorker
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents TaskGrid1 As AltaTec.TaskGrid

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container

        Dim HOUSELabel As System.Windows.Forms.Label
        Dim AgreementLabel As System.Windows.Forms.Label
        Dim UiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim UiStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim UiStatusBarPanel3 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VBFORM))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelInfo = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelInfoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UserControlInfoGrid2 = New InfoWin.UserControlInfoGrid
        Me.uiPanelMain = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelProgram = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelProgramContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.AgreementTextBox = New System.Windows.Forms.TextBox
        Me.DALREREL_Import_AgreementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TMADataset = New TMA3485.TMADataset
        Me.HOUSETextBox = New System.Windows.Forms.TextBox
        Me.uiPanelTask = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelTaskContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.TaskGrid1 = New AltaTec.TaskGrid
        Me.uiPanelDocuments = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelDocumentsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.BackgroundWorkerODBC = New System.ComponentModel.BackgroundWorker
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DALREREL_Import_AgreementTableAdapter = New TMA3485.TMADatasetTableAdapters.DALREREL_Import_AgreementTableAdapter
        Me.DALREREL_Import_AgreementBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.DALREREL_Import_AgreementBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        HOUSELabel = New System.Windows.Forms.Label
        AgreementLabel = New System.Windows.Forms.Label
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelInfo.SuspendLayout()
        Me.uiPanelInfoContainer.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProgram.SuspendLayout()
        Me.uiPanelProgramContainer.SuspendLayout()
        CType(Me.DALREREL_Import_AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TMADataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelTask.SuspendLayout()
        Me.uiPanelTaskContainer.SuspendLayout()
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelDocuments.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DALREREL_Import_AgreementBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DALREREL_Import_AgreementBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'HOUSELabel
        '
        HOUSELabel.AutoSize = True
        HOUSELabel.BackColor = System.Drawing.Color.Transparent
        HOUSELabel.Location = New System.Drawing.Point(60, 37)
        HOUSELabel.Name = "HOUSELabel"
        HOUSELabel.Size = New System.Drawing.Size(48, 13)
        HOUSELabel.TabIndex = 0
        HOUSELabel.Text = "HOUSE:"
        '
        'AgreementLabel
        '
        AgreementLabel.AutoSize = True
        AgreementLabel.BackColor = System.Drawing.Color.Transparent
        AgreementLabel.Location = New System.Drawing.Point(50, 72)
        AgreementLabel.Name = "AgreementLabel"
        AgreementLabel.Size = New System.Drawing.Size(61, 13)
        AgreementLabel.TabIndex = 2
        AgreementLabel.Text = "Agreement:"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelInfo.Id = New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelInfo)
        Me.uiPanelMain.Id = New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2")
        Me.uiPanelMain.StaticGroup = True
        Me.uiPanelProgram.Id = New System.Guid("d4915900-2a7d-4df7-9bee-67fdac3abb44")
        Me.uiPanelMain.Panels.Add(Me.uiPanelProgram)
        Me.uiPanelTask.Id = New System.Guid("e4e7687b-fb80-4c78-9796-ee3c3bab3d58")
        Me.uiPanelMain.Panels.Add(Me.uiPanelTask)
        Me.uiPanelDocuments.Id = New System.Guid("8c1b5ed5-1478-4761-b33c-374683332f52")
        Me.uiPanelMain.Panels.Add(Me.uiPanelDocuments)
        Me.UiPanelManager1.Panels.Add(Me.uiPanelMain)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(200, 550), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(648, 534), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("d4915900-2a7d-4df7-9bee-67fdac3abb44"), New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("e4e7687b-fb80-4c78-9796-ee3c3bab3d58"), New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8c1b5ed5-1478-4761-b33c-374683332f52"), New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), -1, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00"), New System.Drawing.Point(330, 237), New System.Drawing.Size(194, 194), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("d4915900-2a7d-4df7-9bee-67fdac3abb44"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("e4e7687b-fb80-4c78-9796-ee3c3bab3d58"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8c1b5ed5-1478-4761-b33c-374683332f52"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelInfo
        '
        Me.uiPanelInfo.Closed = True
        Me.uiPanelInfo.FloatingLocation = New System.Drawing.Point(330, 237)
        Me.uiPanelInfo.FloatingSize = New System.Drawing.Size(194, 194)
        Me.uiPanelInfo.InnerContainer = Me.uiPanelInfoContainer
        Me.uiPanelInfo.InnerContainerFormatStyle.BackColor = System.Drawing.Color.White
        Me.uiPanelInfo.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelInfo.Name = "uiPanelInfo"
        Me.uiPanelInfo.Size = New System.Drawing.Size(200, 550)
        Me.uiPanelInfo.TabIndex = 4
        Me.uiPanelInfo.Text = "Info"
        '
        'uiPanelInfoContainer
        '
        Me.uiPanelInfoContainer.Controls.Add(Me.UserControlInfoGrid2)
        Me.uiPanelInfoContainer.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelInfoContainer.Name = "uiPanelInfoContainer"
        Me.uiPanelInfoContainer.Size = New System.Drawing.Size(200, 550)
        Me.uiPanelInfoContainer.TabIndex = 0
        '
        'UserControlInfoGrid2
        '
        Me.UserControlInfoGrid2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UserControlInfoGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlInfoGrid2.Location = New System.Drawing.Point(0, 0)
        Me.UserControlInfoGrid2.Name = "UserControlInfoGrid2"
        Me.UserControlInfoGrid2.ProgramName = Nothing
        Me.UserControlInfoGrid2.Size = New System.Drawing.Size(200, 550)
        Me.UserControlInfoGrid2.TabIndex = 0
        Me.UserControlInfoGrid2.WhatToList = Nothing
        '
        'uiPanelMain
        '
        Me.uiPanelMain.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed
        Me.uiPanelMain.Location = New System.Drawing.Point(3, 28)
        Me.uiPanelMain.Name = "uiPanelMain"
        Me.uiPanelMain.Size = New System.Drawing.Size(648, 534)
        Me.uiPanelMain.TabIndex = 4
        Me.uiPanelMain.Text = "Main"
        '
        'uiPanelProgram
        '
        Me.uiPanelProgram.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelProgram.InnerContainer = Me.uiPanelProgramContainer
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.HorizontalRasied
        Me.uiPanelProgram.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelProgram.Name = "uiPanelProgram"
        Me.uiPanelProgram.Size = New System.Drawing.Size(648, 515)
        Me.uiPanelProgram.TabIndex = 4
        Me.uiPanelProgram.Text = "Program"
        '
        'uiPanelProgramContainer
        '
        Me.uiPanelProgramContainer.Controls.Add(AgreementLabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.AgreementTextBox)
        Me.uiPanelProgramContainer.Controls.Add(HOUSELabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.HOUSETextBox)
        Me.uiPanelProgramContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelProgramContainer.Name = "uiPanelProgramContainer"
        Me.uiPanelProgramContainer.Size = New System.Drawing.Size(646, 514)
        Me.uiPanelProgramContainer.TabIndex = 0
        '
        'AgreementTextBox
        '
        Me.AgreementTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgreementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DALREREL_Import_AgreementBindingSource, "Agreement", True))
        Me.AgreementTextBox.Location = New System.Drawing.Point(117, 69)
        Me.AgreementTextBox.Multiline = True
        Me.AgreementTextBox.Name = "AgreementTextBox"
        Me.AgreementTextBox.Size = New System.Drawing.Size(469, 365)
        Me.AgreementTextBox.TabIndex = 3
        '
        'DALREREL_Import_AgreementBindingSource
        '
        Me.DALREREL_Import_AgreementBindingSource.DataMember = "DALREREL_Import_Agreement"
        Me.DALREREL_Import_AgreementBindingSource.DataSource = Me.TMADataset
        '
        'TMADataset
        '
        Me.TMADataset.DataSetName = "TMADataset"
        Me.TMADataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HOUSETextBox
        '
        Me.HOUSETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HOUSETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DALREREL_Import_AgreementBindingSource, "HOUSE", True))
        Me.HOUSETextBox.Location = New System.Drawing.Point(114, 34)
        Me.HOUSETextBox.MaxLength = 2
        Me.HOUSETextBox.Name = "HOUSETextBox"
        Me.HOUSETextBox.Size = New System.Drawing.Size(100, 20)
        Me.HOUSETextBox.TabIndex = 1
        '
        'uiPanelTask
        '
        Me.uiPanelTask.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelTask.InnerContainer = Me.uiPanelTaskContainer
        Me.uiPanelTask.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelTask.Name = "uiPanelTask"
        Me.uiPanelTask.Size = New System.Drawing.Size(648, 515)
        Me.uiPanelTask.TabIndex = 4
        Me.uiPanelTask.Text = "Task"
        '
        'uiPanelTaskContainer
        '
        Me.uiPanelTaskContainer.Controls.Add(Me.TaskGrid1)
        Me.uiPanelTaskContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelTaskContainer.Name = "uiPanelTaskContainer"
        Me.uiPanelTaskContainer.Size = New System.Drawing.Size(646, 514)
        Me.uiPanelTaskContainer.TabIndex = 0
        '
        'TaskGrid1
        '
        Me.TaskGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGrid1.Location = New System.Drawing.Point(0, 0)
        Me.TaskGrid1.Name = "TaskGrid1"
        Me.TaskGrid1.ProjectName = Nothing
        Me.TaskGrid1.Size = New System.Drawing.Size(646, 514)
        Me.TaskGrid1.TabIndex = 0
        '
        'uiPanelDocuments
        '
        Me.uiPanelDocuments.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelDocuments.InnerContainer = Me.uiPanelDocumentsContainer
        Me.uiPanelDocuments.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocuments.Name = "uiPanelDocuments"
        Me.uiPanelDocuments.Size = New System.Drawing.Size(648, 515)
        Me.uiPanelDocuments.TabIndex = 4
        Me.uiPanelDocuments.Text = "Document"
        '
        'uiPanelDocumentsContainer
        '
        Me.uiPanelDocumentsContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelDocumentsContainer.Name = "uiPanelDocumentsContainer"
        Me.uiPanelDocumentsContainer.Size = New System.Drawing.Size(646, 514)
        Me.uiPanelDocumentsContainer.TabIndex = 0
        '
        'BackgroundWorkerODBC
        '
        Me.BackgroundWorkerODBC.WorkerSupportsCancellation = True
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 565)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        UiStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel1.Key = ""
        UiStatusBarPanel1.PanelType = Janus.Windows.UI.StatusBar.StatusBarPanelType.ProgressBar
        UiStatusBarPanel1.ProgressBarValue = 0
        UiStatusBarPanel1.Visible = False
        UiStatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel2.DrawBorder = False
        UiStatusBarPanel2.Key = ""
        UiStatusBarPanel2.ProgressBarValue = 0
        UiStatusBarPanel2.Width = 316
        UiStatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        UiStatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel3.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel3.DrawBorder = False
        UiStatusBarPanel3.Key = ""
        UiStatusBarPanel3.ProgressBarValue = 0
        UiStatusBarPanel3.Text = "UserName"
        UiStatusBarPanel3.Width = 315
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel1, UiStatusBarPanel2, UiStatusBarPanel3})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(654, 23)
        Me.UiStatusBar1.TabIndex = 6
        Me.UiStatusBar1.UseThemes = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DALREREL_Import_AgreementTableAdapter
        '
        Me.DALREREL_Import_AgreementTableAdapter.ClearBeforeFill = True
        '
        'DALREREL_Import_AgreementBindingNavigator
        '
        Me.DALREREL_Import_AgreementBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DALREREL_Import_AgreementBindingNavigator.BindingSource = Me.DALREREL_Import_AgreementBindingSource
        Me.DALREREL_Import_AgreementBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DALREREL_Import_AgreementBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DALREREL_Import_AgreementBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DALREREL_Import_AgreementBindingNavigatorSaveItem})
        Me.DALREREL_Import_AgreementBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DALREREL_Import_AgreementBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DALREREL_Import_AgreementBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DALREREL_Import_AgreementBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DALREREL_Import_AgreementBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DALREREL_Import_AgreementBindingNavigator.Name = "DALREREL_Import_AgreementBindingNavigator"
        Me.DALREREL_Import_AgreementBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DALREREL_Import_AgreementBindingNavigator.Size = New System.Drawing.Size(654, 25)
        Me.DALREREL_Import_AgreementBindingNavigator.TabIndex = 7
        Me.DALREREL_Import_AgreementBindingNavigator.Text = "BindingNavigator1"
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
        'DALREREL_Import_AgreementBindingNavigatorSaveItem
        '
        Me.DALREREL_Import_AgreementBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DALREREL_Import_AgreementBindingNavigatorSaveItem.Image = CType(resources.GetObject("DALREREL_Import_AgreementBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DALREREL_Import_AgreementBindingNavigatorSaveItem.Name = "DALREREL_Import_AgreementBindingNavigatorSaveItem"
        Me.DALREREL_Import_AgreementBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DALREREL_Import_AgreementBindingNavigatorSaveItem.Text = "Save Data"
        '
        'VBFORM
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(654, 588)
        Me.Controls.Add(Me.uiPanelMain)
        Me.Controls.Add(Me.uiPanelInfo)
        Me.Controls.Add(Me.DALREREL_Import_AgreementBindingNavigator)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VBFORM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contract Terms Of Agreement"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelInfo.ResumeLayout(False)
        Me.uiPanelInfoContainer.ResumeLayout(False)
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMain.ResumeLayout(False)
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelProgram.ResumeLayout(False)
        Me.uiPanelProgramContainer.ResumeLayout(False)
        Me.uiPanelProgramContainer.PerformLayout()
        CType(Me.DALREREL_Import_AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TMADataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelTask.ResumeLayout(False)
        Me.uiPanelTaskContainer.ResumeLayout(False)
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelDocuments.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DALREREL_Import_AgreementBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DALREREL_Import_AgreementBindingNavigator.ResumeLayout(False)
        Me.DALREREL_Import_AgreementBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents DALREREL_Import_AgreementBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DALREREL_Import_AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TMADataset As TMA3485.TMADataset
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DALREREL_Import_AgreementBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DALREREL_Import_AgreementTableAdapter As TMA3485.TMADatasetTableAdapters.DALREREL_Import_AgreementTableAdapter
    Friend WithEvents AgreementTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HOUSETextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserControlInfoGrid2 As InfoWin.UserControlInfoGrid

End Class
