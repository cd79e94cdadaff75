Partial Class VBFORM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GROUPLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim WEIGHTLabel As System.Windows.Forms.Label
        Dim CATEGORYLabel As System.Windows.Forms.Label
        Dim DIVISIONLabel As System.Windows.Forms.Label
        Dim SEASONLabel As System.Windows.Forms.Label
        Dim DESCR_1Label As System.Windows.Forms.Label
        Dim UNIT_COSTLabel As System.Windows.Forms.Label
        Dim UNIT_PRICELabel As System.Windows.Forms.Label
        Dim STYLE_CLRLabel As System.Windows.Forms.Label
        Dim StatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel3 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VBFORM))
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.ShowStyleInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StyleInfoDataSet = New A1100.StyleInfoDataSet
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelInfo = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelInfoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UserControlInfoGrid2 = New InfoWin.UserControlInfoGrid
        Me.uiPanelMain = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelProgram = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelProgramContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.EditBox30 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox
        Me.txt_total_av = New System.Windows.Forms.Label
        Me.txt_av12 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av11 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av10 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av9 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av8 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av7 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av6 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av5 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_av1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox
        Me.lbl_total_Orders = New System.Windows.Forms.LinkLabel
        Me.txt_Ord12 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord11 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord10 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord9 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord8 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord7 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord6 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord5 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Ord1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox
        Me.lbl_Total_WIP = New System.Windows.Forms.LinkLabel
        Me.txt_Wip12 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip11 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip10 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip9 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip8 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip7 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip6 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip5 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Wip1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.lbl_Inv_Total = New System.Windows.Forms.LinkLabel
        Me.txt_Inv12 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Inv11 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Inv10 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Inv9 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Inv8 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv7 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv6 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv5 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_inv1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.CalendarCombo1 = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.EditBox26 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox25 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox24 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox23 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox22 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox21 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox20 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox19 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox18 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox17 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox16 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox15 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox14 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Color = New Janus.Windows.GridEX.EditControls.EditBox
        Me.SKETCHPictureBox = New System.Windows.Forms.PictureBox
        Me.PICTUREPictureBox = New System.Windows.Forms.PictureBox
        Me.EditBox12 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox11 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox10 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox9 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox8 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox7 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox6 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox5 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox4 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox3 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.EditBox2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Style = New Janus.Windows.GridEX.EditControls.EditBox
        Me.NumericEditBox3 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox2 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.NumericEditBox1 = New Janus.Windows.GridEX.EditControls.NumericEditBox
        Me.uiPanelTask = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelTaskContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.TaskGrid1 = New AltaTec.TaskGrid
        Me.uiPanelDocuments = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelDocumentsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.BackgroundWorkerODBC = New System.ComponentModel.BackgroundWorker
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ExToolTip1 = New SelmeZo.WinForms.ExControls.ExToolTip(Me.components)
        Me.ShowStyleInfoTableAdapter = New A1100.StyleInfoDataSetTableAdapters.ShowStyleInfoTableAdapter
        Me.ShowStyleInfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ShowStyleInfoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.UltraCalcManager1 = New Infragistics.Win.UltraWinCalcManager.UltraCalcManager(Me.components)
        GROUPLabel = New System.Windows.Forms.Label
        WEIGHTLabel = New System.Windows.Forms.Label
        CATEGORYLabel = New System.Windows.Forms.Label
        DIVISIONLabel = New System.Windows.Forms.Label
        SEASONLabel = New System.Windows.Forms.Label
        DESCR_1Label = New System.Windows.Forms.Label
        UNIT_COSTLabel = New System.Windows.Forms.Label
        UNIT_PRICELabel = New System.Windows.Forms.Label
        STYLE_CLRLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        CType(Me.ShowStyleInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleInfoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelInfo.SuspendLayout()
        Me.uiPanelInfoContainer.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProgram.SuspendLayout()
        Me.uiPanelProgramContainer.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.SKETCHPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICTUREPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelTask.SuspendLayout()
        Me.uiPanelTaskContainer.SuspendLayout()
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelDocuments.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShowStyleInfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShowStyleInfoBindingNavigator.SuspendLayout()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GROUPLabel
        '
        GROUPLabel.AutoSize = True
        GROUPLabel.BackColor = System.Drawing.Color.Transparent
        GROUPLabel.Location = New System.Drawing.Point(29, 205)
        GROUPLabel.Name = "GROUPLabel"
        GROUPLabel.Size = New System.Drawing.Size(36, 13)
        GROUPLabel.TabIndex = 65
        GROUPLabel.Text = "Group"
        '
        'WEIGHTLabel
        '
        WEIGHTLabel.AutoSize = True
        WEIGHTLabel.BackColor = System.Drawing.Color.Transparent
        WEIGHTLabel.Location = New System.Drawing.Point(252, 90)
        WEIGHTLabel.Name = "WEIGHTLabel"
        WEIGHTLabel.Size = New System.Drawing.Size(41, 13)
        WEIGHTLabel.TabIndex = 51
        WEIGHTLabel.Text = "Weight"
        '
        'CATEGORYLabel
        '
        CATEGORYLabel.AutoSize = True
        CATEGORYLabel.BackColor = System.Drawing.Color.Transparent
        CATEGORYLabel.Location = New System.Drawing.Point(16, 183)
        CATEGORYLabel.Name = "CATEGORYLabel"
        CATEGORYLabel.Size = New System.Drawing.Size(49, 13)
        CATEGORYLabel.TabIndex = 49
        CATEGORYLabel.Text = "Category"
        '
        'DIVISIONLabel
        '
        DIVISIONLabel.AutoSize = True
        DIVISIONLabel.BackColor = System.Drawing.Color.Transparent
        DIVISIONLabel.Location = New System.Drawing.Point(21, 160)
        DIVISIONLabel.Name = "DIVISIONLabel"
        DIVISIONLabel.Size = New System.Drawing.Size(44, 13)
        DIVISIONLabel.TabIndex = 48
        DIVISIONLabel.Text = "Division"
        '
        'SEASONLabel
        '
        SEASONLabel.AutoSize = True
        SEASONLabel.BackColor = System.Drawing.Color.Transparent
        SEASONLabel.Location = New System.Drawing.Point(22, 141)
        SEASONLabel.Name = "SEASONLabel"
        SEASONLabel.Size = New System.Drawing.Size(43, 13)
        SEASONLabel.TabIndex = 47
        SEASONLabel.Text = "Season"
        '
        'DESCR_1Label
        '
        DESCR_1Label.AutoSize = True
        DESCR_1Label.BackColor = System.Drawing.Color.Transparent
        DESCR_1Label.Location = New System.Drawing.Point(5, 46)
        DESCR_1Label.Name = "DESCR_1Label"
        DESCR_1Label.Size = New System.Drawing.Size(65, 13)
        DESCR_1Label.TabIndex = 46
        DESCR_1Label.Text = "Descriptions"
        '
        'UNIT_COSTLabel
        '
        UNIT_COSTLabel.AutoSize = True
        UNIT_COSTLabel.BackColor = System.Drawing.Color.Transparent
        UNIT_COSTLabel.Location = New System.Drawing.Point(265, 70)
        UNIT_COSTLabel.Name = "UNIT_COSTLabel"
        UNIT_COSTLabel.Size = New System.Drawing.Size(28, 13)
        UNIT_COSTLabel.TabIndex = 45
        UNIT_COSTLabel.Text = "Cost"
        '
        'UNIT_PRICELabel
        '
        UNIT_PRICELabel.AutoSize = True
        UNIT_PRICELabel.BackColor = System.Drawing.Color.Transparent
        UNIT_PRICELabel.Location = New System.Drawing.Point(262, 49)
        UNIT_PRICELabel.Name = "UNIT_PRICELabel"
        UNIT_PRICELabel.Size = New System.Drawing.Size(31, 13)
        UNIT_PRICELabel.TabIndex = 44
        UNIT_PRICELabel.Text = "Price"
        '
        'STYLE_CLRLabel
        '
        STYLE_CLRLabel.AutoSize = True
        STYLE_CLRLabel.BackColor = System.Drawing.Color.Transparent
        STYLE_CLRLabel.Location = New System.Drawing.Point(7, 17)
        STYLE_CLRLabel.Name = "STYLE_CLRLabel"
        STYLE_CLRLabel.Size = New System.Drawing.Size(58, 13)
        STYLE_CLRLabel.TabIndex = 43
        STYLE_CLRLabel.Text = "Product ID"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Label1.Location = New System.Drawing.Point(481, 1)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(61, 13)
        Label1.TabIndex = 68
        Label1.Text = "PICTURE"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Label2.Location = New System.Drawing.Point(627, 1)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(56, 13)
        Label2.TabIndex = 69
        Label2.Text = "SKETCH"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(351, 49)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(37, 13)
        Label3.TabIndex = 71
        Label3.Text = "Status"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Location = New System.Drawing.Point(365, 88)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(23, 13)
        Label4.TabIndex = 73
        Label4.Text = "Set"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Location = New System.Drawing.Point(16, 114)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(50, 13)
        Label5.TabIndex = 74
        Label5.Text = "Available"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Location = New System.Drawing.Point(207, 17)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(87, 13)
        Label6.TabIndex = 76
        Label6.Text = "Color Description"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "SIZE-SCALE", True))
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(39, 19)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(18, 16)
        Label7.TabIndex = 66
        Label7.Text = "A"
        '
        'ShowStyleInfoBindingSource
        '
        Me.ShowStyleInfoBindingSource.DataMember = "ShowStyleInfo"
        Me.ShowStyleInfoBindingSource.DataSource = Me.StyleInfoDataSet
        '
        'StyleInfoDataSet
        '
        Me.StyleInfoDataSet.DataSetName = "StyleInfoDataSet"
        Me.StyleInfoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Location = New System.Drawing.Point(331, 141)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(57, 13)
        Label8.TabIndex = 84
        Label8.Text = "Lead Time"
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
        '
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(200, 550), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(743, 534), True)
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
        Me.uiPanelMain.SelectedPanel = Me.uiPanelProgram
        Me.uiPanelMain.Size = New System.Drawing.Size(743, 534)
        Me.uiPanelMain.TabIndex = 4
        Me.uiPanelMain.Text = "Main"
        '
        'uiPanelProgram
        '
        Me.uiPanelProgram.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelProgram.InnerContainer = Me.uiPanelProgramContainer
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Light
        Me.uiPanelProgram.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelProgram.Name = "uiPanelProgram"
        Me.uiPanelProgram.Size = New System.Drawing.Size(743, 515)
        Me.uiPanelProgram.TabIndex = 4
        Me.uiPanelProgram.Text = "Program"
        '
        'uiPanelProgramContainer
        '
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox30)
        Me.uiPanelProgramContainer.Controls.Add(Label8)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox5)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox4)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox3)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox2)
        Me.uiPanelProgramContainer.Controls.Add(Me.CalendarCombo1)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox1)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox14)
        Me.uiPanelProgramContainer.Controls.Add(Label6)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_Color)
        Me.uiPanelProgramContainer.Controls.Add(Me.SKETCHPictureBox)
        Me.uiPanelProgramContainer.Controls.Add(Me.PICTUREPictureBox)
        Me.uiPanelProgramContainer.Controls.Add(Label4)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox12)
        Me.uiPanelProgramContainer.Controls.Add(Label3)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox1)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox11)
        Me.uiPanelProgramContainer.Controls.Add(GROUPLabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox10)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox9)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox8)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox7)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox6)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox5)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox4)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox3)
        Me.uiPanelProgramContainer.Controls.Add(Me.EditBox2)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_Style)
        Me.uiPanelProgramContainer.Controls.Add(Me.NumericEditBox3)
        Me.uiPanelProgramContainer.Controls.Add(Me.NumericEditBox2)
        Me.uiPanelProgramContainer.Controls.Add(Me.NumericEditBox1)
        Me.uiPanelProgramContainer.Controls.Add(WEIGHTLabel)
        Me.uiPanelProgramContainer.Controls.Add(CATEGORYLabel)
        Me.uiPanelProgramContainer.Controls.Add(DIVISIONLabel)
        Me.uiPanelProgramContainer.Controls.Add(SEASONLabel)
        Me.uiPanelProgramContainer.Controls.Add(DESCR_1Label)
        Me.uiPanelProgramContainer.Controls.Add(UNIT_COSTLabel)
        Me.uiPanelProgramContainer.Controls.Add(UNIT_PRICELabel)
        Me.uiPanelProgramContainer.Controls.Add(STYLE_CLRLabel)
        Me.uiPanelProgramContainer.Controls.Add(Label1)
        Me.uiPanelProgramContainer.Controls.Add(Label2)
        Me.uiPanelProgramContainer.Controls.Add(Label5)
        Me.uiPanelProgramContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelProgramContainer.Name = "uiPanelProgramContainer"
        Me.uiPanelProgramContainer.Size = New System.Drawing.Size(741, 514)
        Me.uiPanelProgramContainer.TabIndex = 0
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.hanger
        Me.PictureBox3.Location = New System.Drawing.Point(697, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 35)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 88
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.Production
        Me.PictureBox2.Location = New System.Drawing.Point(698, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 35)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 87
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.pad48
        Me.PictureBox1.Location = New System.Drawing.Point(695, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 86
        Me.PictureBox1.TabStop = False
        '
        'EditBox30
        '
        Me.EditBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "LEAD-TIME", True))
        Me.EditBox30.Location = New System.Drawing.Point(394, 138)
        Me.EditBox30.Name = "EditBox30"
        Me.EditBox30.ReadOnly = True
        Me.EditBox30.Size = New System.Drawing.Size(36, 20)
        Me.EditBox30.TabIndex = 85
        Me.EditBox30.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox30.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiGroupBox5.Controls.Add(Me.txt_total_av)
        Me.UiGroupBox5.Controls.Add(Me.txt_av12)
        Me.UiGroupBox5.Controls.Add(Me.txt_av11)
        Me.UiGroupBox5.Controls.Add(Me.txt_av10)
        Me.UiGroupBox5.Controls.Add(Me.txt_av9)
        Me.UiGroupBox5.Controls.Add(Me.txt_av8)
        Me.UiGroupBox5.Controls.Add(Me.txt_av7)
        Me.UiGroupBox5.Controls.Add(Me.txt_av6)
        Me.UiGroupBox5.Controls.Add(Me.txt_av5)
        Me.UiGroupBox5.Controls.Add(Me.txt_av4)
        Me.UiGroupBox5.Controls.Add(Me.txt_av3)
        Me.UiGroupBox5.Controls.Add(Me.txt_av2)
        Me.UiGroupBox5.Controls.Add(Me.txt_av1)
        Me.UiGroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox5.Location = New System.Drawing.Point(10, 403)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(728, 43)
        Me.UiGroupBox5.TabIndex = 83
        Me.UiGroupBox5.Text = "Available "
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txt_total_av
        '
        Me.txt_total_av.AutoSize = True
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_total_av, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//TotalInventory] + [//lbl_Total_WIP] - [//lbl_total_Orders]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_total_av.ForeColor = System.Drawing.Color.Black
        Me.txt_total_av.Location = New System.Drawing.Point(14, 19)
        Me.txt_total_av.Name = "txt_total_av"
        Me.txt_total_av.Size = New System.Drawing.Size(39, 13)
        Me.txt_total_av.TabIndex = 86
        Me.txt_total_av.Text = "1,000"
        '
        'txt_av12
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av12, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv12] + [//txt_Wip12] - [//txt_Ord12]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av12.ForeColor = System.Drawing.Color.Black
        Me.txt_av12.Location = New System.Drawing.Point(646, 16)
        Me.txt_av12.Name = "txt_av12"
        Me.txt_av12.ReadOnly = True
        Me.txt_av12.Size = New System.Drawing.Size(50, 20)
        Me.txt_av12.TabIndex = 90
        Me.txt_av12.Text = "12"
        Me.txt_av12.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av11
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av11, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv11] + [//txt_Wip11] - [//txt_Ord11]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av11.ForeColor = System.Drawing.Color.Black
        Me.txt_av11.Location = New System.Drawing.Point(593, 16)
        Me.txt_av11.Name = "txt_av11"
        Me.txt_av11.ReadOnly = True
        Me.txt_av11.Size = New System.Drawing.Size(50, 20)
        Me.txt_av11.TabIndex = 89
        Me.txt_av11.Text = "11"
        Me.txt_av11.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av10
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av10, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv10] + [//txt_Wip10] - [//txt_Ord10]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av10.ForeColor = System.Drawing.Color.Black
        Me.txt_av10.Location = New System.Drawing.Point(540, 16)
        Me.txt_av10.Name = "txt_av10"
        Me.txt_av10.ReadOnly = True
        Me.txt_av10.Size = New System.Drawing.Size(50, 20)
        Me.txt_av10.TabIndex = 88
        Me.txt_av10.Text = "10"
        Me.txt_av10.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av9
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av9, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv9] + [//txt_Wip9] - [//txt_Ord9]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av9.ForeColor = System.Drawing.Color.Black
        Me.txt_av9.Location = New System.Drawing.Point(487, 16)
        Me.txt_av9.Name = "txt_av9"
        Me.txt_av9.ReadOnly = True
        Me.txt_av9.Size = New System.Drawing.Size(50, 20)
        Me.txt_av9.TabIndex = 87
        Me.txt_av9.Text = "9"
        Me.txt_av9.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av8
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av8, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv8] + [//txt_Wip8] - [//txt_Ord8]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av8.ForeColor = System.Drawing.Color.Black
        Me.txt_av8.Location = New System.Drawing.Point(434, 16)
        Me.txt_av8.Name = "txt_av8"
        Me.txt_av8.ReadOnly = True
        Me.txt_av8.Size = New System.Drawing.Size(50, 20)
        Me.txt_av8.TabIndex = 86
        Me.txt_av8.Text = "8"
        Me.txt_av8.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av7
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av7, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv7] + [//txt_Wip7] - [//txt_Ord7]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av7.ForeColor = System.Drawing.Color.Black
        Me.txt_av7.Location = New System.Drawing.Point(381, 16)
        Me.txt_av7.Name = "txt_av7"
        Me.txt_av7.ReadOnly = True
        Me.txt_av7.Size = New System.Drawing.Size(50, 20)
        Me.txt_av7.TabIndex = 85
        Me.txt_av7.Text = "7"
        Me.txt_av7.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av6
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av6, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv6] + [//txt_Wip6] - [//txt_Ord6]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av6.ForeColor = System.Drawing.Color.Black
        Me.txt_av6.Location = New System.Drawing.Point(328, 16)
        Me.txt_av6.Name = "txt_av6"
        Me.txt_av6.ReadOnly = True
        Me.txt_av6.Size = New System.Drawing.Size(50, 20)
        Me.txt_av6.TabIndex = 84
        Me.txt_av6.Text = "6"
        Me.txt_av6.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av5
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av5, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv5] + [//txt_Wip5] - [//txt_Ord5]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av5.ForeColor = System.Drawing.Color.Black
        Me.txt_av5.Location = New System.Drawing.Point(275, 16)
        Me.txt_av5.Name = "txt_av5"
        Me.txt_av5.ReadOnly = True
        Me.txt_av5.Size = New System.Drawing.Size(50, 20)
        Me.txt_av5.TabIndex = 83
        Me.txt_av5.Text = "5"
        Me.txt_av5.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av4
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av4, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv4] + [//txt_Wip4] - [//txt_Ord4]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av4.ForeColor = System.Drawing.Color.Black
        Me.txt_av4.Location = New System.Drawing.Point(222, 16)
        Me.txt_av4.Name = "txt_av4"
        Me.txt_av4.ReadOnly = True
        Me.txt_av4.Size = New System.Drawing.Size(50, 20)
        Me.txt_av4.TabIndex = 82
        Me.txt_av4.Text = "4"
        Me.txt_av4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av3
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av3, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv3] + [//txt_Wip3] - [//txt_Ord3]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av3.ForeColor = System.Drawing.Color.Black
        Me.txt_av3.Location = New System.Drawing.Point(169, 16)
        Me.txt_av3.Name = "txt_av3"
        Me.txt_av3.ReadOnly = True
        Me.txt_av3.Size = New System.Drawing.Size(50, 20)
        Me.txt_av3.TabIndex = 81
        Me.txt_av3.Text = "3"
        Me.txt_av3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av2
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av2, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv2] + [//txt_Wip2] - [//txt_Ord2]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av2.ForeColor = System.Drawing.Color.Black
        Me.txt_av2.Location = New System.Drawing.Point(116, 16)
        Me.txt_av2.Name = "txt_av2"
        Me.txt_av2.ReadOnly = True
        Me.txt_av2.Size = New System.Drawing.Size(50, 20)
        Me.txt_av2.TabIndex = 80
        Me.txt_av2.Text = "2"
        Me.txt_av2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_av1
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_av1, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//Inv1] + [//txt_Wip1] - [//txt_Ord1]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_av1.ForeColor = System.Drawing.Color.Black
        Me.txt_av1.Location = New System.Drawing.Point(63, 16)
        Me.txt_av1.Name = "txt_av1"
        Me.txt_av1.ReadOnly = True
        Me.txt_av1.Size = New System.Drawing.Size(50, 20)
        Me.txt_av1.TabIndex = 79
        Me.txt_av1.Text = "99,999"
        Me.txt_av1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_av1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.lbl_total_Orders)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord12)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord11)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord10)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord9)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord8)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord7)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord6)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord5)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord4)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord3)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord2)
        Me.UiGroupBox4.Controls.Add(Me.txt_Ord1)
        Me.UiGroupBox4.Controls.Add(Me.PictureBox1)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox4.Location = New System.Drawing.Point(10, 354)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(730, 43)
        Me.UiGroupBox4.TabIndex = 82
        Me.UiGroupBox4.Text = "Orders "
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lbl_total_Orders
        '
        Me.lbl_total_Orders.AutoSize = True
        Me.UltraCalcManager1.SetCalcSettings(Me.lbl_total_Orders, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//txt_Ord1] + [//txt_Ord2] + [//txt_Ord3] + [//txt_Ord4] +" & Global.Microsoft.VisualBasic.ChrW(10) & " [//txt_Ord5] + [//txt_Ord6] + [//txt_Ord7] + [//txt_Ord8] +" & Global.Microsoft.VisualBasic.ChrW(10) & " [//txt_Ord9] + [//txt_Ord10] + [//txt_Ord11] + [//txt_Ord12]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.lbl_total_Orders.Location = New System.Drawing.Point(16, 19)
        Me.lbl_total_Orders.Name = "lbl_total_Orders"
        Me.lbl_total_Orders.Size = New System.Drawing.Size(39, 13)
        Me.lbl_total_Orders.TabIndex = 92
        Me.lbl_total_Orders.TabStop = True
        Me.lbl_total_Orders.Text = "1,000"
        Me.lbl_total_Orders.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Ord12
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord12, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O12", True))
        Me.txt_Ord12.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord12.Location = New System.Drawing.Point(646, 16)
        Me.txt_Ord12.Name = "txt_Ord12"
        Me.txt_Ord12.ReadOnly = True
        Me.txt_Ord12.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord12.TabIndex = 90
        Me.txt_Ord12.Text = "12"
        Me.txt_Ord12.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord11
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord11, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O11", True))
        Me.txt_Ord11.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord11.Location = New System.Drawing.Point(593, 16)
        Me.txt_Ord11.Name = "txt_Ord11"
        Me.txt_Ord11.ReadOnly = True
        Me.txt_Ord11.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord11.TabIndex = 89
        Me.txt_Ord11.Text = "11"
        Me.txt_Ord11.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord10
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord10, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O10", True))
        Me.txt_Ord10.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord10.Location = New System.Drawing.Point(540, 16)
        Me.txt_Ord10.Name = "txt_Ord10"
        Me.txt_Ord10.ReadOnly = True
        Me.txt_Ord10.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord10.TabIndex = 88
        Me.txt_Ord10.Text = "10"
        Me.txt_Ord10.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord9
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord9, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O9", True))
        Me.txt_Ord9.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord9.Location = New System.Drawing.Point(487, 16)
        Me.txt_Ord9.Name = "txt_Ord9"
        Me.txt_Ord9.ReadOnly = True
        Me.txt_Ord9.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord9.TabIndex = 87
        Me.txt_Ord9.Text = "9"
        Me.txt_Ord9.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord8
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord8, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O8", True))
        Me.txt_Ord8.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord8.Location = New System.Drawing.Point(434, 16)
        Me.txt_Ord8.Name = "txt_Ord8"
        Me.txt_Ord8.ReadOnly = True
        Me.txt_Ord8.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord8.TabIndex = 86
        Me.txt_Ord8.Text = "8"
        Me.txt_Ord8.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord7
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord7, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O7", True))
        Me.txt_Ord7.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord7.Location = New System.Drawing.Point(381, 16)
        Me.txt_Ord7.Name = "txt_Ord7"
        Me.txt_Ord7.ReadOnly = True
        Me.txt_Ord7.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord7.TabIndex = 85
        Me.txt_Ord7.Text = "7"
        Me.txt_Ord7.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord6
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord6, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O6", True))
        Me.txt_Ord6.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord6.Location = New System.Drawing.Point(328, 16)
        Me.txt_Ord6.Name = "txt_Ord6"
        Me.txt_Ord6.ReadOnly = True
        Me.txt_Ord6.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord6.TabIndex = 84
        Me.txt_Ord6.Text = "6"
        Me.txt_Ord6.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord5
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord5, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O5", True))
        Me.txt_Ord5.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord5.Location = New System.Drawing.Point(275, 16)
        Me.txt_Ord5.Name = "txt_Ord5"
        Me.txt_Ord5.ReadOnly = True
        Me.txt_Ord5.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord5.TabIndex = 83
        Me.txt_Ord5.Text = "5"
        Me.txt_Ord5.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord4
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord4, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O4", True))
        Me.txt_Ord4.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord4.Location = New System.Drawing.Point(222, 16)
        Me.txt_Ord4.Name = "txt_Ord4"
        Me.txt_Ord4.ReadOnly = True
        Me.txt_Ord4.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord4.TabIndex = 82
        Me.txt_Ord4.Text = "4"
        Me.txt_Ord4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord3
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord3, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O3", True))
        Me.txt_Ord3.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord3.Location = New System.Drawing.Point(169, 16)
        Me.txt_Ord3.Name = "txt_Ord3"
        Me.txt_Ord3.ReadOnly = True
        Me.txt_Ord3.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord3.TabIndex = 81
        Me.txt_Ord3.Text = "3"
        Me.txt_Ord3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord2
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord2, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O2", True))
        Me.txt_Ord2.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord2.Location = New System.Drawing.Point(116, 16)
        Me.txt_Ord2.Name = "txt_Ord2"
        Me.txt_Ord2.ReadOnly = True
        Me.txt_Ord2.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord2.TabIndex = 80
        Me.txt_Ord2.Text = "2"
        Me.txt_Ord2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Ord1
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Ord1, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Ord1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "O1", True))
        Me.txt_Ord1.ForeColor = System.Drawing.Color.RosyBrown
        Me.txt_Ord1.Location = New System.Drawing.Point(63, 16)
        Me.txt_Ord1.Name = "txt_Ord1"
        Me.txt_Ord1.ReadOnly = True
        Me.txt_Ord1.Size = New System.Drawing.Size(50, 20)
        Me.txt_Ord1.TabIndex = 79
        Me.txt_Ord1.Text = "1"
        Me.txt_Ord1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Ord1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.lbl_Total_WIP)
        Me.UiGroupBox3.Controls.Add(Me.PictureBox2)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip12)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip11)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip10)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip9)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip8)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip7)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip6)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip5)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip4)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip3)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip2)
        Me.UiGroupBox3.Controls.Add(Me.txt_Wip1)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox3.Location = New System.Drawing.Point(10, 310)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(731, 43)
        Me.UiGroupBox3.TabIndex = 81
        Me.UiGroupBox3.Text = "WIP "
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lbl_Total_WIP
        '
        Me.lbl_Total_WIP.AutoSize = True
        Me.UltraCalcManager1.SetCalcSettings(Me.lbl_Total_WIP, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, "[//txt_Wip1] + [//txt_Wip2] + [//txt_Wip3] + [//txt_Wip4] +" & Global.Microsoft.VisualBasic.ChrW(10) & " [//txt_Wip5] + [//txt_Wip6] + [//txt_Wip7] + [//txt_Wip8] +" & Global.Microsoft.VisualBasic.ChrW(10) & " [//txt_Wip9] + [//txt_Wip10] + [//txt_Wip11] + [//txt_Wip12]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.lbl_Total_WIP.Location = New System.Drawing.Point(16, 20)
        Me.lbl_Total_WIP.Name = "lbl_Total_WIP"
        Me.lbl_Total_WIP.Size = New System.Drawing.Size(39, 13)
        Me.lbl_Total_WIP.TabIndex = 92
        Me.lbl_Total_WIP.TabStop = True
        Me.lbl_Total_WIP.Text = "1,000"
        Me.lbl_Total_WIP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Wip12
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip12, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP12", True))
        Me.txt_Wip12.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip12.Location = New System.Drawing.Point(646, 16)
        Me.txt_Wip12.Name = "txt_Wip12"
        Me.txt_Wip12.ReadOnly = True
        Me.txt_Wip12.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip12.TabIndex = 90
        Me.txt_Wip12.Text = "12"
        Me.txt_Wip12.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip11
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip11, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP11", True))
        Me.txt_Wip11.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip11.Location = New System.Drawing.Point(593, 16)
        Me.txt_Wip11.Name = "txt_Wip11"
        Me.txt_Wip11.ReadOnly = True
        Me.txt_Wip11.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip11.TabIndex = 89
        Me.txt_Wip11.Text = "11"
        Me.txt_Wip11.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip10
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip10, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP10", True))
        Me.txt_Wip10.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip10.Location = New System.Drawing.Point(540, 16)
        Me.txt_Wip10.Name = "txt_Wip10"
        Me.txt_Wip10.ReadOnly = True
        Me.txt_Wip10.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip10.TabIndex = 88
        Me.txt_Wip10.Text = "10"
        Me.txt_Wip10.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip9
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip9, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP9", True))
        Me.txt_Wip9.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip9.Location = New System.Drawing.Point(487, 16)
        Me.txt_Wip9.Name = "txt_Wip9"
        Me.txt_Wip9.ReadOnly = True
        Me.txt_Wip9.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip9.TabIndex = 87
        Me.txt_Wip9.Text = "9"
        Me.txt_Wip9.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip8
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip8, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP8", True))
        Me.txt_Wip8.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip8.Location = New System.Drawing.Point(434, 16)
        Me.txt_Wip8.Name = "txt_Wip8"
        Me.txt_Wip8.ReadOnly = True
        Me.txt_Wip8.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip8.TabIndex = 86
        Me.txt_Wip8.Text = "8"
        Me.txt_Wip8.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip7
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip7, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP7", True))
        Me.txt_Wip7.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip7.Location = New System.Drawing.Point(381, 16)
        Me.txt_Wip7.Name = "txt_Wip7"
        Me.txt_Wip7.ReadOnly = True
        Me.txt_Wip7.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip7.TabIndex = 85
        Me.txt_Wip7.Text = "7"
        Me.txt_Wip7.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip6
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip6, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP6", True))
        Me.txt_Wip6.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip6.Location = New System.Drawing.Point(328, 16)
        Me.txt_Wip6.Name = "txt_Wip6"
        Me.txt_Wip6.ReadOnly = True
        Me.txt_Wip6.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip6.TabIndex = 84
        Me.txt_Wip6.Text = "6"
        Me.txt_Wip6.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip5
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip5, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP5", True))
        Me.txt_Wip5.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip5.Location = New System.Drawing.Point(275, 16)
        Me.txt_Wip5.Name = "txt_Wip5"
        Me.txt_Wip5.ReadOnly = True
        Me.txt_Wip5.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip5.TabIndex = 83
        Me.txt_Wip5.Text = "5"
        Me.txt_Wip5.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip4
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip4, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP4", True))
        Me.txt_Wip4.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip4.Location = New System.Drawing.Point(222, 16)
        Me.txt_Wip4.Name = "txt_Wip4"
        Me.txt_Wip4.ReadOnly = True
        Me.txt_Wip4.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip4.TabIndex = 82
        Me.txt_Wip4.Text = "4"
        Me.txt_Wip4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip3
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip3, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP3", True))
        Me.txt_Wip3.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip3.Location = New System.Drawing.Point(169, 16)
        Me.txt_Wip3.Name = "txt_Wip3"
        Me.txt_Wip3.ReadOnly = True
        Me.txt_Wip3.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip3.TabIndex = 81
        Me.txt_Wip3.Text = "3"
        Me.txt_Wip3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip2
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip2, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP2", True))
        Me.txt_Wip2.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip2.Location = New System.Drawing.Point(116, 16)
        Me.txt_Wip2.Name = "txt_Wip2"
        Me.txt_Wip2.ReadOnly = True
        Me.txt_Wip2.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip2.TabIndex = 80
        Me.txt_Wip2.Text = "2"
        Me.txt_Wip2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Wip1
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Wip1, New Infragistics.Win.UltraWinCalcManager.CalcSettings(Nothing, Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Wip1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "WIP1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.txt_Wip1.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Wip1.Location = New System.Drawing.Point(63, 16)
        Me.txt_Wip1.Name = "txt_Wip1"
        Me.txt_Wip1.ReadOnly = True
        Me.txt_Wip1.Size = New System.Drawing.Size(50, 20)
        Me.txt_Wip1.TabIndex = 79
        Me.txt_Wip1.Text = "1"
        Me.txt_Wip1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Wip1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.PictureBox3)
        Me.UiGroupBox2.Controls.Add(Me.lbl_Inv_Total)
        Me.UiGroupBox2.Controls.Add(Me.txt_Inv12)
        Me.UiGroupBox2.Controls.Add(Me.txt_Inv11)
        Me.UiGroupBox2.Controls.Add(Me.txt_Inv10)
        Me.UiGroupBox2.Controls.Add(Me.txt_Inv9)
        Me.UiGroupBox2.Controls.Add(Me.txt_Inv8)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv7)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv6)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv5)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv4)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv3)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv2)
        Me.UiGroupBox2.Controls.Add(Me.txt_inv1)
        Me.UiGroupBox2.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ShowStyleInfoBindingSource, "INV-QTY", True))
        Me.UiGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox2.Location = New System.Drawing.Point(10, 268)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(729, 40)
        Me.UiGroupBox2.TabIndex = 80
        Me.UiGroupBox2.Text = "Inventory "
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lbl_Inv_Total
        '
        Me.lbl_Inv_Total.AutoSize = True
        Me.UltraCalcManager1.SetCalcSettings(Me.lbl_Inv_Total, New Infragistics.Win.UltraWinCalcManager.CalcSettings("TotalInventory", Nothing, "[//Inv1] + [//Inv2] + [//Inv3] + [//Inv4] + [//Inv5] + [//Inv6] + [//Inv7] + [//Inv8] + [//Inv9] + [//Inv10] + [//Inv11] + [//Inv12]", "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.lbl_Inv_Total.Location = New System.Drawing.Point(14, 20)
        Me.lbl_Inv_Total.Name = "lbl_Inv_Total"
        Me.lbl_Inv_Total.Size = New System.Drawing.Size(39, 13)
        Me.lbl_Inv_Total.TabIndex = 93
        Me.lbl_Inv_Total.TabStop = True
        Me.lbl_Inv_Total.Text = "1,000"
        Me.lbl_Inv_Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Inv12
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Inv12, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv12", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Inv12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV12", True))
        Me.txt_Inv12.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Inv12.Location = New System.Drawing.Point(646, 16)
        Me.txt_Inv12.Name = "txt_Inv12"
        Me.txt_Inv12.ReadOnly = True
        Me.txt_Inv12.Size = New System.Drawing.Size(50, 20)
        Me.txt_Inv12.TabIndex = 90
        Me.txt_Inv12.Text = "12"
        Me.txt_Inv12.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Inv12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Inv11
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Inv11, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv11", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Inv11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV11", True))
        Me.txt_Inv11.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Inv11.Location = New System.Drawing.Point(593, 16)
        Me.txt_Inv11.Name = "txt_Inv11"
        Me.txt_Inv11.ReadOnly = True
        Me.txt_Inv11.Size = New System.Drawing.Size(50, 20)
        Me.txt_Inv11.TabIndex = 89
        Me.txt_Inv11.Text = "11"
        Me.txt_Inv11.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Inv11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Inv10
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Inv10, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv10", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Inv10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV10", True))
        Me.txt_Inv10.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Inv10.Location = New System.Drawing.Point(540, 16)
        Me.txt_Inv10.Name = "txt_Inv10"
        Me.txt_Inv10.ReadOnly = True
        Me.txt_Inv10.Size = New System.Drawing.Size(50, 20)
        Me.txt_Inv10.TabIndex = 88
        Me.txt_Inv10.Text = "10"
        Me.txt_Inv10.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Inv10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Inv9
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Inv9, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv9", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Inv9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV9", True))
        Me.txt_Inv9.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Inv9.Location = New System.Drawing.Point(487, 16)
        Me.txt_Inv9.Name = "txt_Inv9"
        Me.txt_Inv9.ReadOnly = True
        Me.txt_Inv9.Size = New System.Drawing.Size(50, 20)
        Me.txt_Inv9.TabIndex = 87
        Me.txt_Inv9.Text = "9"
        Me.txt_Inv9.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Inv9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Inv8
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_Inv8, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv8", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_Inv8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV8", True))
        Me.txt_Inv8.ForeColor = System.Drawing.Color.DimGray
        Me.txt_Inv8.Location = New System.Drawing.Point(434, 16)
        Me.txt_Inv8.Name = "txt_Inv8"
        Me.txt_Inv8.ReadOnly = True
        Me.txt_Inv8.Size = New System.Drawing.Size(50, 20)
        Me.txt_Inv8.TabIndex = 86
        Me.txt_Inv8.Text = "8"
        Me.txt_Inv8.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Inv8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv7
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv7, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv7", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV7", True))
        Me.txt_inv7.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv7.Location = New System.Drawing.Point(381, 16)
        Me.txt_inv7.Name = "txt_inv7"
        Me.txt_inv7.ReadOnly = True
        Me.txt_inv7.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv7.TabIndex = 85
        Me.txt_inv7.Text = "7"
        Me.txt_inv7.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv6
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv6, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv6", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV6", True))
        Me.txt_inv6.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv6.Location = New System.Drawing.Point(328, 16)
        Me.txt_inv6.Name = "txt_inv6"
        Me.txt_inv6.ReadOnly = True
        Me.txt_inv6.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv6.TabIndex = 84
        Me.txt_inv6.Text = "6"
        Me.txt_inv6.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv5
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv5, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv5", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV5", True))
        Me.txt_inv5.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv5.Location = New System.Drawing.Point(275, 16)
        Me.txt_inv5.Name = "txt_inv5"
        Me.txt_inv5.ReadOnly = True
        Me.txt_inv5.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv5.TabIndex = 83
        Me.txt_inv5.Text = "5"
        Me.txt_inv5.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv4
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv4, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv4", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV4", True))
        Me.txt_inv4.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv4.Location = New System.Drawing.Point(222, 16)
        Me.txt_inv4.Name = "txt_inv4"
        Me.txt_inv4.ReadOnly = True
        Me.txt_inv4.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv4.TabIndex = 82
        Me.txt_inv4.Text = "4"
        Me.txt_inv4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv3
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv3, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv3", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV3", True))
        Me.txt_inv3.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv3.Location = New System.Drawing.Point(169, 16)
        Me.txt_inv3.Name = "txt_inv3"
        Me.txt_inv3.ReadOnly = True
        Me.txt_inv3.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv3.TabIndex = 81
        Me.txt_inv3.Text = "3"
        Me.txt_inv3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv2
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv2, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv2", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV2", True))
        Me.txt_inv2.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv2.Location = New System.Drawing.Point(116, 16)
        Me.txt_inv2.Name = "txt_inv2"
        Me.txt_inv2.ReadOnly = True
        Me.txt_inv2.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv2.TabIndex = 80
        Me.txt_inv2.Text = "2"
        Me.txt_inv2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_inv1
        '
        Me.UltraCalcManager1.SetCalcSettings(Me.txt_inv1, New Infragistics.Win.UltraWinCalcManager.CalcSettings("Inv1", Nothing, Nothing, "Text", Infragistics.Win.UltraWinCalcManager.CalcErrorIconAlignment.MiddleLeft, Nothing))
        Me.txt_inv1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "INV1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.txt_inv1.ForeColor = System.Drawing.Color.DimGray
        Me.txt_inv1.Location = New System.Drawing.Point(63, 16)
        Me.txt_inv1.Name = "txt_inv1"
        Me.txt_inv1.ReadOnly = True
        Me.txt_inv1.Size = New System.Drawing.Size(50, 20)
        Me.txt_inv1.TabIndex = 79
        Me.txt_inv1.Text = "1"
        Me.txt_inv1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_inv1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'CalendarCombo1
        '
        Me.CalendarCombo1.DropDownCalendar.FirstMonth = New Date(2006, 12, 1, 0, 0, 0, 0)
        Me.CalendarCombo1.DropDownCalendar.Name = ""
        Me.CalendarCombo1.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.CalendarCombo1.Location = New System.Drawing.Point(71, 114)
        Me.CalendarCombo1.Name = "CalendarCombo1"
        Me.CalendarCombo1.ReadOnly = True
        Me.CalendarCombo1.Size = New System.Drawing.Size(96, 20)
        Me.CalendarCombo1.TabIndex = 79
        Me.CalendarCombo1.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.EditBox26)
        Me.UiGroupBox1.Controls.Add(Me.EditBox25)
        Me.UiGroupBox1.Controls.Add(Me.EditBox24)
        Me.UiGroupBox1.Controls.Add(Me.EditBox23)
        Me.UiGroupBox1.Controls.Add(Me.EditBox22)
        Me.UiGroupBox1.Controls.Add(Me.EditBox21)
        Me.UiGroupBox1.Controls.Add(Me.EditBox20)
        Me.UiGroupBox1.Controls.Add(Me.EditBox19)
        Me.UiGroupBox1.Controls.Add(Me.EditBox18)
        Me.UiGroupBox1.Controls.Add(Me.EditBox17)
        Me.UiGroupBox1.Controls.Add(Me.EditBox16)
        Me.UiGroupBox1.Controls.Add(Me.EditBox15)
        Me.UiGroupBox1.Controls.Add(Label7)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox1.Location = New System.Drawing.Point(10, 226)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(731, 40)
        Me.UiGroupBox1.TabIndex = 78
        Me.UiGroupBox1.Text = "Sizing "
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'EditBox26
        '
        Me.EditBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 12", True))
        Me.EditBox26.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox26.Location = New System.Drawing.Point(646, 16)
        Me.EditBox26.Name = "EditBox26"
        Me.EditBox26.ReadOnly = True
        Me.EditBox26.Size = New System.Drawing.Size(50, 20)
        Me.EditBox26.TabIndex = 90
        Me.EditBox26.Text = "12"
        Me.EditBox26.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox26.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox25
        '
        Me.EditBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 11", True))
        Me.EditBox25.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox25.Location = New System.Drawing.Point(593, 16)
        Me.EditBox25.Name = "EditBox25"
        Me.EditBox25.ReadOnly = True
        Me.EditBox25.Size = New System.Drawing.Size(50, 20)
        Me.EditBox25.TabIndex = 89
        Me.EditBox25.Text = "11"
        Me.EditBox25.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox25.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox24
        '
        Me.EditBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 10", True))
        Me.EditBox24.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox24.Location = New System.Drawing.Point(540, 16)
        Me.EditBox24.Name = "EditBox24"
        Me.EditBox24.ReadOnly = True
        Me.EditBox24.Size = New System.Drawing.Size(50, 20)
        Me.EditBox24.TabIndex = 88
        Me.EditBox24.Text = "10"
        Me.EditBox24.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox24.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox23
        '
        Me.EditBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 9", True))
        Me.EditBox23.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox23.Location = New System.Drawing.Point(487, 16)
        Me.EditBox23.Name = "EditBox23"
        Me.EditBox23.ReadOnly = True
        Me.EditBox23.Size = New System.Drawing.Size(50, 20)
        Me.EditBox23.TabIndex = 87
        Me.EditBox23.Text = "9"
        Me.EditBox23.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox23.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox22
        '
        Me.EditBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 8", True))
        Me.EditBox22.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox22.Location = New System.Drawing.Point(434, 16)
        Me.EditBox22.Name = "EditBox22"
        Me.EditBox22.ReadOnly = True
        Me.EditBox22.Size = New System.Drawing.Size(50, 20)
        Me.EditBox22.TabIndex = 86
        Me.EditBox22.Text = "8"
        Me.EditBox22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox21
        '
        Me.EditBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 7", True))
        Me.EditBox21.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox21.Location = New System.Drawing.Point(381, 16)
        Me.EditBox21.Name = "EditBox21"
        Me.EditBox21.ReadOnly = True
        Me.EditBox21.Size = New System.Drawing.Size(50, 20)
        Me.EditBox21.TabIndex = 85
        Me.EditBox21.Text = "7"
        Me.EditBox21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox20
        '
        Me.EditBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 6", True))
        Me.EditBox20.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox20.Location = New System.Drawing.Point(328, 16)
        Me.EditBox20.Name = "EditBox20"
        Me.EditBox20.ReadOnly = True
        Me.EditBox20.Size = New System.Drawing.Size(50, 20)
        Me.EditBox20.TabIndex = 84
        Me.EditBox20.Text = "6"
        Me.EditBox20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox19
        '
        Me.EditBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 5", True))
        Me.EditBox19.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox19.Location = New System.Drawing.Point(275, 16)
        Me.EditBox19.Name = "EditBox19"
        Me.EditBox19.ReadOnly = True
        Me.EditBox19.Size = New System.Drawing.Size(50, 20)
        Me.EditBox19.TabIndex = 83
        Me.EditBox19.Text = "5"
        Me.EditBox19.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox19.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox18
        '
        Me.EditBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 4", True))
        Me.EditBox18.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox18.Location = New System.Drawing.Point(222, 16)
        Me.EditBox18.Name = "EditBox18"
        Me.EditBox18.ReadOnly = True
        Me.EditBox18.Size = New System.Drawing.Size(50, 20)
        Me.EditBox18.TabIndex = 82
        Me.EditBox18.Text = "4"
        Me.EditBox18.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox18.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox17
        '
        Me.EditBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 3", True))
        Me.EditBox17.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox17.Location = New System.Drawing.Point(169, 16)
        Me.EditBox17.Name = "EditBox17"
        Me.EditBox17.ReadOnly = True
        Me.EditBox17.Size = New System.Drawing.Size(50, 20)
        Me.EditBox17.TabIndex = 81
        Me.EditBox17.Text = "3"
        Me.EditBox17.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox17.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox16
        '
        Me.EditBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 2", True))
        Me.EditBox16.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox16.Location = New System.Drawing.Point(116, 16)
        Me.EditBox16.Name = "EditBox16"
        Me.EditBox16.ReadOnly = True
        Me.EditBox16.Size = New System.Drawing.Size(50, 20)
        Me.EditBox16.TabIndex = 80
        Me.EditBox16.Text = "2"
        Me.EditBox16.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox16.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox15
        '
        Me.EditBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "Size 1", True))
        Me.EditBox15.ForeColor = System.Drawing.Color.DimGray
        Me.EditBox15.Location = New System.Drawing.Point(63, 16)
        Me.EditBox15.Name = "EditBox15"
        Me.EditBox15.ReadOnly = True
        Me.EditBox15.Size = New System.Drawing.Size(50, 20)
        Me.EditBox15.TabIndex = 79
        Me.EditBox15.Text = "1"
        Me.EditBox15.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox15.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox14
        '
        Me.EditBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "ColorDescription", True))
        Me.EditBox14.Location = New System.Drawing.Point(296, 17)
        Me.EditBox14.Name = "EditBox14"
        Me.EditBox14.ReadOnly = True
        Me.EditBox14.Size = New System.Drawing.Size(135, 20)
        Me.EditBox14.TabIndex = 77
        Me.EditBox14.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox14.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Color
        '
        Me.txt_Color.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "COLOR", True))
        Me.txt_Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Color.Location = New System.Drawing.Point(147, 17)
        Me.txt_Color.Name = "txt_Color"
        Me.txt_Color.ReadOnly = True
        Me.txt_Color.Size = New System.Drawing.Size(55, 20)
        Me.txt_Color.TabIndex = 75
        Me.txt_Color.Text = "1234"
        Me.txt_Color.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Color.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'SKETCHPictureBox
        '
        Me.SKETCHPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.SKETCHPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SKETCHPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ShowStyleInfoBindingSource, "SKETCH", True))
        Me.SKETCHPictureBox.Location = New System.Drawing.Point(589, 17)
        Me.SKETCHPictureBox.Name = "SKETCHPictureBox"
        Me.SKETCHPictureBox.Size = New System.Drawing.Size(150, 162)
        Me.SKETCHPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SKETCHPictureBox.TabIndex = 50
        Me.SKETCHPictureBox.TabStop = False
        Me.SKETCHPictureBox.Tag = "Sketch"
        '
        'PICTUREPictureBox
        '
        Me.PICTUREPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PICTUREPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PICTUREPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ShowStyleInfoBindingSource, "PICTURE", True))
        Me.PICTUREPictureBox.Location = New System.Drawing.Point(436, 17)
        Me.PICTUREPictureBox.Name = "PICTUREPictureBox"
        Me.PICTUREPictureBox.Size = New System.Drawing.Size(150, 162)
        Me.PICTUREPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PICTUREPictureBox.TabIndex = 52
        Me.PICTUREPictureBox.TabStop = False
        Me.PICTUREPictureBox.Tag = "Picture"
        '
        'EditBox12
        '
        Me.EditBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "COOR-GRP", True))
        Me.EditBox12.Location = New System.Drawing.Point(394, 88)
        Me.EditBox12.Name = "EditBox12"
        Me.EditBox12.ReadOnly = True
        Me.EditBox12.Size = New System.Drawing.Size(36, 20)
        Me.EditBox12.TabIndex = 72
        Me.EditBox12.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox1
        '
        Me.EditBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "STATUS", True))
        Me.EditBox1.Location = New System.Drawing.Point(394, 46)
        Me.EditBox1.Name = "EditBox1"
        Me.EditBox1.ReadOnly = True
        Me.EditBox1.Size = New System.Drawing.Size(36, 20)
        Me.EditBox1.TabIndex = 70
        Me.EditBox1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox11
        '
        Me.EditBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "GroupName", True))
        Me.EditBox11.Location = New System.Drawing.Point(109, 205)
        Me.EditBox11.Name = "EditBox11"
        Me.EditBox11.ReadOnly = True
        Me.EditBox11.Size = New System.Drawing.Size(184, 20)
        Me.EditBox11.TabIndex = 67
        Me.EditBox11.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox10
        '
        Me.EditBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "GROUP", True))
        Me.EditBox10.Location = New System.Drawing.Point(71, 205)
        Me.EditBox10.Name = "EditBox10"
        Me.EditBox10.ReadOnly = True
        Me.EditBox10.Size = New System.Drawing.Size(36, 20)
        Me.EditBox10.TabIndex = 66
        Me.EditBox10.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox9
        '
        Me.EditBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "CATEGORY", True))
        Me.EditBox9.Location = New System.Drawing.Point(71, 183)
        Me.EditBox9.Name = "EditBox9"
        Me.EditBox9.ReadOnly = True
        Me.EditBox9.Size = New System.Drawing.Size(36, 20)
        Me.EditBox9.TabIndex = 64
        Me.EditBox9.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox8
        '
        Me.EditBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "DivisionName", True))
        Me.EditBox8.Location = New System.Drawing.Point(109, 160)
        Me.EditBox8.Name = "EditBox8"
        Me.EditBox8.ReadOnly = True
        Me.EditBox8.Size = New System.Drawing.Size(184, 20)
        Me.EditBox8.TabIndex = 63
        Me.EditBox8.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox7
        '
        Me.EditBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "DIVISION", True))
        Me.EditBox7.Location = New System.Drawing.Point(71, 160)
        Me.EditBox7.Name = "EditBox7"
        Me.EditBox7.ReadOnly = True
        Me.EditBox7.Size = New System.Drawing.Size(36, 20)
        Me.EditBox7.TabIndex = 62
        Me.EditBox7.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox6
        '
        Me.EditBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "SeasonName", True))
        Me.EditBox6.Location = New System.Drawing.Point(109, 138)
        Me.EditBox6.Name = "EditBox6"
        Me.EditBox6.ReadOnly = True
        Me.EditBox6.Size = New System.Drawing.Size(184, 20)
        Me.EditBox6.TabIndex = 61
        Me.EditBox6.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox5
        '
        Me.EditBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "SEASON", True))
        Me.EditBox5.Location = New System.Drawing.Point(71, 138)
        Me.EditBox5.Name = "EditBox5"
        Me.EditBox5.ReadOnly = True
        Me.EditBox5.Size = New System.Drawing.Size(36, 20)
        Me.EditBox5.TabIndex = 60
        Me.EditBox5.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox4
        '
        Me.EditBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "LONG-DESCR", True))
        Me.EditBox4.Location = New System.Drawing.Point(71, 88)
        Me.EditBox4.Name = "EditBox4"
        Me.EditBox4.ReadOnly = True
        Me.EditBox4.Size = New System.Drawing.Size(178, 20)
        Me.EditBox4.TabIndex = 59
        Me.EditBox4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox3
        '
        Me.EditBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "DESCR-2", True))
        Me.EditBox3.Location = New System.Drawing.Point(71, 67)
        Me.EditBox3.Name = "EditBox3"
        Me.EditBox3.ReadOnly = True
        Me.EditBox3.Size = New System.Drawing.Size(74, 20)
        Me.EditBox3.TabIndex = 58
        Me.EditBox3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'EditBox2
        '
        Me.EditBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "DESCR-1", True))
        Me.EditBox2.Location = New System.Drawing.Point(71, 46)
        Me.EditBox2.Name = "EditBox2"
        Me.EditBox2.ReadOnly = True
        Me.EditBox2.Size = New System.Drawing.Size(74, 20)
        Me.EditBox2.TabIndex = 57
        Me.EditBox2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.EditBox2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Style
        '
        Me.txt_Style.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShowStyleInfoBindingSource, "STYLE", True))
        Me.txt_Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Style.Location = New System.Drawing.Point(71, 17)
        Me.txt_Style.Name = "txt_Style"
        Me.txt_Style.ReadOnly = True
        Me.txt_Style.Size = New System.Drawing.Size(74, 20)
        Me.txt_Style.TabIndex = 56
        Me.txt_Style.Text = "12345678"
        Me.txt_Style.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txt_Style.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox3
        '
        Me.NumericEditBox3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ShowStyleInfoBindingSource, "Cost", True))
        Me.NumericEditBox3.ForeColor = System.Drawing.Color.Red
        Me.NumericEditBox3.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.NumericEditBox3.Location = New System.Drawing.Point(299, 67)
        Me.NumericEditBox3.Name = "NumericEditBox3"
        Me.NumericEditBox3.ReadOnly = True
        Me.NumericEditBox3.Size = New System.Drawing.Size(39, 20)
        Me.NumericEditBox3.TabIndex = 55
        Me.NumericEditBox3.Text = "$55.55"
        Me.NumericEditBox3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.NumericEditBox3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox2
        '
        Me.NumericEditBox2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ShowStyleInfoBindingSource, "Price", True))
        Me.NumericEditBox2.ForeColor = System.Drawing.Color.Green
        Me.NumericEditBox2.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.NumericEditBox2.Location = New System.Drawing.Point(299, 46)
        Me.NumericEditBox2.Name = "NumericEditBox2"
        Me.NumericEditBox2.ReadOnly = True
        Me.NumericEditBox2.Size = New System.Drawing.Size(39, 20)
        Me.NumericEditBox2.TabIndex = 54
        Me.NumericEditBox2.Text = "$55.00"
        Me.NumericEditBox2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.NumericEditBox2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'NumericEditBox1
        '
        Me.NumericEditBox1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ShowStyleInfoBindingSource, "Weight", True))
        Me.NumericEditBox1.DecimalDigits = 2
        Me.NumericEditBox1.Location = New System.Drawing.Point(299, 88)
        Me.NumericEditBox1.Name = "NumericEditBox1"
        Me.NumericEditBox1.ReadOnly = True
        Me.NumericEditBox1.Size = New System.Drawing.Size(39, 20)
        Me.NumericEditBox1.TabIndex = 53
        Me.NumericEditBox1.Text = "0.00"
        Me.NumericEditBox1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.NumericEditBox1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'uiPanelTask
        '
        Me.uiPanelTask.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelTask.InnerContainer = Me.uiPanelTaskContainer
        Me.uiPanelTask.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelTask.Name = "uiPanelTask"
        Me.uiPanelTask.Size = New System.Drawing.Size(743, 515)
        Me.uiPanelTask.TabIndex = 4
        Me.uiPanelTask.Text = "Task"
        '
        'uiPanelTaskContainer
        '
        Me.uiPanelTaskContainer.Controls.Add(Me.TaskGrid1)
        Me.uiPanelTaskContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelTaskContainer.Name = "uiPanelTaskContainer"
        Me.uiPanelTaskContainer.Size = New System.Drawing.Size(741, 514)
        Me.uiPanelTaskContainer.TabIndex = 0
        '
        'TaskGrid1
        '
        Me.TaskGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGrid1.Location = New System.Drawing.Point(0, 0)
        Me.TaskGrid1.Name = "TaskGrid1"
        Me.TaskGrid1.ProjectName = Nothing
        Me.TaskGrid1.Size = New System.Drawing.Size(741, 514)
        Me.TaskGrid1.TabIndex = 0
        '
        'uiPanelDocuments
        '
        Me.uiPanelDocuments.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelDocuments.InnerContainer = Me.uiPanelDocumentsContainer
        Me.uiPanelDocuments.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocuments.Name = "uiPanelDocuments"
        Me.uiPanelDocuments.Size = New System.Drawing.Size(743, 515)
        Me.uiPanelDocuments.TabIndex = 4
        Me.uiPanelDocuments.Text = "Document"
        '
        'uiPanelDocumentsContainer
        '
        Me.uiPanelDocumentsContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelDocumentsContainer.Name = "uiPanelDocumentsContainer"
        Me.uiPanelDocumentsContainer.Size = New System.Drawing.Size(741, 514)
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
        StatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel1.Key = ""
        StatusBarPanel1.PanelType = Janus.Windows.UI.StatusBar.StatusBarPanelType.ProgressBar
        StatusBarPanel1.ProgressBarValue = 0
        StatusBarPanel1.Visible = False
        StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        StatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel2.DrawBorder = False
        StatusBarPanel2.Key = ""
        StatusBarPanel2.ProgressBarValue = 0
        StatusBarPanel2.Width = 363
        StatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        StatusBarPanel3.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel3.DrawBorder = False
        StatusBarPanel3.Key = ""
        StatusBarPanel3.ProgressBarValue = 0
        StatusBarPanel3.Text = "UserName"
        StatusBarPanel3.Width = 363
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {StatusBarPanel1, StatusBarPanel2, StatusBarPanel3})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(749, 23)
        Me.UiStatusBar1.TabIndex = 6
        Me.UiStatusBar1.UseThemes = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'ExToolTip1
        '
        Me.ExToolTip1.AutoPopupDelay = 9000
        Me.ExToolTip1.Icon = SelmeZo.WinForms.ExControls.ExToolTip.ToolTipIcons.Info
        Me.ExToolTip1.ShowAlways = False
        '
        'ShowStyleInfoTableAdapter
        '
        Me.ShowStyleInfoTableAdapter.ClearBeforeFill = True
        '
        'ShowStyleInfoBindingNavigator
        '
        Me.ShowStyleInfoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ShowStyleInfoBindingNavigator.BindingSource = Me.ShowStyleInfoBindingSource
        Me.ShowStyleInfoBindingNavigator.CountItem = Nothing
        Me.ShowStyleInfoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ShowStyleInfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ShowStyleInfoBindingNavigatorSaveItem, Me.NewToolStripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.ShowStyleInfoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ShowStyleInfoBindingNavigator.MoveFirstItem = Nothing
        Me.ShowStyleInfoBindingNavigator.MoveLastItem = Nothing
        Me.ShowStyleInfoBindingNavigator.MoveNextItem = Nothing
        Me.ShowStyleInfoBindingNavigator.MovePreviousItem = Nothing
        Me.ShowStyleInfoBindingNavigator.Name = "ShowStyleInfoBindingNavigator"
        Me.ShowStyleInfoBindingNavigator.PositionItem = Nothing
        Me.ShowStyleInfoBindingNavigator.Size = New System.Drawing.Size(749, 25)
        Me.ShowStyleInfoBindingNavigator.TabIndex = 7
        Me.ShowStyleInfoBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'ShowStyleInfoBindingNavigatorSaveItem
        '
        Me.ShowStyleInfoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ShowStyleInfoBindingNavigatorSaveItem.Enabled = False
        Me.ShowStyleInfoBindingNavigatorSaveItem.Image = CType(resources.GetObject("ShowStyleInfoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ShowStyleInfoBindingNavigatorSaveItem.Name = "ShowStyleInfoBindingNavigatorSaveItem"
        Me.ShowStyleInfoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ShowStyleInfoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'UltraCalcManager1
        '
        Me.UltraCalcManager1.ContainingControl = Me
        '
        'VBFORM
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(749, 588)
        Me.Controls.Add(Me.uiPanelMain)
        Me.Controls.Add(Me.uiPanelInfo)
        Me.Controls.Add(Me.ShowStyleInfoBindingNavigator)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VBFORM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Information"
        CType(Me.ShowStyleInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleInfoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.SKETCHPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICTUREPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelTask.ResumeLayout(False)
        Me.uiPanelTaskContainer.ResumeLayout(False)
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelDocuments.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShowStyleInfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShowStyleInfoBindingNavigator.ResumeLayout(False)
        Me.ShowStyleInfoBindingNavigator.PerformLayout()
        CType(Me.UltraCalcManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
