Partial Class frmAccountSetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccountSetup))
        Dim GridEXCustomers_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXUsers_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout4 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout5 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.imlToolbarIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.image_customers = New System.Windows.Forms.PictureBox
        Me.UiButton1 = New Janus.Windows.EditControls.UIButton
        Me.DetailTab1 = New Janus.Windows.UI.Tab.UITab
        Me.TabAccounts = New Janus.Windows.UI.Tab.UITabPage
        Me.GridEXCustomers = New Janus.Windows.GridEX.GridEX
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PUBDataSetCompanies = New ZenvoMex.PUBDataSetCompanies
        Me.CompanyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.TabUSERS = New Janus.Windows.UI.Tab.UITabPage
        Me.GridEXUsers = New Janus.Windows.GridEX.GridEX
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PUBDataSet = New ZenvoMex.PUBDataSet
        Me.UsersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.UsersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TabUser = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.txtCompanyName = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.txtCompanyFax = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txtCompanyPhone = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCompanyState = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCompanyAddress = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCompanyCity = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtCompanyZIP = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.txtFullName = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.txtUserEmail = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtUserPassword = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtUserName = New Janus.Windows.GridEX.EditControls.EditBox
        Me.TabHp = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.txtHPPrinterL = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtHPPrinter = New System.Windows.Forms.TextBox
        Me.txtHPPrinterP = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.btn_UpdatePrinters = New Janus.Windows.EditControls.UIButton
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.rbSQLonly = New Janus.Windows.EditControls.UIRadioButton
        Me.rbMinisoft = New Janus.Windows.EditControls.UIRadioButton
        Me.rbODBCse = New Janus.Windows.EditControls.UIRadioButton
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.txtHPftpPassword = New System.Windows.Forms.TextBox
        Me.txtHPftpUser = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHPSession = New System.Windows.Forms.TextBox
        Me.txtHPaddress = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtHPGroupPass = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtHPUser = New System.Windows.Forms.TextBox
        Me.txtHPGroup = New System.Windows.Forms.TextBox
        Me.txtHPAccountPass = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TxtHPUserPass = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtHPAccount = New System.Windows.Forms.TextBox
        Me.TabSQL = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox
        Me.UiButtonOK = New Janus.Windows.EditControls.UIButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TxtSQLServerName = New Janus.Windows.GridEX.EditControls.EditBox
        Me.TxtSQLUserPassword = New System.Windows.Forms.TextBox
        Me.LblUserPassword = New System.Windows.Forms.Label
        Me.LblCatalogName = New System.Windows.Forms.Label
        Me.LblUserName = New System.Windows.Forms.Label
        Me.TxtSQLUserName = New System.Windows.Forms.TextBox
        Me.LblServerName = New System.Windows.Forms.Label
        Me.txtSQLCatalogName = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.TabEDI = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox7 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtIBMinJob = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtHPinfile = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtQRSpass = New System.Windows.Forms.TextBox
        Me.tx = New System.Windows.Forms.Label
        Me.txtQRSbox = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtQRSacct = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtQRSFTPpass = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtQRSFTPuser = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtQRSFTPaddress = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtEmails = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabOptions = New Janus.Windows.UI.Tab.UITabPage
        Me.GridEXOptions = New Janus.Windows.GridEX.GridEX
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandUser = New Janus.Windows.UI.CommandBars.UICommand("CommandUser")
        Me.txtUser = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.CommandAccount = New Janus.Windows.UI.CommandBars.UICommand("CommandAccount")
        Me.txtAccount = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.CommandCopyUserOptions = New Janus.Windows.UI.CommandBars.UICommand("CommandCopyUserOptions")
        Me.CommandGetOptions = New Janus.Windows.UI.CommandBars.UICommand("CommandGetOptions")
        Me.CommandSaveOptions = New Janus.Windows.UI.CommandBars.UICommand("CommandSaveOptions")
        Me.CommandCustom = New Janus.Windows.UI.CommandBars.UICommand("CommandCustom")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandAccount1 = New Janus.Windows.UI.CommandBars.UICommand("CommandAccount")
        Me.CommandUser1 = New Janus.Windows.UI.CommandBars.UICommand("CommandUser")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandGetOptions1 = New Janus.Windows.UI.CommandBars.UICommand("CommandGetOptions")
        Me.CommandCopyUserOptions1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCopyUserOptions")
        Me.CommandSaveOptions1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSaveOptions")
        Me.CommandCustom1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCustom")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.BackgroundWorkerOptions = New System.ComponentModel.BackgroundWorker
        Me.UsersTableAdapter = New ZenvoMex.PUBDataSetTableAdapters.UsersTableAdapter
        Me.CompanyTableAdapter = New ZenvoMex.PUBDataSetCompaniesTableAdapters.CompanyTableAdapter
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_customers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailTab1.SuspendLayout()
        Me.TabAccounts.SuspendLayout()
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBDataSetCompanies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompanyBindingNavigator.SuspendLayout()
        Me.TabUSERS.SuspendLayout()
        CType(Me.GridEXUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsersBindingNavigator.SuspendLayout()
        Me.TabUser.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.txtFullName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabHp.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TabSQL.SuspendLayout()
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtSQLCatalogName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEDI.SuspendLayout()
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabOptions.SuspendLayout()
        CType(Me.GridEXOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiCommandBar1.SuspendLayout()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.imlToolbarIcons.Images.SetKeyName(17, "stop16.ico")
        Me.imlToolbarIcons.Images.SetKeyName(18, "safe.ico")
        Me.imlToolbarIcons.Images.SetKeyName(19, "PO.ico")
        Me.imlToolbarIcons.Images.SetKeyName(20, "billing2.ico")
        Me.imlToolbarIcons.Images.SetKeyName(21, "Box11.ico")
        Me.imlToolbarIcons.Images.SetKeyName(22, "crystal16.ico")
        Me.imlToolbarIcons.Images.SetKeyName(23, "Gridex.ico")
        Me.imlToolbarIcons.Images.SetKeyName(24, "Program.ico")
        Me.imlToolbarIcons.Images.SetKeyName(25, "FoldersClosed.ico")
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(64, 26)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "User Name"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(3, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(64, 26)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "Password"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(3, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(64, 30)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "Email"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox3.ForeColor = System.Drawing.Color.Blue
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(46, 13)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 32)
        Me.PictureBox3.TabIndex = 46
        Me.PictureBox3.TabStop = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(64, 26)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Login"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(123, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(44, 26)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Zip"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox2.ForeColor = System.Drawing.Color.Blue
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(23, 33)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(68, 40)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'image_customers
        '
        Me.image_customers.BackColor = System.Drawing.Color.Transparent
        Me.image_customers.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_customers.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.image_customers.ForeColor = System.Drawing.Color.Blue
        Me.image_customers.Image = CType(resources.GetObject("image_customers.Image"), System.Drawing.Image)
        Me.image_customers.Location = New System.Drawing.Point(20, 3)
        Me.image_customers.Name = "image_customers"
        Me.image_customers.Size = New System.Drawing.Size(72, 72)
        Me.image_customers.TabIndex = 12
        Me.image_customers.TabStop = False
        '
        'UiButton1
        '
        Me.UiButton1.Location = New System.Drawing.Point(343, 276)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.Size = New System.Drawing.Size(104, 23)
        Me.UiButton1.TabIndex = 5
        Me.UiButton1.Text = "Custom Report"
        Me.UiButton1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'DetailTab1
        '
        Me.DetailTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailTab1.Location = New System.Drawing.Point(0, 0)
        Me.DetailTab1.Name = "DetailTab1"
        Me.DetailTab1.Size = New System.Drawing.Size(640, 391)
        Me.DetailTab1.TabIndex = 11
        Me.DetailTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.TabAccounts, Me.TabUSERS, Me.TabUser, Me.TabHp, Me.TabSQL, Me.TabEDI, Me.TabOptions})
        Me.DetailTab1.TabStripFormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.DetailTab1.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.DetailTab1.UseThemes = False
        Me.DetailTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.ExplorerBar
        '
        'TabAccounts
        '
        Me.TabAccounts.Controls.Add(Me.GridEXCustomers)
        Me.TabAccounts.Controls.Add(Me.CompanyBindingNavigator)
        Me.TabAccounts.Icon = CType(resources.GetObject("TabAccounts.Icon"), System.Drawing.Icon)
        Me.TabAccounts.Location = New System.Drawing.Point(1, 23)
        Me.TabAccounts.Name = "TabAccounts"
        Me.TabAccounts.Size = New System.Drawing.Size(638, 367)
        Me.TabAccounts.TabStop = True
        Me.TabAccounts.Text = "Accounts"
        '
        'GridEXCustomers
        '
        Me.GridEXCustomers.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXCustomers.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXCustomers.AlternatingColors = True
        Me.GridEXCustomers.AutoEdit = True
        Me.GridEXCustomers.BackColor = System.Drawing.SystemColors.Info
        Me.GridEXCustomers.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXCustomers.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXCustomers.ControlStyle.ControlTextColor = System.Drawing.Color.SlateGray
        Me.GridEXCustomers.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXCustomers.ControlStyle.WindowTextColor = System.Drawing.SystemColors.ControlText
        Me.GridEXCustomers.DataSource = Me.CompanyBindingSource
        GridEXCustomers_DesignTimeLayout.LayoutString = resources.GetString("GridEXCustomers_DesignTimeLayout.LayoutString")
        Me.GridEXCustomers.DesignTimeLayout = GridEXCustomers_DesignTimeLayout
        Me.GridEXCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXCustomers.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.[Default]
        Me.GridEXCustomers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXCustomers.FrozenColumns = 1
        Me.GridEXCustomers.GroupByBoxVisible = False
        Me.GridEXCustomers.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.[True]
        Me.GridEXCustomers.HeaderFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEXCustomers.Location = New System.Drawing.Point(0, 25)
        Me.GridEXCustomers.Name = "GridEXCustomers"
        Me.GridEXCustomers.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXCustomers.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXCustomers.SelectedFormatStyle.BackColor = System.Drawing.Color.DarkOrange
        Me.GridEXCustomers.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridEXCustomers.SelectedFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.GridEXCustomers.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridEXCustomers.Size = New System.Drawing.Size(638, 342)
        Me.GridEXCustomers.TabIndex = 38
        Me.GridEXCustomers.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXCustomers.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.PUBDataSetCompanies
        '
        'PUBDataSetCompanies
        '
        Me.PUBDataSetCompanies.DataSetName = "PUBDataSetCompanies"
        Me.PUBDataSetCompanies.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyBindingNavigator
        '
        Me.CompanyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.CompanyBindingNavigator.BindingSource = Me.CompanyBindingSource
        Me.CompanyBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.CompanyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.CompanyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.CompanyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CompanyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.CompanyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.CompanyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.CompanyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.CompanyBindingNavigator.Name = "CompanyBindingNavigator"
        Me.CompanyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.CompanyBindingNavigator.Size = New System.Drawing.Size(638, 25)
        Me.CompanyBindingNavigator.TabIndex = 37
        Me.CompanyBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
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
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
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
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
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
        'TabUSERS
        '
        Me.TabUSERS.Controls.Add(Me.GridEXUsers)
        Me.TabUSERS.Controls.Add(Me.UsersBindingNavigator)
        Me.TabUSERS.Icon = CType(resources.GetObject("TabUSERS.Icon"), System.Drawing.Icon)
        Me.TabUSERS.Location = New System.Drawing.Point(1, 23)
        Me.TabUSERS.Name = "TabUSERS"
        Me.TabUSERS.Size = New System.Drawing.Size(638, 367)
        Me.TabUSERS.TabStop = True
        Me.TabUSERS.Text = "Users"
        '
        'GridEXUsers
        '
        Me.GridEXUsers.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXUsers.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXUsers.AlternatingColors = True
        Me.GridEXUsers.AutoEdit = True
        Me.GridEXUsers.BackColor = System.Drawing.SystemColors.Info
        Me.GridEXUsers.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXUsers.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXUsers.ControlStyle.ControlTextColor = System.Drawing.Color.SlateGray
        Me.GridEXUsers.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXUsers.DataSource = Me.UsersBindingSource
        GridEXUsers_DesignTimeLayout.LayoutString = resources.GetString("GridEXUsers_DesignTimeLayout.LayoutString")
        Me.GridEXUsers.DesignTimeLayout = GridEXUsers_DesignTimeLayout
        Me.GridEXUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXUsers.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.[Default]
        Me.GridEXUsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXUsers.FrozenColumns = 2
        Me.GridEXUsers.GroupByBoxVisible = False
        Me.GridEXUsers.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.[True]
        Me.GridEXUsers.HeaderFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEXUsers.Location = New System.Drawing.Point(0, 25)
        Me.GridEXUsers.Name = "GridEXUsers"
        Me.GridEXUsers.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXUsers.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXUsers.SelectedFormatStyle.BackColor = System.Drawing.Color.DarkOrange
        Me.GridEXUsers.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridEXUsers.SelectedFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.GridEXUsers.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridEXUsers.Size = New System.Drawing.Size(638, 342)
        Me.GridEXUsers.TabIndex = 37
        Me.GridEXUsers.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXUsers.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.PUBDataSet
        '
        'PUBDataSet
        '
        Me.PUBDataSet.DataSetName = "PUBDataSet"
        Me.PUBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersBindingNavigator
        '
        Me.UsersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UsersBindingNavigator.BindingSource = Me.UsersBindingSource
        Me.UsersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UsersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UsersBindingNavigatorSaveItem})
        Me.UsersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UsersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsersBindingNavigator.Name = "UsersBindingNavigator"
        Me.UsersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsersBindingNavigator.Size = New System.Drawing.Size(638, 25)
        Me.UsersBindingNavigator.TabIndex = 13
        Me.UsersBindingNavigator.Text = "BindingNavigator1"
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
        'UsersBindingNavigatorSaveItem
        '
        Me.UsersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UsersBindingNavigatorSaveItem.Image = CType(resources.GetObject("UsersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UsersBindingNavigatorSaveItem.Name = "UsersBindingNavigatorSaveItem"
        Me.UsersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UsersBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabUser
        '
        Me.TabUser.Controls.Add(Me.UiGroupBox4)
        Me.TabUser.Controls.Add(Me.UiGroupBox3)
        Me.TabUser.Controls.Add(Me.PictureBox3)
        Me.TabUser.Icon = CType(resources.GetObject("TabUser.Icon"), System.Drawing.Icon)
        Me.TabUser.Location = New System.Drawing.Point(1, 23)
        Me.TabUser.Name = "TabUser"
        Me.TabUser.Size = New System.Drawing.Size(638, 367)
        Me.TabUser.TabStop = True
        Me.TabUser.Text = "User"
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox4.Controls.Add(Me.TableLayoutPanel3)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox4.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox4.Location = New System.Drawing.Point(91, 156)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(369, 206)
        Me.UiGroupBox4.TabIndex = 66
        Me.UiGroupBox4.Text = "Current Company "
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyName, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyFax, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyPhone, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyState, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyAddress, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyCity, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCompanyZIP, 3, 3)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(13, 19)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 6
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(343, 181)
        Me.TableLayoutPanel3.TabIndex = 68
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyName.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtCompanyName, 3)
        Me.txtCompanyName.DataMember = "Company"
        Me.txtCompanyName.DataSource = Me.PUBDataSetCompanies
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.txtCompanyName.DesignTimeLayout = GridEXLayout1
        Me.txtCompanyName.DisplayMember = "Company Name"
        Me.txtCompanyName.Location = New System.Drawing.Point(73, 3)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.SelectedIndex = -1
        Me.txtCompanyName.SelectedItem = Nothing
        Me.txtCompanyName.Size = New System.Drawing.Size(267, 20)
        Me.txtCompanyName.TabIndex = 68
        Me.txtCompanyName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCompanyName.ValueMember = "Account"
        Me.txtCompanyName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtCompanyFax
        '
        Me.txtCompanyFax.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyFax.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtCompanyFax, 2)
        Me.txtCompanyFax.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtCompanyFax.IncludeLiterals = False
        Me.txtCompanyFax.Location = New System.Drawing.Point(73, 151)
        Me.txtCompanyFax.Mask = "!(###) 000-0000"
        Me.txtCompanyFax.Name = "txtCompanyFax"
        Me.txtCompanyFax.Numeric = True
        Me.txtCompanyFax.ReadOnly = True
        Me.txtCompanyFax.Size = New System.Drawing.Size(94, 20)
        Me.txtCompanyFax.TabIndex = 70
        Me.txtCompanyFax.Text = "0000000000"
        Me.txtCompanyFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'txtCompanyPhone
        '
        Me.txtCompanyPhone.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyPhone.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtCompanyPhone, 2)
        Me.txtCompanyPhone.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtCompanyPhone.IncludeLiterals = False
        Me.txtCompanyPhone.Location = New System.Drawing.Point(73, 125)
        Me.txtCompanyPhone.Mask = "!(###) 000-0000"
        Me.txtCompanyPhone.Name = "txtCompanyPhone"
        Me.txtCompanyPhone.Numeric = True
        Me.txtCompanyPhone.ReadOnly = True
        Me.txtCompanyPhone.Size = New System.Drawing.Size(94, 20)
        Me.txtCompanyPhone.TabIndex = 71
        Me.txtCompanyPhone.Text = "0000000000"
        Me.txtCompanyPhone.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(64, 26)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Company"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(64, 44)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Address"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(3, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(64, 26)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "City"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCompanyState
        '
        Me.txtCompanyState.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyState.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtCompanyState.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtCompanyState.Location = New System.Drawing.Point(73, 99)
        Me.txtCompanyState.Name = "txtCompanyState"
        Me.txtCompanyState.ReadOnly = True
        Me.txtCompanyState.Size = New System.Drawing.Size(44, 20)
        Me.txtCompanyState.TabIndex = 68
        Me.txtCompanyState.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(64, 26)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "State"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyAddress.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtCompanyAddress, 3)
        Me.txtCompanyAddress.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtCompanyAddress.Location = New System.Drawing.Point(73, 29)
        Me.txtCompanyAddress.Multiline = True
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.ReadOnly = True
        Me.txtCompanyAddress.Size = New System.Drawing.Size(266, 38)
        Me.txtCompanyAddress.TabIndex = 66
        Me.txtCompanyAddress.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 122)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(64, 26)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Phone"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 148)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(64, 38)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Fax"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCompanyCity
        '
        Me.txtCompanyCity.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyCity.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtCompanyCity, 3)
        Me.txtCompanyCity.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtCompanyCity.Location = New System.Drawing.Point(73, 73)
        Me.txtCompanyCity.Name = "txtCompanyCity"
        Me.txtCompanyCity.ReadOnly = True
        Me.txtCompanyCity.Size = New System.Drawing.Size(267, 20)
        Me.txtCompanyCity.TabIndex = 67
        Me.txtCompanyCity.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'txtCompanyZIP
        '
        Me.txtCompanyZIP.BackColor = System.Drawing.SystemColors.Info
        Me.txtCompanyZIP.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtCompanyZIP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompanyZIP.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtCompanyZIP.IncludeLiterals = False
        Me.txtCompanyZIP.Location = New System.Drawing.Point(173, 99)
        Me.txtCompanyZIP.Mask = "00000-####"
        Me.txtCompanyZIP.Name = "txtCompanyZIP"
        Me.txtCompanyZIP.Numeric = True
        Me.txtCompanyZIP.ReadOnly = True
        Me.txtCompanyZIP.Size = New System.Drawing.Size(167, 20)
        Me.txtCompanyZIP.TabIndex = 72
        Me.txtCompanyZIP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox3.Controls.Add(Me.TableLayoutPanel2)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox3.Location = New System.Drawing.Point(91, 13)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(369, 137)
        Me.UiGroupBox3.TabIndex = 65
        Me.UiGroupBox3.Text = "Current User Information "
        Me.UiGroupBox3.UseThemes = False
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFullName, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtUserEmail, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtUserPassword, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtUserName, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(13, 19)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(343, 108)
        Me.TableLayoutPanel2.TabIndex = 67
        '
        'txtFullName
        '
        Me.txtFullName.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtFullName.DataMember = "Users"
        Me.txtFullName.DataSource = Me.PUBDataSet
        GridEXLayout2.LayoutString = resources.GetString("GridEXLayout2.LayoutString")
        Me.txtFullName.DesignTimeLayout = GridEXLayout2
        Me.txtFullName.DisplayMember = "UserFullName"
        Me.txtFullName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFullName.Location = New System.Drawing.Point(73, 3)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.SelectedIndex = -1
        Me.txtFullName.SelectedItem = Nothing
        Me.txtFullName.Size = New System.Drawing.Size(267, 20)
        Me.txtFullName.TabIndex = 67
        Me.txtFullName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtFullName.ValueMember = "UserID"
        Me.txtFullName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtUserEmail
        '
        Me.txtUserEmail.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtUserEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUserEmail.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtUserEmail.Location = New System.Drawing.Point(73, 81)
        Me.txtUserEmail.Name = "txtUserEmail"
        Me.txtUserEmail.ReadOnly = True
        Me.txtUserEmail.Size = New System.Drawing.Size(267, 20)
        Me.txtUserEmail.TabIndex = 66
        Me.txtUserEmail.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'txtUserPassword
        '
        Me.txtUserPassword.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtUserPassword.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtUserPassword.Location = New System.Drawing.Point(73, 55)
        Me.txtUserPassword.Name = "txtUserPassword"
        Me.txtUserPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtUserPassword.ReadOnly = True
        Me.txtUserPassword.Size = New System.Drawing.Size(106, 20)
        Me.txtUserPassword.TabIndex = 65
        Me.txtUserPassword.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'txtUserName
        '
        Me.txtUserName.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtUserName.FlatBorderColor = System.Drawing.Color.SlateGray
        Me.txtUserName.Location = New System.Drawing.Point(73, 29)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.Size = New System.Drawing.Size(106, 20)
        Me.txtUserName.TabIndex = 64
        Me.txtUserName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        '
        'TabHp
        '
        Me.TabHp.Controls.Add(Me.UiGroupBox2)
        Me.TabHp.Controls.Add(Me.UiGroupBox1)
        Me.TabHp.Controls.Add(Me.UiGroupBox5)
        Me.TabHp.Controls.Add(Me.PictureBox2)
        Me.TabHp.Icon = CType(resources.GetObject("TabHp.Icon"), System.Drawing.Icon)
        Me.TabHp.Location = New System.Drawing.Point(1, 23)
        Me.TabHp.Name = "TabHp"
        Me.TabHp.Size = New System.Drawing.Size(638, 367)
        Me.TabHp.TabStop = True
        Me.TabHp.Text = "HP"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox2.Controls.Add(Me.TableLayoutPanel5)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox2.Location = New System.Drawing.Point(423, 111)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(173, 132)
        Me.UiGroupBox2.TabIndex = 72
        Me.UiGroupBox2.Text = "HP Printers"
        Me.UiGroupBox2.UseThemes = False
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel5.Controls.Add(Me.txtHPPrinterL, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtHPPrinter, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtHPPrinterP, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.btn_UpdatePrinters, 1, 3)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(8, 19)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(156, 101)
        Me.TableLayoutPanel5.TabIndex = 73
        '
        'txtHPPrinterL
        '
        Me.txtHPPrinterL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPPrinterL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHPPrinterL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPPrinterL.Location = New System.Drawing.Point(73, 55)
        Me.txtHPPrinterL.Name = "txtHPPrinterL"
        Me.txtHPPrinterL.Size = New System.Drawing.Size(80, 20)
        Me.txtHPPrinterL.TabIndex = 72
        Me.txtHPPrinterL.Text = "LP"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.Location = New System.Drawing.Point(3, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(64, 26)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Default"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.Location = New System.Drawing.Point(3, 52)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(64, 26)
        Me.Label28.TabIndex = 73
        Me.Label28.Text = "Landscape"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHPPrinter
        '
        Me.txtHPPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHPPrinter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPPrinter.Location = New System.Drawing.Point(73, 3)
        Me.txtHPPrinter.MaxLength = 3
        Me.txtHPPrinter.Name = "txtHPPrinter"
        Me.txtHPPrinter.Size = New System.Drawing.Size(80, 20)
        Me.txtHPPrinter.TabIndex = 66
        Me.txtHPPrinter.Text = "LP"
        '
        'txtHPPrinterP
        '
        Me.txtHPPrinterP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPPrinterP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHPPrinterP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPPrinterP.Location = New System.Drawing.Point(73, 29)
        Me.txtHPPrinterP.Name = "txtHPPrinterP"
        Me.txtHPPrinterP.Size = New System.Drawing.Size(80, 20)
        Me.txtHPPrinterP.TabIndex = 70
        Me.txtHPPrinterP.Text = "LP"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.Location = New System.Drawing.Point(3, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(64, 26)
        Me.Label27.TabIndex = 71
        Me.Label27.Text = "Portrait"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn_UpdatePrinters
        '
        Me.btn_UpdatePrinters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn_UpdatePrinters.Location = New System.Drawing.Point(73, 81)
        Me.btn_UpdatePrinters.Name = "btn_UpdatePrinters"
        Me.btn_UpdatePrinters.Size = New System.Drawing.Size(80, 17)
        Me.btn_UpdatePrinters.TabIndex = 74
        Me.btn_UpdatePrinters.Text = "Update"
        Me.btn_UpdatePrinters.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.Controls.Add(Me.rbSQLonly)
        Me.UiGroupBox1.Controls.Add(Me.rbMinisoft)
        Me.UiGroupBox1.Controls.Add(Me.rbODBCse)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.Location = New System.Drawing.Point(423, 33)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(152, 72)
        Me.UiGroupBox1.TabIndex = 71
        Me.UiGroupBox1.Text = "ODBC"
        Me.UiGroupBox1.UseThemes = False
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'rbSQLonly
        '
        Me.rbSQLonly.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSQLonly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rbSQLonly.Location = New System.Drawing.Point(8, 48)
        Me.rbSQLonly.Name = "rbSQLonly"
        Me.rbSQLonly.Size = New System.Drawing.Size(88, 16)
        Me.rbSQLonly.TabIndex = 2
        Me.rbSQLonly.Text = "SQL only"
        Me.rbSQLonly.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'rbMinisoft
        '
        Me.rbMinisoft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMinisoft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rbMinisoft.Location = New System.Drawing.Point(8, 32)
        Me.rbMinisoft.Name = "rbMinisoft"
        Me.rbMinisoft.Size = New System.Drawing.Size(88, 16)
        Me.rbMinisoft.TabIndex = 1
        Me.rbMinisoft.Text = "Minisoft"
        Me.rbMinisoft.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'rbODBCse
        '
        Me.rbODBCse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbODBCse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rbODBCse.Location = New System.Drawing.Point(8, 16)
        Me.rbODBCse.Name = "rbODBCse"
        Me.rbODBCse.Size = New System.Drawing.Size(88, 16)
        Me.rbODBCse.TabIndex = 0
        Me.rbODBCse.Text = "ODBCse"
        Me.rbODBCse.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox5.Controls.Add(Me.TableLayoutPanel4)
        Me.UiGroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox5.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox5.Location = New System.Drawing.Point(89, 33)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(328, 300)
        Me.UiGroupBox5.TabIndex = 24
        Me.UiGroupBox5.Text = "HP3000 Current Settings "
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPftpPassword, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPftpUser, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPSession, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPaddress, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label23, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPGroupPass, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPUser, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPGroup, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.txtHPAccountPass, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TxtHPUserPass, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TxtHPAccount, 1, 2)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(8, 19)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(314, 249)
        Me.TableLayoutPanel4.TabIndex = 73
        '
        'txtHPftpPassword
        '
        Me.txtHPftpPassword.AcceptsReturn = True
        Me.txtHPftpPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtHPftpPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel4.SetColumnSpan(Me.txtHPftpPassword, 3)
        Me.txtHPftpPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHPftpPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPftpPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHPftpPassword.Location = New System.Drawing.Point(105, 159)
        Me.txtHPftpPassword.MaxLength = 30
        Me.txtHPftpPassword.Name = "txtHPftpPassword"
        Me.txtHPftpPassword.ReadOnly = True
        Me.txtHPftpPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHPftpPassword.Size = New System.Drawing.Size(80, 20)
        Me.txtHPftpPassword.TabIndex = 72
        Me.txtHPftpPassword.Text = "PASSWORD"
        '
        'txtHPftpUser
        '
        Me.txtHPftpUser.AcceptsReturn = True
        Me.txtHPftpUser.BackColor = System.Drawing.SystemColors.Window
        Me.txtHPftpUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel4.SetColumnSpan(Me.txtHPftpUser, 3)
        Me.txtHPftpUser.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHPftpUser.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPftpUser.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHPftpUser.Location = New System.Drawing.Point(105, 133)
        Me.txtHPftpUser.MaxLength = 30
        Me.txtHPftpUser.Name = "txtHPftpUser"
        Me.txtHPftpUser.ReadOnly = True
        Me.txtHPftpUser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHPftpUser.Size = New System.Drawing.Size(176, 20)
        Me.txtHPftpUser.TabIndex = 71
        Me.txtHPftpUser.Text = "MGR.tftp"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(96, 93)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "FTP Password"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHPSession
        '
        Me.txtHPSession.BackColor = System.Drawing.Color.White
        Me.txtHPSession.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPSession.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPSession.Location = New System.Drawing.Point(105, 107)
        Me.txtHPSession.Name = "txtHPSession"
        Me.txtHPSession.ReadOnly = True
        Me.txtHPSession.Size = New System.Drawing.Size(56, 20)
        Me.txtHPSession.TabIndex = 82
        Me.txtHPSession.Text = "Name"
        '
        'txtHPaddress
        '
        Me.txtHPaddress.AcceptsReturn = True
        Me.txtHPaddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtHPaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPaddress.CausesValidation = False
        Me.TableLayoutPanel4.SetColumnSpan(Me.txtHPaddress, 3)
        Me.txtHPaddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHPaddress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPaddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHPaddress.Location = New System.Drawing.Point(105, 3)
        Me.txtHPaddress.MaxLength = 30
        Me.txtHPaddress.Name = "txtHPaddress"
        Me.txtHPaddress.ReadOnly = True
        Me.txtHPaddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHPaddress.Size = New System.Drawing.Size(192, 20)
        Me.txtHPaddress.TabIndex = 64
        Me.txtHPaddress.Text = "203.0.113.111"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Location = New System.Drawing.Point(3, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(96, 26)
        Me.Label23.TabIndex = 83
        Me.Label23.Text = "Session"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(96, 26)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "FTP User Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(96, 26)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "IP Address"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHPGroupPass
        '
        Me.txtHPGroupPass.BackColor = System.Drawing.Color.White
        Me.txtHPGroupPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPGroupPass.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPGroupPass.Location = New System.Drawing.Point(237, 81)
        Me.txtHPGroupPass.Name = "txtHPGroupPass"
        Me.txtHPGroupPass.ReadOnly = True
        Me.txtHPGroupPass.Size = New System.Drawing.Size(56, 20)
        Me.txtHPGroupPass.TabIndex = 70
        Me.txtHPGroupPass.Text = "Password"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(3, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(96, 26)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "User"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(167, 78)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(64, 26)
        Me.Label21.TabIndex = 81
        Me.Label21.Text = "Password"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHPUser
        '
        Me.txtHPUser.BackColor = System.Drawing.Color.White
        Me.txtHPUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPUser.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPUser.Location = New System.Drawing.Point(105, 29)
        Me.txtHPUser.Name = "txtHPUser"
        Me.txtHPUser.ReadOnly = True
        Me.txtHPUser.Size = New System.Drawing.Size(56, 20)
        Me.txtHPUser.TabIndex = 65
        Me.txtHPUser.Text = "MGR"
        '
        'txtHPGroup
        '
        Me.txtHPGroup.BackColor = System.Drawing.Color.White
        Me.txtHPGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPGroup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPGroup.Location = New System.Drawing.Point(105, 81)
        Me.txtHPGroup.Name = "txtHPGroup"
        Me.txtHPGroup.ReadOnly = True
        Me.txtHPGroup.Size = New System.Drawing.Size(56, 20)
        Me.txtHPGroup.TabIndex = 69
        Me.txtHPGroup.Text = "PUB"
        '
        'txtHPAccountPass
        '
        Me.txtHPAccountPass.BackColor = System.Drawing.Color.White
        Me.txtHPAccountPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPAccountPass.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPAccountPass.Location = New System.Drawing.Point(237, 55)
        Me.txtHPAccountPass.Name = "txtHPAccountPass"
        Me.txtHPAccountPass.ReadOnly = True
        Me.txtHPAccountPass.Size = New System.Drawing.Size(56, 20)
        Me.txtHPAccountPass.TabIndex = 68
        Me.txtHPAccountPass.Text = "Password"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(3, 78)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(96, 26)
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "Group"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Location = New System.Drawing.Point(167, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(64, 26)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "Password"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(167, 52)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(64, 26)
        Me.Label20.TabIndex = 80
        Me.Label20.Text = "Password"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtHPUserPass
        '
        Me.TxtHPUserPass.BackColor = System.Drawing.Color.White
        Me.TxtHPUserPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtHPUserPass.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHPUserPass.Location = New System.Drawing.Point(237, 29)
        Me.TxtHPUserPass.Name = "TxtHPUserPass"
        Me.TxtHPUserPass.ReadOnly = True
        Me.TxtHPUserPass.Size = New System.Drawing.Size(56, 20)
        Me.TxtHPUserPass.TabIndex = 66
        Me.TxtHPUserPass.Text = "Password"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(3, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(96, 26)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "Account"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtHPAccount
        '
        Me.TxtHPAccount.BackColor = System.Drawing.Color.White
        Me.TxtHPAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtHPAccount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHPAccount.Location = New System.Drawing.Point(105, 55)
        Me.TxtHPAccount.Name = "TxtHPAccount"
        Me.TxtHPAccount.ReadOnly = True
        Me.TxtHPAccount.Size = New System.Drawing.Size(56, 20)
        Me.TxtHPAccount.TabIndex = 67
        Me.TxtHPAccount.Text = "HS##"
        '
        'TabSQL
        '
        Me.TabSQL.Controls.Add(Me.UiGroupBox6)
        Me.TabSQL.Controls.Add(Me.image_customers)
        Me.TabSQL.Icon = CType(resources.GetObject("TabSQL.Icon"), System.Drawing.Icon)
        Me.TabSQL.Location = New System.Drawing.Point(1, 23)
        Me.TabSQL.Name = "TabSQL"
        Me.TabSQL.Size = New System.Drawing.Size(638, 367)
        Me.TabSQL.TabStop = True
        Me.TabSQL.Text = "SQL"
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox6.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox6.Controls.Add(Me.UiButtonOK)
        Me.UiGroupBox6.Controls.Add(Me.TableLayoutPanel1)
        Me.UiGroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox6.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox6.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox6.Location = New System.Drawing.Point(131, 32)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Size = New System.Drawing.Size(377, 188)
        Me.UiGroupBox6.TabIndex = 13
        Me.UiGroupBox6.Text = "SQL Server Settings"
        Me.UiGroupBox6.UseThemes = False
        Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'UiButtonOK
        '
        Me.UiButtonOK.Location = New System.Drawing.Point(252, 150)
        Me.UiButtonOK.Name = "UiButtonOK"
        Me.UiButtonOK.Size = New System.Drawing.Size(94, 23)
        Me.UiButtonOK.TabIndex = 14
        Me.UiButtonOK.Text = "OK"
        Me.UiButtonOK.UseThemes = False
        Me.UiButtonOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSQLServerName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSQLUserPassword, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LblUserPassword, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LblCatalogName, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblUserName, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSQLUserName, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblServerName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSQLCatalogName, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(17, 30)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(329, 114)
        Me.TableLayoutPanel1.TabIndex = 36
        '
        'TxtSQLServerName
        '
        Me.TxtSQLServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TxtSQLServerName.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.TxtSQLServerName.Location = New System.Drawing.Point(137, 3)
        Me.TxtSQLServerName.Name = "TxtSQLServerName"
        Me.TxtSQLServerName.Size = New System.Drawing.Size(189, 20)
        Me.TxtSQLServerName.TabIndex = 37
        Me.TxtSQLServerName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.TxtSQLServerName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'TxtSQLUserPassword
        '
        Me.TxtSQLUserPassword.AcceptsReturn = True
        Me.TxtSQLUserPassword.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSQLUserPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSQLUserPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSQLUserPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSQLUserPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSQLUserPassword.Location = New System.Drawing.Point(137, 81)
        Me.TxtSQLUserPassword.MaxLength = 30
        Me.TxtSQLUserPassword.Name = "TxtSQLUserPassword"
        Me.TxtSQLUserPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSQLUserPassword.Size = New System.Drawing.Size(88, 20)
        Me.TxtSQLUserPassword.TabIndex = 30
        '
        'LblUserPassword
        '
        Me.LblUserPassword.BackColor = System.Drawing.Color.Transparent
        Me.LblUserPassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblUserPassword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUserPassword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserPassword.ForeColor = System.Drawing.Color.Black
        Me.LblUserPassword.Location = New System.Drawing.Point(3, 78)
        Me.LblUserPassword.Name = "LblUserPassword"
        Me.LblUserPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblUserPassword.Size = New System.Drawing.Size(128, 30)
        Me.LblUserPassword.TabIndex = 35
        Me.LblUserPassword.Text = "SQL User Password"
        Me.LblUserPassword.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblCatalogName
        '
        Me.LblCatalogName.BackColor = System.Drawing.Color.Transparent
        Me.LblCatalogName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCatalogName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblCatalogName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCatalogName.ForeColor = System.Drawing.Color.Black
        Me.LblCatalogName.Location = New System.Drawing.Point(3, 26)
        Me.LblCatalogName.Name = "LblCatalogName"
        Me.LblCatalogName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCatalogName.Size = New System.Drawing.Size(128, 26)
        Me.LblCatalogName.TabIndex = 34
        Me.LblCatalogName.Text = "Catalog Name/ACCT"
        Me.LblCatalogName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblUserName
        '
        Me.LblUserName.BackColor = System.Drawing.Color.Transparent
        Me.LblUserName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblUserName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUserName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblUserName.Location = New System.Drawing.Point(3, 52)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblUserName.Size = New System.Drawing.Size(128, 26)
        Me.LblUserName.TabIndex = 32
        Me.LblUserName.Text = "SQL User Name"
        Me.LblUserName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtSQLUserName
        '
        Me.TxtSQLUserName.AcceptsReturn = True
        Me.TxtSQLUserName.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSQLUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSQLUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSQLUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSQLUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSQLUserName.Location = New System.Drawing.Point(137, 55)
        Me.TxtSQLUserName.MaxLength = 30
        Me.TxtSQLUserName.Name = "TxtSQLUserName"
        Me.TxtSQLUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSQLUserName.Size = New System.Drawing.Size(88, 20)
        Me.TxtSQLUserName.TabIndex = 29
        Me.TxtSQLUserName.Text = "sa"
        '
        'LblServerName
        '
        Me.LblServerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblServerName.BackColor = System.Drawing.Color.Transparent
        Me.LblServerName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblServerName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServerName.ForeColor = System.Drawing.Color.Black
        Me.LblServerName.Location = New System.Drawing.Point(3, 0)
        Me.LblServerName.Name = "LblServerName"
        Me.LblServerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblServerName.Size = New System.Drawing.Size(128, 23)
        Me.LblServerName.TabIndex = 33
        Me.LblServerName.Text = "Server Name/IP"
        Me.LblServerName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSQLCatalogName
        '
        Me.txtSQLCatalogName.BackColor = System.Drawing.Color.White
        Me.txtSQLCatalogName.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtSQLCatalogName.DataMember = "Company"
        Me.txtSQLCatalogName.DataSource = Me.PUBDataSetCompanies
        GridEXLayout3.LayoutString = resources.GetString("GridEXLayout3.LayoutString")
        Me.txtSQLCatalogName.DesignTimeLayout = GridEXLayout3
        Me.txtSQLCatalogName.DisplayMember = "Account"
        Me.txtSQLCatalogName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSQLCatalogName.Location = New System.Drawing.Point(137, 29)
        Me.txtSQLCatalogName.Name = "txtSQLCatalogName"
        Me.txtSQLCatalogName.SelectedIndex = -1
        Me.txtSQLCatalogName.SelectedItem = Nothing
        Me.txtSQLCatalogName.Size = New System.Drawing.Size(189, 20)
        Me.txtSQLCatalogName.TabIndex = 69
        Me.txtSQLCatalogName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtSQLCatalogName.ValueMember = "Account"
        Me.txtSQLCatalogName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'TabEDI
        '
        Me.TabEDI.Controls.Add(Me.UiGroupBox7)
        Me.TabEDI.Controls.Add(Me.PictureBox4)
        Me.TabEDI.Icon = CType(resources.GetObject("TabEDI.Icon"), System.Drawing.Icon)
        Me.TabEDI.Location = New System.Drawing.Point(1, 23)
        Me.TabEDI.Name = "TabEDI"
        Me.TabEDI.Size = New System.Drawing.Size(638, 367)
        Me.TabEDI.TabStop = True
        Me.TabEDI.Text = "EDI"
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox7.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox7.Controls.Add(Me.Label29)
        Me.UiGroupBox7.Controls.Add(Me.txtIBMinJob)
        Me.UiGroupBox7.Controls.Add(Me.Label30)
        Me.UiGroupBox7.Controls.Add(Me.txtHPinfile)
        Me.UiGroupBox7.Controls.Add(Me.Label31)
        Me.UiGroupBox7.Controls.Add(Me.txtQRSpass)
        Me.UiGroupBox7.Controls.Add(Me.tx)
        Me.UiGroupBox7.Controls.Add(Me.txtQRSbox)
        Me.UiGroupBox7.Controls.Add(Me.Label32)
        Me.UiGroupBox7.Controls.Add(Me.txtQRSacct)
        Me.UiGroupBox7.Controls.Add(Me.Label33)
        Me.UiGroupBox7.Controls.Add(Me.txtQRSFTPpass)
        Me.UiGroupBox7.Controls.Add(Me.Label34)
        Me.UiGroupBox7.Controls.Add(Me.txtQRSFTPuser)
        Me.UiGroupBox7.Controls.Add(Me.Label35)
        Me.UiGroupBox7.Controls.Add(Me.txtQRSFTPaddress)
        Me.UiGroupBox7.Controls.Add(Me.Label36)
        Me.UiGroupBox7.Controls.Add(Me.txtEmails)
        Me.UiGroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox7.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox7.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoBorders
        Me.UiGroupBox7.Location = New System.Drawing.Point(125, 23)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Size = New System.Drawing.Size(438, 295)
        Me.UiGroupBox7.TabIndex = 14
        Me.UiGroupBox7.Text = "Current EDI Settings "
        Me.UiGroupBox7.UseThemes = False
        Me.UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.TabbedThemed
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Brown
        Me.Label29.Location = New System.Drawing.Point(11, 177)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 23)
        Me.Label29.TabIndex = 106
        Me.Label29.Text = "IBM inbound Job"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIBMinJob
        '
        Me.txtIBMinJob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIBMinJob.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtIBMinJob.Location = New System.Drawing.Point(123, 177)
        Me.txtIBMinJob.Name = "txtIBMinJob"
        Me.txtIBMinJob.Size = New System.Drawing.Size(208, 20)
        Me.txtIBMinJob.TabIndex = 105
        Me.txtIBMinJob.Text = "TRANRECV.JMJOB.EDTRAN27"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Brown
        Me.Label30.Location = New System.Drawing.Point(11, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 23)
        Me.Label30.TabIndex = 104
        Me.Label30.Text = "HP inbound file location"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHPinfile
        '
        Me.txtHPinfile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHPinfile.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtHPinfile.Location = New System.Drawing.Point(123, 153)
        Me.txtHPinfile.Name = "txtHPinfile"
        Me.txtHPinfile.Size = New System.Drawing.Size(208, 20)
        Me.txtHPinfile.TabIndex = 103
        Me.txtHPinfile.Text = "ibm.recvedi.edtran27"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Brown
        Me.Label31.Location = New System.Drawing.Point(222, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 23)
        Me.Label31.TabIndex = 102
        Me.Label31.Text = "QRS Pass"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQRSpass
        '
        Me.txtQRSpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQRSpass.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtQRSpass.Location = New System.Drawing.Point(327, 124)
        Me.txtQRSpass.Name = "txtQRSpass"
        Me.txtQRSpass.Size = New System.Drawing.Size(80, 20)
        Me.txtQRSpass.TabIndex = 101
        Me.txtQRSpass.Text = "PASSWORD"
        '
        'tx
        '
        Me.tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx.ForeColor = System.Drawing.Color.Brown
        Me.tx.Location = New System.Drawing.Point(217, 97)
        Me.tx.Name = "tx"
        Me.tx.Size = New System.Drawing.Size(104, 23)
        Me.tx.TabIndex = 100
        Me.tx.Text = "QRS Mailbox"
        Me.tx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQRSbox
        '
        Me.txtQRSbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQRSbox.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtQRSbox.Location = New System.Drawing.Point(327, 100)
        Me.txtQRSbox.Name = "txtQRSbox"
        Me.txtQRSbox.Size = New System.Drawing.Size(80, 20)
        Me.txtQRSbox.TabIndex = 99
        Me.txtQRSbox.Text = "MAILBOX"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Brown
        Me.Label32.Location = New System.Drawing.Point(206, 73)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 23)
        Me.Label32.TabIndex = 98
        Me.Label32.Text = "QRS Account"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQRSacct
        '
        Me.txtQRSacct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQRSacct.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtQRSacct.Location = New System.Drawing.Point(328, 73)
        Me.txtQRSacct.Name = "txtQRSacct"
        Me.txtQRSacct.Size = New System.Drawing.Size(80, 20)
        Me.txtQRSacct.TabIndex = 97
        Me.txtQRSacct.Text = "ACCOUNT"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Brown
        Me.Label33.Location = New System.Drawing.Point(11, 121)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 23)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "QRS FTP Pass"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQRSFTPpass
        '
        Me.txtQRSFTPpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQRSFTPpass.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtQRSFTPpass.Location = New System.Drawing.Point(123, 121)
        Me.txtQRSFTPpass.Name = "txtQRSFTPpass"
        Me.txtQRSFTPpass.Size = New System.Drawing.Size(80, 20)
        Me.txtQRSFTPpass.TabIndex = 95
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Brown
        Me.Label34.Location = New System.Drawing.Point(11, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 23)
        Me.Label34.TabIndex = 94
        Me.Label34.Text = "QRS FTP User"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQRSFTPuser
        '
        Me.txtQRSFTPuser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQRSFTPuser.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQRSFTPuser.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtQRSFTPuser.Location = New System.Drawing.Point(123, 97)
        Me.txtQRSFTPuser.Name = "txtQRSFTPuser"
        Me.txtQRSFTPuser.Size = New System.Drawing.Size(80, 20)
        Me.txtQRSFTPuser.TabIndex = 93
        Me.txtQRSFTPuser.Text = "MGR.TFTP"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Brown
        Me.Label35.Location = New System.Drawing.Point(-3, 73)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 23)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "QRS FTP Server"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQRSFTPaddress
        '
        Me.txtQRSFTPaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQRSFTPaddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQRSFTPaddress.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtQRSFTPaddress.Location = New System.Drawing.Point(123, 73)
        Me.txtQRSFTPaddress.Name = "txtQRSFTPaddress"
        Me.txtQRSFTPaddress.Size = New System.Drawing.Size(80, 20)
        Me.txtQRSFTPaddress.TabIndex = 91
        Me.txtQRSFTPaddress.Text = "ftp.qrs.com"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Brown
        Me.Label36.Location = New System.Drawing.Point(13, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(200, 23)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "EDI Emails separated by ;"
        '
        'txtEmails
        '
        Me.txtEmails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmails.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtEmails.Location = New System.Drawing.Point(16, 43)
        Me.txtEmails.Multiline = True
        Me.txtEmails.Name = "txtEmails"
        Me.txtEmails.Size = New System.Drawing.Size(392, 27)
        Me.txtEmails.TabIndex = 89
        Me.txtEmails.Text = "edi@sample.example;"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox4.ForeColor = System.Drawing.Color.Blue
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(41, 23)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 24
        Me.PictureBox4.TabStop = False
        '
        'TabOptions
        '
        Me.TabOptions.Controls.Add(Me.GridEXOptions)
        Me.TabOptions.Controls.Add(Me.TopRebar1)
        Me.TabOptions.Icon = CType(resources.GetObject("TabOptions.Icon"), System.Drawing.Icon)
        Me.TabOptions.Location = New System.Drawing.Point(1, 23)
        Me.TabOptions.Name = "TabOptions"
        Me.TabOptions.Size = New System.Drawing.Size(638, 367)
        Me.TabOptions.TabStop = True
        Me.TabOptions.Text = "Options"
        '
        'GridEXOptions
        '
        Me.GridEXOptions.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXOptions.AlternatingColors = True
        Me.GridEXOptions.BackColor = System.Drawing.SystemColors.Info
        Me.GridEXOptions.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXOptions.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXOptions.ControlStyle.ControlTextColor = System.Drawing.Color.SlateGray
        Me.GridEXOptions.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXOptions.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.[Default]
        Me.GridEXOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEXOptions.GroupByBoxVisible = False
        Me.GridEXOptions.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.[True]
        Me.GridEXOptions.HeaderFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEXOptions.HideColumnsWhenGrouped = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXOptions.ImageList = Me.imlToolbarIcons
        Me.GridEXOptions.Location = New System.Drawing.Point(0, 28)
        Me.GridEXOptions.Name = "GridEXOptions"
        Me.GridEXOptions.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXOptions.SelectedFormatStyle.BackColor = System.Drawing.Color.DarkOrange
        Me.GridEXOptions.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridEXOptions.SelectedFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.GridEXOptions.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridEXOptions.Size = New System.Drawing.Size(638, 339)
        Me.GridEXOptions.TabIndex = 35
        Me.GridEXOptions.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.FormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.TopRebar1.FormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.TopRebar1.FormatStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TopRebar1.FormatStyle.ForeColor = System.Drawing.Color.White
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(638, 28)
        Me.TopRebar1.Text = "                                           Profile Settings"
        Me.TopRebar1.UseThemes = Janus.Windows.UI.InheritableBoolean.[False]
        Me.TopRebar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.UiCommandManager1
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandAccount1, Me.CommandUser1, Me.Separator3, Me.CommandGetOptions1, Me.CommandCopyUserOptions1, Me.CommandSaveOptions1, Me.CommandCustom1})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(521, 28)
        Me.UiCommandBar1.Text = "CommandBar1"
        Me.UiCommandBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandUser, Me.CommandAccount, Me.CommandCopyUserOptions, Me.CommandGetOptions, Me.CommandSaveOptions, Me.CommandCustom})
        Me.UiCommandManager1.ContainerControl = Me.TabOptions
        Me.UiCommandManager1.EditContextMenu.SetUseJanusEditMenu(Me.GridEXUsers, True)
        Me.UiCommandManager1.Id = New System.Guid("7c392cdf-5289-4903-ab45-737f46051349")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        Me.UiCommandManager1.UseThemes = False
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 437)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(638, 0)
        '
        'CommandUser
        '
        Me.CommandUser.CommandType = Janus.Windows.UI.CommandBars.CommandType.DroppedDownControlContainer
        Me.CommandUser.Control = Me.txtUser
        Me.CommandUser.ControlWidth = 150
        Me.CommandUser.IsEditableControl = Janus.Windows.UI.InheritableBoolean.[True]
        Me.CommandUser.Key = "CommandUser"
        Me.CommandUser.Name = "CommandUser"
        Me.CommandUser.Text = "User"
        '
        'txtUser
        '
        Me.txtUser.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtUser.DataMember = "Users"
        Me.txtUser.DataSource = Me.PUBDataSet
        GridEXLayout4.LayoutString = resources.GetString("GridEXLayout4.LayoutString")
        Me.txtUser.DesignTimeLayout = GridEXLayout4
        Me.txtUser.DisplayMember = "UserFullName"
        Me.txtUser.Location = New System.Drawing.Point(111, 4)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.SelectedIndex = -1
        Me.txtUser.SelectedItem = Nothing
        Me.txtUser.Size = New System.Drawing.Size(150, 20)
        Me.txtUser.TabIndex = 70
        Me.txtUser.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtUser.ValueMember = "UserID"
        Me.txtUser.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'CommandAccount
        '
        Me.CommandAccount.CommandType = Janus.Windows.UI.CommandBars.CommandType.DroppedDownControlContainer
        Me.CommandAccount.Control = Me.txtAccount
        Me.CommandAccount.IsEditableControl = Janus.Windows.UI.InheritableBoolean.[True]
        Me.CommandAccount.Key = "CommandAccount"
        Me.CommandAccount.Name = "CommandAccount"
        Me.CommandAccount.Text = "Account"
        '
        'txtAccount
        '
        Me.txtAccount.BackColor = System.Drawing.SystemColors.Info
        Me.txtAccount.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.txtAccount.DataMember = "Company"
        Me.txtAccount.DataSource = Me.PUBDataSetCompanies
        GridEXLayout5.LayoutString = resources.GetString("GridEXLayout5.LayoutString")
        Me.txtAccount.DesignTimeLayout = GridEXLayout5
        Me.txtAccount.DisplayMember = "Account"
        Me.txtAccount.Location = New System.Drawing.Point(9, 4)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.SelectedIndex = -1
        Me.txtAccount.SelectedItem = Nothing
        Me.txtAccount.Size = New System.Drawing.Size(100, 20)
        Me.txtAccount.TabIndex = 71
        Me.txtAccount.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtAccount.ValueMember = "Account"
        Me.txtAccount.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'CommandCopyUserOptions
        '
        Me.CommandCopyUserOptions.Icon = CType(resources.GetObject("CommandCopyUserOptions.Icon"), System.Drawing.Icon)
        Me.CommandCopyUserOptions.Key = "CommandCopyUserOptions"
        Me.CommandCopyUserOptions.Name = "CommandCopyUserOptions"
        Me.CommandCopyUserOptions.Text = "Copy Options"
        '
        'CommandGetOptions
        '
        Me.CommandGetOptions.Icon = CType(resources.GetObject("CommandGetOptions.Icon"), System.Drawing.Icon)
        Me.CommandGetOptions.Key = "CommandGetOptions"
        Me.CommandGetOptions.Name = "CommandGetOptions"
        Me.CommandGetOptions.Text = "Retrieve Options"
        '
        'CommandSaveOptions
        '
        Me.CommandSaveOptions.Icon = CType(resources.GetObject("CommandSaveOptions.Icon"), System.Drawing.Icon)
        Me.CommandSaveOptions.Key = "CommandSaveOptions"
        Me.CommandSaveOptions.Name = "CommandSaveOptions"
        Me.CommandSaveOptions.Text = "Save Options"
        '
        'CommandCustom
        '
        Me.CommandCustom.Icon = CType(resources.GetObject("CommandCustom.Icon"), System.Drawing.Icon)
        Me.CommandCustom.Key = "CommandCustom"
        Me.CommandCustom.Name = "CommandCustom"
        Me.CommandCustom.Text = "Custom"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.UiCommandManager1
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 26)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 411)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(638, 26)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 411)
        '
        'CommandAccount1
        '
        Me.CommandAccount1.Control = Me.txtAccount
        Me.CommandAccount1.Key = "CommandAccount"
        Me.CommandAccount1.Name = "CommandAccount1"
        '
        'CommandUser1
        '
        Me.CommandUser1.Control = Me.txtUser
        Me.CommandUser1.Key = "CommandUser"
        Me.CommandUser1.Name = "CommandUser1"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'CommandGetOptions1
        '
        Me.CommandGetOptions1.Key = "CommandGetOptions"
        Me.CommandGetOptions1.Name = "CommandGetOptions1"
        Me.CommandGetOptions1.Text = "Retrieve"
        '
        'CommandCopyUserOptions1
        '
        Me.CommandCopyUserOptions1.Key = "CommandCopyUserOptions"
        Me.CommandCopyUserOptions1.Name = "CommandCopyUserOptions1"
        Me.CommandCopyUserOptions1.Text = "Copy"
        '
        'CommandSaveOptions1
        '
        Me.CommandSaveOptions1.Key = "CommandSaveOptions"
        Me.CommandSaveOptions1.Name = "CommandSaveOptions1"
        Me.CommandSaveOptions1.Text = "Save"
        '
        'CommandCustom1
        '
        Me.CommandCustom1.Key = "CommandCustom"
        Me.CommandCustom1.Name = "CommandCustom1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'frmAccountSetup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(640, 391)
        Me.Controls.Add(Me.DetailTab1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAccountSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile Settings"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_customers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailTab1.ResumeLayout(False)
        Me.TabAccounts.ResumeLayout(False)
        Me.TabAccounts.PerformLayout()
        CType(Me.GridEXCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBDataSetCompanies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompanyBindingNavigator.ResumeLayout(False)
        Me.CompanyBindingNavigator.PerformLayout()
        Me.TabUSERS.ResumeLayout(False)
        Me.TabUSERS.PerformLayout()
        CType(Me.GridEXUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsersBindingNavigator.ResumeLayout(False)
        Me.UsersBindingNavigator.PerformLayout()
        Me.TabUser.ResumeLayout(False)
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.txtFullName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabHp.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TabSQL.ResumeLayout(False)
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.txtSQLCatalogName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEDI.ResumeLayout(False)
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabOptions.ResumeLayout(False)
        CType(Me.GridEXOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiCommandBar1.ResumeLayout(False)
        Me.UiCommandBar1.PerformLayout()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
