Partial Class VBFORM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim VENDOR_TYPELabel As System.Windows.Forms.Label
        Dim STATUSLabel As System.Windows.Forms.Label
        Dim NAMELabel As System.Windows.Forms.Label
        Dim ADDRESS_1Label As System.Windows.Forms.Label
        Dim CITYLabel As System.Windows.Forms.Label
        Dim STATELabel As System.Windows.Forms.Label
        Dim ZIP_CODELabel As System.Windows.Forms.Label
        Dim COUNTRYLabel As System.Windows.Forms.Label
        Dim EMAILLabel As System.Windows.Forms.Label
        Dim WEBSITELabel As System.Windows.Forms.Label
        Dim TELEPHONELabel As System.Windows.Forms.Label
        Dim FAXLabel As System.Windows.Forms.Label
        Dim MOBILLabel As System.Windows.Forms.Label
        Dim REGULAR_TERMSLabel As System.Windows.Forms.Label
        Dim GARMENT_REGLabel As System.Windows.Forms.Label
        Dim GR_EXP_DATELabel As System.Windows.Forms.Label
        Dim NOTESLabel As System.Windows.Forms.Label
        Dim CONTACT_NAMELabel As System.Windows.Forms.Label
        Dim WORKERS_COMP_NOLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim ACCOUNT_NOLabel As System.Windows.Forms.Label
        Dim PROCESS_CODELabel As System.Windows.Forms.Label
        Dim FACTOR_NOLabel As System.Windows.Forms.Label
        Dim CompanyGridEX_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VBFORM))
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim StatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim StatusBarPanel3 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelInfo = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelInfoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UserControlInfoGrid2 = New InfoWin.UserControlInfoGrid
        Me.uiPanelMain = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelProgram = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelProgramContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox
        Me.CompanyGridEX = New Janus.Windows.GridEX.GridEX
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PUBDataSet = New TELRENOR.PUBDataSet
        Me.CountryMultiColumnCombo = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.ALNETO_VENDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountriesFlagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txt_policyNo = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_website = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_workersComp = New Janus.Windows.GridEX.EditControls.EditBox
        Me.LanreroCalendar1 = New TELRENOR.LANREROCalendar
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.txt_mobile = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txt_GarmentReg = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Name = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_address_1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_state = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Comment = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_terms = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_account_no = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_FactorName = New Janus.Windows.GridEX.EditControls.EditBox
        Me.LanreroCalendar2 = New TELRENOR.LANREROCalendar
        Me.txt_zip = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txt_ProcessLiteral = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_processCode = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_factor_no = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.txt_city = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_address_2 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_fax = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txt_contactName = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_phone = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txt_Status = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_email = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_AccountType = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Status_descr = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_accountTypeDescr = New Janus.Windows.GridEX.EditControls.EditBox
        Me.uiPanelTask = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelTaskContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.TaskGrid1 = New AltaTec.TaskGrid
        Me.uiPanelDocuments = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelDocumentsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.A6910F011 = New TELRENOR.A6910F01
        Me.GetStatusesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PUBDataSet1 = New TELRENOR.PUBDataSet1
        Me.DALREREL_Import_BusinessContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ALNETO_VENDORTableAdapter = New TELRENOR.PUBDataSetTableAdapters.ALNETO_VENDORTableAdapter
        Me.ALNETO_VENDORBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ALNETO_VENDORBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GetStatusesTableAdapter = New TELRENOR.PUBDataSet1TableAdapters.GetStatusesTableAdapter
        Me.DALREREL_Import_BusinessContactsTableAdapter = New TELRENOR.PUBDataSetTableAdapters.DALREREL_Import_BusinessContactsTableAdapter
        Me.BackgroundWorkerODBC = New System.ComponentModel.BackgroundWorker
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ExToolTip1 = New SelmeZo.WinForms.ExControls.ExToolTip(Me.components)
        Me.BackgroundWorkerStart = New System.ComponentModel.BackgroundWorker
        Me.CountriesFlagTableAdapter = New TELRENOR.PUBDataSetTableAdapters.CountriesFlagTableAdapter
        Me.CompanyTableAdapter = New TELRENOR.PUBDataSetTableAdapters.CompanyTableAdapter
        VENDOR_TYPELabel = New System.Windows.Forms.Label
        STATUSLabel = New System.Windows.Forms.Label
        NAMELabel = New System.Windows.Forms.Label
        ADDRESS_1Label = New System.Windows.Forms.Label
        CITYLabel = New System.Windows.Forms.Label
        STATELabel = New System.Windows.Forms.Label
        ZIP_CODELabel = New System.Windows.Forms.Label
        COUNTRYLabel = New System.Windows.Forms.Label
        EMAILLabel = New System.Windows.Forms.Label
        WEBSITELabel = New System.Windows.Forms.Label
        TELEPHONELabel = New System.Windows.Forms.Label
        FAXLabel = New System.Windows.Forms.Label
        MOBILLabel = New System.Windows.Forms.Label
        REGULAR_TERMSLabel = New System.Windows.Forms.Label
        GARMENT_REGLabel = New System.Windows.Forms.Label
        GR_EXP_DATELabel = New System.Windows.Forms.Label
        NOTESLabel = New System.Windows.Forms.Label
        CONTACT_NAMELabel = New System.Windows.Forms.Label
        WORKERS_COMP_NOLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        ACCOUNT_NOLabel = New System.Windows.Forms.Label
        PROCESS_CODELabel = New System.Windows.Forms.Label
        FACTOR_NOLabel = New System.Windows.Forms.Label
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelInfo.SuspendLayout()
        Me.uiPanelInfoContainer.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProgram.SuspendLayout()
        Me.uiPanelProgramContainer.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.CompanyGridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryMultiColumnCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ALNETO_VENDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountriesFlagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelTask.SuspendLayout()
        Me.uiPanelTaskContainer.SuspendLayout()
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelDocuments.SuspendLayout()
        Me.uiPanelDocumentsContainer.SuspendLayout()
        CType(Me.GetStatusesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DALREREL_Import_BusinessContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ALNETO_VENDORBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ALNETO_VENDORBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VENDOR_TYPELabel
        '
        VENDOR_TYPELabel.AutoSize = True
        VENDOR_TYPELabel.BackColor = System.Drawing.Color.Transparent
        VENDOR_TYPELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VENDOR_TYPELabel.Location = New System.Drawing.Point(400, 3)
        VENDOR_TYPELabel.Name = "VENDOR_TYPELabel"
        VENDOR_TYPELabel.Size = New System.Drawing.Size(86, 13)
        VENDOR_TYPELabel.TabIndex = 2
        VENDOR_TYPELabel.Text = "Account Type"
        '
        'STATUSLabel
        '
        STATUSLabel.AutoSize = True
        STATUSLabel.BackColor = System.Drawing.Color.Transparent
        STATUSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        STATUSLabel.Location = New System.Drawing.Point(443, 33)
        STATUSLabel.Name = "STATUSLabel"
        STATUSLabel.Size = New System.Drawing.Size(43, 13)
        STATUSLabel.TabIndex = 4
        STATUSLabel.Text = "Status"
        '
        'NAMELabel
        '
        NAMELabel.AutoSize = True
        NAMELabel.BackColor = System.Drawing.Color.Transparent
        NAMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NAMELabel.Location = New System.Drawing.Point(53, 118)
        NAMELabel.Name = "NAMELabel"
        NAMELabel.Size = New System.Drawing.Size(39, 13)
        NAMELabel.TabIndex = 10
        NAMELabel.Text = "Name"
        '
        'ADDRESS_1Label
        '
        ADDRESS_1Label.AutoSize = True
        ADDRESS_1Label.BackColor = System.Drawing.Color.Transparent
        ADDRESS_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ADDRESS_1Label.Location = New System.Drawing.Point(40, 144)
        ADDRESS_1Label.Name = "ADDRESS_1Label"
        ADDRESS_1Label.Size = New System.Drawing.Size(52, 13)
        ADDRESS_1Label.TabIndex = 12
        ADDRESS_1Label.Text = "Address"
        '
        'CITYLabel
        '
        CITYLabel.AutoSize = True
        CITYLabel.BackColor = System.Drawing.Color.Transparent
        CITYLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CITYLabel.Location = New System.Drawing.Point(64, 196)
        CITYLabel.Name = "CITYLabel"
        CITYLabel.Size = New System.Drawing.Size(28, 13)
        CITYLabel.TabIndex = 16
        CITYLabel.Text = "City"
        '
        'STATELabel
        '
        STATELabel.AutoSize = True
        STATELabel.BackColor = System.Drawing.Color.Transparent
        STATELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        STATELabel.Location = New System.Drawing.Point(359, 196)
        STATELabel.Name = "STATELabel"
        STATELabel.Size = New System.Drawing.Size(37, 13)
        STATELabel.TabIndex = 18
        STATELabel.Text = "State"
        '
        'ZIP_CODELabel
        '
        ZIP_CODELabel.AutoSize = True
        ZIP_CODELabel.BackColor = System.Drawing.Color.Transparent
        ZIP_CODELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZIP_CODELabel.Location = New System.Drawing.Point(511, 196)
        ZIP_CODELabel.Name = "ZIP_CODELabel"
        ZIP_CODELabel.Size = New System.Drawing.Size(75, 13)
        ZIP_CODELabel.TabIndex = 20
        ZIP_CODELabel.Text = "Postal Code"
        '
        'COUNTRYLabel
        '
        COUNTRYLabel.AutoSize = True
        COUNTRYLabel.BackColor = System.Drawing.Color.Transparent
        COUNTRYLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        COUNTRYLabel.Location = New System.Drawing.Point(346, 222)
        COUNTRYLabel.Name = "COUNTRYLabel"
        COUNTRYLabel.Size = New System.Drawing.Size(50, 13)
        COUNTRYLabel.TabIndex = 22
        COUNTRYLabel.Text = "Country"
        '
        'EMAILLabel
        '
        EMAILLabel.AutoSize = True
        EMAILLabel.BackColor = System.Drawing.Color.Transparent
        EMAILLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EMAILLabel.Location = New System.Drawing.Point(55, 248)
        EMAILLabel.Name = "EMAILLabel"
        EMAILLabel.Size = New System.Drawing.Size(37, 13)
        EMAILLabel.TabIndex = 24
        EMAILLabel.Text = "Email"
        '
        'WEBSITELabel
        '
        WEBSITELabel.AutoSize = True
        WEBSITELabel.BackColor = System.Drawing.Color.Transparent
        WEBSITELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WEBSITELabel.Location = New System.Drawing.Point(343, 248)
        WEBSITELabel.Name = "WEBSITELabel"
        WEBSITELabel.Size = New System.Drawing.Size(53, 13)
        WEBSITELabel.TabIndex = 26
        WEBSITELabel.Text = "Website"
        '
        'TELEPHONELabel
        '
        TELEPHONELabel.AutoSize = True
        TELEPHONELabel.BackColor = System.Drawing.Color.Transparent
        TELEPHONELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TELEPHONELabel.Location = New System.Drawing.Point(25, 274)
        TELEPHONELabel.Name = "TELEPHONELabel"
        TELEPHONELabel.Size = New System.Drawing.Size(67, 13)
        TELEPHONELabel.TabIndex = 28
        TELEPHONELabel.Text = "Telephone"
        '
        'FAXLabel
        '
        FAXLabel.AutoSize = True
        FAXLabel.BackColor = System.Drawing.Color.Transparent
        FAXLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FAXLabel.Location = New System.Drawing.Point(61, 300)
        FAXLabel.Name = "FAXLabel"
        FAXLabel.Size = New System.Drawing.Size(31, 13)
        FAXLabel.TabIndex = 30
        FAXLabel.Text = "Fax "
        '
        'MOBILLabel
        '
        MOBILLabel.AutoSize = True
        MOBILLabel.BackColor = System.Drawing.Color.Transparent
        MOBILLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MOBILLabel.Location = New System.Drawing.Point(348, 274)
        MOBILLabel.Name = "MOBILLabel"
        MOBILLabel.Size = New System.Drawing.Size(44, 13)
        MOBILLabel.TabIndex = 32
        MOBILLabel.Text = "Mobile"
        '
        'REGULAR_TERMSLabel
        '
        REGULAR_TERMSLabel.AutoSize = True
        REGULAR_TERMSLabel.BackColor = System.Drawing.Color.Transparent
        REGULAR_TERMSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        REGULAR_TERMSLabel.Location = New System.Drawing.Point(16, 363)
        REGULAR_TERMSLabel.Name = "REGULAR_TERMSLabel"
        REGULAR_TERMSLabel.Size = New System.Drawing.Size(76, 13)
        REGULAR_TERMSLabel.TabIndex = 36
        REGULAR_TERMSLabel.Text = "Sales Terms"
        '
        'GARMENT_REGLabel
        '
        GARMENT_REGLabel.AutoSize = True
        GARMENT_REGLabel.BackColor = System.Drawing.Color.Transparent
        GARMENT_REGLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GARMENT_REGLabel.Location = New System.Drawing.Point(7, 382)
        GARMENT_REGLabel.Name = "GARMENT_REGLabel"
        GARMENT_REGLabel.Size = New System.Drawing.Size(85, 13)
        GARMENT_REGLabel.TabIndex = 38
        GARMENT_REGLabel.Text = "Garment Reg."
        '
        'GR_EXP_DATELabel
        '
        GR_EXP_DATELabel.AutoSize = True
        GR_EXP_DATELabel.BackColor = System.Drawing.Color.Transparent
        GR_EXP_DATELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GR_EXP_DATELabel.Location = New System.Drawing.Point(-2, 408)
        GR_EXP_DATELabel.Name = "GR_EXP_DATELabel"
        GR_EXP_DATELabel.Size = New System.Drawing.Size(94, 13)
        GR_EXP_DATELabel.TabIndex = 40
        GR_EXP_DATELabel.Text = "Expiration Date"
        '
        'NOTESLabel
        '
        NOTESLabel.AutoSize = True
        NOTESLabel.BackColor = System.Drawing.Color.Transparent
        NOTESLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NOTESLabel.Location = New System.Drawing.Point(58, 434)
        NOTESLabel.Name = "NOTESLabel"
        NOTESLabel.Size = New System.Drawing.Size(34, 13)
        NOTESLabel.TabIndex = 42
        NOTESLabel.Text = "Note"
        '
        'CONTACT_NAMELabel
        '
        CONTACT_NAMELabel.AutoSize = True
        CONTACT_NAMELabel.BackColor = System.Drawing.Color.Transparent
        CONTACT_NAMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CONTACT_NAMELabel.Location = New System.Drawing.Point(41, 222)
        CONTACT_NAMELabel.Name = "CONTACT_NAMELabel"
        CONTACT_NAMELabel.Size = New System.Drawing.Size(51, 13)
        CONTACT_NAMELabel.TabIndex = 55
        CONTACT_NAMELabel.Text = "Contact"
        '
        'WORKERS_COMP_NOLabel
        '
        WORKERS_COMP_NOLabel.AutoSize = True
        WORKERS_COMP_NOLabel.BackColor = System.Drawing.Color.Transparent
        WORKERS_COMP_NOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WORKERS_COMP_NOLabel.Location = New System.Drawing.Point(259, 356)
        WORKERS_COMP_NOLabel.Name = "WORKERS_COMP_NOLabel"
        WORKERS_COMP_NOLabel.Size = New System.Drawing.Size(137, 13)
        WORKERS_COMP_NOLabel.TabIndex = 73
        WORKERS_COMP_NOLabel.Text = "Workers Compensation"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(331, 382)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(65, 13)
        Label1.TabIndex = 74
        Label1.Text = "Policy No."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(302, 408)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(94, 13)
        Label3.TabIndex = 76
        Label3.Text = "Expiration Date"
        '
        'ACCOUNT_NOLabel
        '
        ACCOUNT_NOLabel.AutoSize = True
        ACCOUNT_NOLabel.BackColor = System.Drawing.Color.Transparent
        ACCOUNT_NOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACCOUNT_NOLabel.Location = New System.Drawing.Point(14, 3)
        ACCOUNT_NOLabel.Name = "ACCOUNT_NOLabel"
        ACCOUNT_NOLabel.Size = New System.Drawing.Size(78, 13)
        ACCOUNT_NOLabel.TabIndex = 79
        ACCOUNT_NOLabel.Text = "Account No."
        '
        'PROCESS_CODELabel
        '
        PROCESS_CODELabel.AutoSize = True
        PROCESS_CODELabel.BackColor = System.Drawing.Color.Transparent
        PROCESS_CODELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PROCESS_CODELabel.Location = New System.Drawing.Point(7, 33)
        PROCESS_CODELabel.Name = "PROCESS_CODELabel"
        PROCESS_CODELabel.Size = New System.Drawing.Size(85, 13)
        PROCESS_CODELabel.TabIndex = 80
        PROCESS_CODELabel.Text = "Process Code"
        '
        'FACTOR_NOLabel
        '
        FACTOR_NOLabel.AutoSize = True
        FACTOR_NOLabel.BackColor = System.Drawing.Color.Transparent
        FACTOR_NOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FACTOR_NOLabel.Location = New System.Drawing.Point(25, 59)
        FACTOR_NOLabel.Name = "FACTOR_NOLabel"
        FACTOR_NOLabel.Size = New System.Drawing.Size(67, 13)
        FACTOR_NOLabel.TabIndex = 81
        FACTOR_NOLabel.Text = "Factor No."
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
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(200, 491), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(724, 491), True)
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
        Me.uiPanelInfo.Location = New System.Drawing.Point(3, 28)
        Me.uiPanelInfo.Name = "uiPanelInfo"
        Me.uiPanelInfo.Size = New System.Drawing.Size(200, 491)
        Me.uiPanelInfo.TabIndex = 4
        Me.uiPanelInfo.Text = "Info"
        '
        'uiPanelInfoContainer
        '
        Me.uiPanelInfoContainer.Controls.Add(Me.UserControlInfoGrid2)
        Me.uiPanelInfoContainer.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelInfoContainer.Name = "uiPanelInfoContainer"
        Me.uiPanelInfoContainer.Size = New System.Drawing.Size(200, 491)
        Me.uiPanelInfoContainer.TabIndex = 0
        '
        'UserControlInfoGrid2
        '
        Me.UserControlInfoGrid2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.UserControlInfoGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlInfoGrid2.Location = New System.Drawing.Point(0, 0)
        Me.UserControlInfoGrid2.Name = "UserControlInfoGrid2"
        Me.UserControlInfoGrid2.ProgramName = Nothing
        Me.UserControlInfoGrid2.Size = New System.Drawing.Size(200, 491)
        Me.UserControlInfoGrid2.TabIndex = 0
        Me.UserControlInfoGrid2.WhatToList = Nothing
        '
        'uiPanelMain
        '
        Me.uiPanelMain.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tabbed
        Me.uiPanelMain.Location = New System.Drawing.Point(3, 28)
        Me.uiPanelMain.Name = "uiPanelMain"
        Me.uiPanelMain.SelectedPanel = Me.uiPanelProgram
        Me.uiPanelMain.Size = New System.Drawing.Size(724, 491)
        Me.uiPanelMain.TabIndex = 4
        Me.uiPanelMain.Text = "Main"
        '
        'uiPanelProgram
        '
        Me.uiPanelProgram.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelProgram.InnerContainer = Me.uiPanelProgramContainer
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.uiPanelProgram.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelProgram.Name = "uiPanelProgram"
        Me.uiPanelProgram.Size = New System.Drawing.Size(724, 472)
        Me.uiPanelProgram.TabIndex = 4
        Me.uiPanelProgram.Text = "Program"
        '
        'uiPanelProgramContainer
        '
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox3)
        Me.uiPanelProgramContainer.Controls.Add(Me.CountryMultiColumnCombo)
        Me.uiPanelProgramContainer.Controls.Add(WORKERS_COMP_NOLabel)
        Me.uiPanelProgramContainer.Controls.Add(Label1)
        Me.uiPanelProgramContainer.Controls.Add(Label3)
        Me.uiPanelProgramContainer.Controls.Add(WEBSITELabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_policyNo)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_website)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_workersComp)
        Me.uiPanelProgramContainer.Controls.Add(NOTESLabel)
        Me.uiPanelProgramContainer.Controls.Add(MOBILLabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.LanreroCalendar1)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox2)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_mobile)
        Me.uiPanelProgramContainer.Controls.Add(GR_EXP_DATELabel)
        Me.uiPanelProgramContainer.Controls.Add(ACCOUNT_NOLabel)
        Me.uiPanelProgramContainer.Controls.Add(GARMENT_REGLabel)
        Me.uiPanelProgramContainer.Controls.Add(VENDOR_TYPELabel)
        Me.uiPanelProgramContainer.Controls.Add(REGULAR_TERMSLabel)
        Me.uiPanelProgramContainer.Controls.Add(CONTACT_NAMELabel)
        Me.uiPanelProgramContainer.Controls.Add(STATUSLabel)
        Me.uiPanelProgramContainer.Controls.Add(PROCESS_CODELabel)
        Me.uiPanelProgramContainer.Controls.Add(STATELabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_GarmentReg)
        Me.uiPanelProgramContainer.Controls.Add(ZIP_CODELabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_Name)
        Me.uiPanelProgramContainer.Controls.Add(COUNTRYLabel)
        Me.uiPanelProgramContainer.Controls.Add(FACTOR_NOLabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_address_1)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_state)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_Comment)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_terms)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_account_no)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_FactorName)
        Me.uiPanelProgramContainer.Controls.Add(Me.LanreroCalendar2)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_zip)
        Me.uiPanelProgramContainer.Controls.Add(CITYLabel)
        Me.uiPanelProgramContainer.Controls.Add(TELEPHONELabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_ProcessLiteral)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_processCode)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_factor_no)
        Me.uiPanelProgramContainer.Controls.Add(ADDRESS_1Label)
        Me.uiPanelProgramContainer.Controls.Add(Me.UiGroupBox1)
        Me.uiPanelProgramContainer.Controls.Add(EMAILLabel)
        Me.uiPanelProgramContainer.Controls.Add(NAMELabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_city)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_address_2)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_fax)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_contactName)
        Me.uiPanelProgramContainer.Controls.Add(FAXLabel)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_phone)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_Status)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_email)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_AccountType)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_Status_descr)
        Me.uiPanelProgramContainer.Controls.Add(Me.txt_accountTypeDescr)
        Me.uiPanelProgramContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelProgramContainer.Name = "uiPanelProgramContainer"
        Me.uiPanelProgramContainer.Size = New System.Drawing.Size(722, 471)
        Me.uiPanelProgramContainer.TabIndex = 0
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.CompanyGridEX)
        Me.UiGroupBox3.Location = New System.Drawing.Point(402, 108)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(290, 82)
        Me.UiGroupBox3.TabIndex = 87
        Me.UiGroupBox3.Text = "Select Accounts to Update"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'CompanyGridEX
        '
        Me.CompanyGridEX.AllowColumnDrag = False
        Me.CompanyGridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.CompanyGridEX.AlternatingColors = True
        Me.CompanyGridEX.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.CompanyGridEX.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.CompanyGridEX.DataSource = Me.CompanyBindingSource
        CompanyGridEX_DesignTimeLayout.LayoutString = resources.GetString("CompanyGridEX_DesignTimeLayout.LayoutString")
        Me.CompanyGridEX.DesignTimeLayout = CompanyGridEX_DesignTimeLayout
        Me.CompanyGridEX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyGridEX.GroupByBoxVisible = False
        Me.CompanyGridEX.Location = New System.Drawing.Point(3, 16)
        Me.CompanyGridEX.Name = "CompanyGridEX"
        Me.CompanyGridEX.Size = New System.Drawing.Size(284, 63)
        Me.CompanyGridEX.TabIndex = 0
        Me.CompanyGridEX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.PUBDataSet
        '
        'PUBDataSet
        '
        Me.PUBDataSet.DataSetName = "PUBDataSet"
        Me.PUBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CountryMultiColumnCombo
        '
        Me.CountryMultiColumnCombo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "COUNTRY", True))
        Me.CountryMultiColumnCombo.DataSource = Me.CountriesFlagBindingSource
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.CountryMultiColumnCombo.DesignTimeLayout = GridEXLayout1
        Me.CountryMultiColumnCombo.DisplayMember = "Country"
        Me.CountryMultiColumnCombo.Location = New System.Drawing.Point(403, 224)
        Me.CountryMultiColumnCombo.Name = "CountryMultiColumnCombo"
        Me.CountryMultiColumnCombo.SelectedIndex = -1
        Me.CountryMultiColumnCombo.SelectedItem = Nothing
        Me.CountryMultiColumnCombo.Size = New System.Drawing.Size(194, 20)
        Me.CountryMultiColumnCombo.TabIndex = 86
        Me.CountryMultiColumnCombo.ValueMember = "Country"
        Me.CountryMultiColumnCombo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'ALNETO_VENDORBindingSource
        '
        Me.ALNETO_VENDORBindingSource.DataMember = "ALNETO_VENDOR"
        Me.ALNETO_VENDORBindingSource.DataSource = Me.PUBDataSet
        '
        'CountriesFlagBindingSource
        '
        Me.CountriesFlagBindingSource.DataMember = "CountriesFlag"
        Me.CountriesFlagBindingSource.DataSource = Me.PUBDataSet
        '
        'txt_policyNo
        '
        Me.txt_policyNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "POLICY-NO", True))
        Me.txt_policyNo.Location = New System.Drawing.Point(402, 382)
        Me.txt_policyNo.MaxLength = 20
        Me.txt_policyNo.Name = "txt_policyNo"
        Me.txt_policyNo.Size = New System.Drawing.Size(194, 20)
        Me.txt_policyNo.TabIndex = 22
        Me.txt_policyNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_policyNo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_website
        '
        Me.txt_website.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "WEBSITE", True))
        Me.txt_website.Location = New System.Drawing.Point(403, 248)
        Me.txt_website.MaxLength = 62
        Me.txt_website.Name = "txt_website"
        Me.txt_website.Size = New System.Drawing.Size(194, 20)
        Me.txt_website.TabIndex = 15
        Me.txt_website.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_website.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_workersComp
        '
        Me.txt_workersComp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "WORKERS-COMP-NO", True))
        Me.txt_workersComp.Location = New System.Drawing.Point(402, 356)
        Me.txt_workersComp.MaxLength = 30
        Me.txt_workersComp.Name = "txt_workersComp"
        Me.txt_workersComp.Size = New System.Drawing.Size(194, 20)
        Me.txt_workersComp.TabIndex = 20
        Me.txt_workersComp.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_workersComp.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'LanreroCalendar1
        '
        Me.LanreroCalendar1.DataBindings.Add(New System.Windows.Forms.Binding("HP3000Date", Me.ALNETO_VENDORBindingSource, "POLICY-EXP-DATE", True))
        Me.LanreroCalendar1.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.LanreroCalendar1.DropDownCalendar.Name = ""
        Me.LanreroCalendar1.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.LanreroCalendar1.HP3000Date = "20060707"
        Me.LanreroCalendar1.Location = New System.Drawing.Point(402, 408)
        Me.LanreroCalendar1.Name = "LanreroCalendar1"
        Me.LanreroCalendar1.Size = New System.Drawing.Size(118, 20)
        Me.LanreroCalendar1.TabIndex = 84
        Me.LanreroCalendar1.Value = New Date(2006, 7, 7, 0, 0, 0, 0)
        Me.LanreroCalendar1.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox2.Location = New System.Drawing.Point(10, 326)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(633, 24)
        Me.UiGroupBox2.TabIndex = 73
        Me.UiGroupBox2.Text = "Information "
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txt_mobile
        '
        Me.txt_mobile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "MOBIL", True))
        Me.txt_mobile.IncludeLiterals = False
        Me.txt_mobile.Location = New System.Drawing.Point(403, 274)
        Me.txt_mobile.Mask = "!(##)-(###) 000-0000"
        Me.txt_mobile.Name = "txt_mobile"
        Me.txt_mobile.Size = New System.Drawing.Size(141, 20)
        Me.txt_mobile.TabIndex = 17
        Me.txt_mobile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_mobile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_GarmentReg
        '
        Me.txt_GarmentReg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "GARMENT-REG", True))
        Me.txt_GarmentReg.Location = New System.Drawing.Point(98, 382)
        Me.txt_GarmentReg.MaxLength = 10
        Me.txt_GarmentReg.Name = "txt_GarmentReg"
        Me.txt_GarmentReg.Size = New System.Drawing.Size(194, 20)
        Me.txt_GarmentReg.TabIndex = 21
        Me.txt_GarmentReg.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_GarmentReg.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Name
        '
        Me.txt_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "NAME", True))
        Me.txt_Name.Location = New System.Drawing.Point(98, 118)
        Me.txt_Name.MaxLength = 30
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(272, 20)
        Me.txt_Name.TabIndex = 6
        Me.txt_Name.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Name.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_address_1
        '
        Me.txt_address_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "ADDRESS-1", True))
        Me.txt_address_1.Location = New System.Drawing.Point(98, 144)
        Me.txt_address_1.MaxLength = 30
        Me.txt_address_1.Name = "txt_address_1"
        Me.txt_address_1.Size = New System.Drawing.Size(272, 20)
        Me.txt_address_1.TabIndex = 7
        Me.txt_address_1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_address_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_state
        '
        Me.txt_state.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "STATE", True))
        Me.txt_state.Location = New System.Drawing.Point(402, 196)
        Me.txt_state.MaxLength = 2
        Me.txt_state.Name = "txt_state"
        Me.txt_state.Size = New System.Drawing.Size(94, 20)
        Me.txt_state.TabIndex = 10
        Me.txt_state.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_state.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Comment
        '
        Me.txt_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "NOTES", True))
        Me.txt_Comment.Location = New System.Drawing.Point(98, 434)
        Me.txt_Comment.MaxLength = 40
        Me.txt_Comment.Name = "txt_Comment"
        Me.txt_Comment.Size = New System.Drawing.Size(594, 20)
        Me.txt_Comment.TabIndex = 25
        Me.txt_Comment.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Comment.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_terms
        '
        Me.txt_terms.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_terms.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "REGULAR-TERMS", True))
        Me.ExToolTip1.SetExToolTip(Me.txt_terms, "Enter 2 digit Code from TMA3485 program")
        Me.txt_terms.Location = New System.Drawing.Point(98, 356)
        Me.txt_terms.MaxLength = 10
        Me.txt_terms.Name = "txt_terms"
        Me.txt_terms.Size = New System.Drawing.Size(155, 20)
        Me.txt_terms.TabIndex = 19
        Me.txt_terms.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_terms.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_account_no
        '
        Me.txt_account_no.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_account_no.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_account_no.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "ACCOUNT-NO", True))
        Me.ExToolTip1.SetExToolTip(Me.txt_account_no, "Enter the 6 digit Business Contact Account Number. Click the Button to view a li" & _
                "st of available Account Numbers.")
        Me.txt_account_no.Location = New System.Drawing.Point(98, 3)
        Me.txt_account_no.MaxLength = 6
        Me.txt_account_no.Name = "txt_account_no"
        Me.txt_account_no.Size = New System.Drawing.Size(94, 20)
        Me.txt_account_no.TabIndex = 1
        Me.txt_account_no.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_account_no.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_FactorName
        '
        Me.txt_FactorName.BackColor = System.Drawing.SystemColors.Info
        Me.txt_FactorName.Location = New System.Drawing.Point(198, 59)
        Me.txt_FactorName.Name = "txt_FactorName"
        Me.txt_FactorName.ReadOnly = True
        Me.txt_FactorName.Size = New System.Drawing.Size(194, 20)
        Me.txt_FactorName.TabIndex = 78
        Me.txt_FactorName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_FactorName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'LanreroCalendar2
        '
        Me.LanreroCalendar2.DataBindings.Add(New System.Windows.Forms.Binding("HP3000Date", Me.ALNETO_VENDORBindingSource, "GR-EXP-DATE", True))
        Me.LanreroCalendar2.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.LanreroCalendar2.DropDownCalendar.Name = ""
        Me.LanreroCalendar2.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.LanreroCalendar2.HP3000Date = "20060707"
        Me.LanreroCalendar2.Location = New System.Drawing.Point(98, 408)
        Me.LanreroCalendar2.Name = "LanreroCalendar2"
        Me.LanreroCalendar2.Size = New System.Drawing.Size(109, 20)
        Me.LanreroCalendar2.TabIndex = 85
        Me.LanreroCalendar2.Value = New Date(2006, 7, 7, 0, 0, 0, 0)
        Me.LanreroCalendar2.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'txt_zip
        '
        Me.txt_zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "ZIP-CODE", True))
        Me.txt_zip.IncludeLiterals = False
        Me.txt_zip.Location = New System.Drawing.Point(592, 196)
        Me.txt_zip.Mask = "00000-####"
        Me.txt_zip.Name = "txt_zip"
        Me.txt_zip.Size = New System.Drawing.Size(100, 20)
        Me.txt_zip.TabIndex = 11
        Me.txt_zip.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_zip.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_ProcessLiteral
        '
        Me.txt_ProcessLiteral.BackColor = System.Drawing.SystemColors.Info
        Me.txt_ProcessLiteral.Location = New System.Drawing.Point(198, 33)
        Me.txt_ProcessLiteral.Name = "txt_ProcessLiteral"
        Me.txt_ProcessLiteral.ReadOnly = True
        Me.txt_ProcessLiteral.Size = New System.Drawing.Size(194, 20)
        Me.txt_ProcessLiteral.TabIndex = 77
        Me.txt_ProcessLiteral.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_ProcessLiteral.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_processCode
        '
        Me.txt_processCode.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_processCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "PROCESS-CODE", True))
        Me.ExToolTip1.SetExToolTip(Me.txt_processCode, "Enter 2 digit Process Code from table PL. Click on button to view list of availabl" & _
                "e codes or to add,modify or delete an existing code.")
        Me.txt_processCode.Location = New System.Drawing.Point(98, 33)
        Me.txt_processCode.MaxLength = 2
        Me.txt_processCode.Name = "txt_processCode"
        Me.txt_processCode.Size = New System.Drawing.Size(94, 20)
        Me.txt_processCode.TabIndex = 3
        Me.txt_processCode.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_processCode.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_factor_no
        '
        Me.txt_factor_no.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_factor_no.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "FACTOR-NO", True))
        Me.ExToolTip1.SetExToolTip(Me.txt_factor_no, "Enter 6 digit existing account number to use as the factor number. Click button to" & _
                " view a list of available account codes. If account type is BY then enter a 6 di" & _
                "git customer number from A7100.")
        Me.txt_factor_no.Location = New System.Drawing.Point(98, 59)
        Me.txt_factor_no.MaxLength = 6
        Me.txt_factor_no.Name = "txt_factor_no"
        Me.txt_factor_no.Size = New System.Drawing.Size(94, 20)
        Me.txt_factor_no.TabIndex = 5
        Me.txt_factor_no.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_factor_no.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 89)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(633, 24)
        Me.UiGroupBox1.TabIndex = 72
        Me.UiGroupBox1.Text = "Account Address "
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txt_city
        '
        Me.txt_city.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "CITY", True))
        Me.txt_city.Location = New System.Drawing.Point(98, 196)
        Me.txt_city.MaxLength = 18
        Me.txt_city.Name = "txt_city"
        Me.txt_city.Size = New System.Drawing.Size(194, 20)
        Me.txt_city.TabIndex = 9
        Me.txt_city.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_city.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_address_2
        '
        Me.txt_address_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "ADDRESS-2", True))
        Me.txt_address_2.Location = New System.Drawing.Point(98, 170)
        Me.txt_address_2.MaxLength = 30
        Me.txt_address_2.Name = "txt_address_2"
        Me.txt_address_2.Size = New System.Drawing.Size(272, 20)
        Me.txt_address_2.TabIndex = 8
        Me.txt_address_2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_address_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_fax
        '
        Me.txt_fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "FAX", True))
        Me.txt_fax.IncludeLiterals = False
        Me.txt_fax.Location = New System.Drawing.Point(98, 300)
        Me.txt_fax.Mask = "!(##)-(###) 000-0000"
        Me.txt_fax.Name = "txt_fax"
        Me.txt_fax.Size = New System.Drawing.Size(194, 20)
        Me.txt_fax.TabIndex = 18
        Me.txt_fax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_fax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_contactName
        '
        Me.txt_contactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "CONTACT-NAME", True))
        Me.txt_contactName.Location = New System.Drawing.Point(98, 222)
        Me.txt_contactName.MaxLength = 20
        Me.txt_contactName.Name = "txt_contactName"
        Me.txt_contactName.Size = New System.Drawing.Size(194, 20)
        Me.txt_contactName.TabIndex = 12
        Me.txt_contactName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_contactName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_phone
        '
        Me.txt_phone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "TELEPHONE", True))
        Me.txt_phone.IncludeLiterals = False
        Me.txt_phone.Location = New System.Drawing.Point(98, 274)
        Me.txt_phone.Mask = "!(##)-(###) 000-0000"
        Me.txt_phone.Name = "txt_phone"
        Me.txt_phone.Numeric = True
        Me.txt_phone.Size = New System.Drawing.Size(194, 20)
        Me.txt_phone.TabIndex = 16
        Me.txt_phone.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_phone.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Status
        '
        Me.txt_Status.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_Status.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "STATUS", True))
        Me.txt_Status.Location = New System.Drawing.Point(492, 33)
        Me.txt_Status.MaxLength = 2
        Me.txt_Status.Name = "txt_Status"
        Me.txt_Status.ReadOnly = True
        Me.txt_Status.Size = New System.Drawing.Size(94, 20)
        Me.txt_Status.TabIndex = 4
        Me.txt_Status.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Status.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_email
        '
        Me.txt_email.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "EMAIL", True))
        Me.txt_email.Location = New System.Drawing.Point(98, 248)
        Me.txt_email.MaxLength = 36
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New System.Drawing.Size(194, 20)
        Me.txt_email.TabIndex = 14
        Me.txt_email.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_email.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_AccountType
        '
        Me.txt_AccountType.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_AccountType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ALNETO_VENDORBindingSource, "VENDOR-TYPE", True))
        Me.ExToolTip1.SetExToolTip(Me.txt_AccountType, "Click button to select the type of Account.")
        Me.txt_AccountType.Location = New System.Drawing.Point(492, 3)
        Me.txt_AccountType.MaxLength = 2
        Me.txt_AccountType.Name = "txt_AccountType"
        Me.txt_AccountType.ReadOnly = True
        Me.txt_AccountType.Size = New System.Drawing.Size(94, 20)
        Me.txt_AccountType.TabIndex = 2
        Me.txt_AccountType.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_AccountType.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Status_descr
        '
        Me.txt_Status_descr.BackColor = System.Drawing.SystemColors.Info
        Me.txt_Status_descr.Location = New System.Drawing.Point(592, 33)
        Me.txt_Status_descr.Name = "txt_Status_descr"
        Me.txt_Status_descr.ReadOnly = True
        Me.txt_Status_descr.Size = New System.Drawing.Size(127, 20)
        Me.txt_Status_descr.TabIndex = 83
        Me.txt_Status_descr.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Status_descr.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_accountTypeDescr
        '
        Me.txt_accountTypeDescr.BackColor = System.Drawing.SystemColors.Info
        Me.txt_accountTypeDescr.Location = New System.Drawing.Point(592, 3)
        Me.txt_accountTypeDescr.Name = "txt_accountTypeDescr"
        Me.txt_accountTypeDescr.ReadOnly = True
        Me.txt_accountTypeDescr.Size = New System.Drawing.Size(127, 20)
        Me.txt_accountTypeDescr.TabIndex = 82
        Me.txt_accountTypeDescr.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_accountTypeDescr.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'uiPanelTask
        '
        Me.uiPanelTask.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelTask.InnerContainer = Me.uiPanelTaskContainer
        Me.uiPanelTask.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelTask.Name = "uiPanelTask"
        Me.uiPanelTask.Size = New System.Drawing.Size(724, 472)
        Me.uiPanelTask.TabIndex = 4
        Me.uiPanelTask.Text = "Task"
        '
        'uiPanelTaskContainer
        '
        Me.uiPanelTaskContainer.Controls.Add(Me.TaskGrid1)
        Me.uiPanelTaskContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelTaskContainer.Name = "uiPanelTaskContainer"
        Me.uiPanelTaskContainer.Size = New System.Drawing.Size(722, 471)
        Me.uiPanelTaskContainer.TabIndex = 0
        '
        'TaskGrid1
        '
        Me.TaskGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGrid1.Location = New System.Drawing.Point(0, 0)
        Me.TaskGrid1.Name = "TaskGrid1"
        Me.TaskGrid1.ProjectName = Nothing
        Me.TaskGrid1.Size = New System.Drawing.Size(722, 471)
        Me.TaskGrid1.TabIndex = 0
        '
        'uiPanelDocuments
        '
        Me.uiPanelDocuments.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelDocuments.Closed = True
        Me.uiPanelDocuments.InnerContainer = Me.uiPanelDocumentsContainer
        Me.uiPanelDocuments.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.uiPanelDocuments.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.uiPanelDocuments.InnerContainerFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.uiPanelDocuments.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocuments.Name = "uiPanelDocuments"
        Me.uiPanelDocuments.Size = New System.Drawing.Size(724, 472)
        Me.uiPanelDocuments.TabIndex = 4
        Me.uiPanelDocuments.Text = "Document"
        '
        'uiPanelDocumentsContainer
        '
        Me.uiPanelDocumentsContainer.Controls.Add(Me.A6910F011)
        Me.uiPanelDocumentsContainer.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocumentsContainer.Name = "uiPanelDocumentsContainer"
        Me.uiPanelDocumentsContainer.Size = New System.Drawing.Size(724, 472)
        Me.uiPanelDocumentsContainer.TabIndex = 0
        '
        'A6910F011
        '
        Me.A6910F011.BackColor = System.Drawing.Color.Transparent
        Me.A6910F011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.A6910F011.Location = New System.Drawing.Point(0, 0)
        Me.A6910F011.Name = "A6910F011"
        Me.A6910F011.Size = New System.Drawing.Size(724, 472)
        Me.A6910F011.TabIndex = 0
        '
        'GetStatusesBindingSource
        '
        Me.GetStatusesBindingSource.DataMember = "GetStatuses"
        Me.GetStatusesBindingSource.DataSource = Me.PUBDataSet1
        '
        'PUBDataSet1
        '
        Me.PUBDataSet1.DataSetName = "PUBDataSet1"
        Me.PUBDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DALREREL_Import_BusinessContactsBindingSource
        '
        Me.DALREREL_Import_BusinessContactsBindingSource.DataMember = "AMSNETtoALNETO"
        Me.DALREREL_Import_BusinessContactsBindingSource.DataSource = Me.ALNETO_VENDORBindingSource
        '
        'ALNETO_VENDORTableAdapter
        '
        Me.ALNETO_VENDORTableAdapter.ClearBeforeFill = True
        '
        'ALNETO_VENDORBindingNavigator
        '
        Me.ALNETO_VENDORBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ALNETO_VENDORBindingNavigator.BindingSource = Me.ALNETO_VENDORBindingSource
        Me.ALNETO_VENDORBindingNavigator.CountItem = Nothing
        Me.ALNETO_VENDORBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ALNETO_VENDORBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ALNETO_VENDORBindingNavigatorSaveItem})
        Me.ALNETO_VENDORBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ALNETO_VENDORBindingNavigator.MoveFirstItem = Nothing
        Me.ALNETO_VENDORBindingNavigator.MoveLastItem = Nothing
        Me.ALNETO_VENDORBindingNavigator.MoveNextItem = Nothing
        Me.ALNETO_VENDORBindingNavigator.MovePreviousItem = Nothing
        Me.ALNETO_VENDORBindingNavigator.Name = "ALNETO_VENDORBindingNavigator"
        Me.ALNETO_VENDORBindingNavigator.PositionItem = Nothing
        Me.ALNETO_VENDORBindingNavigator.Size = New System.Drawing.Size(730, 25)
        Me.ALNETO_VENDORBindingNavigator.TabIndex = 5
        Me.ALNETO_VENDORBindingNavigator.Text = "BindingNavigator1"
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
        'ALNETO_VENDORBindingNavigatorSaveItem
        '
        Me.ALNETO_VENDORBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ALNETO_VENDORBindingNavigatorSaveItem.Image = CType(resources.GetObject("ALNETO_VENDORBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ALNETO_VENDORBindingNavigatorSaveItem.Name = "ALNETO_VENDORBindingNavigatorSaveItem"
        Me.ALNETO_VENDORBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ALNETO_VENDORBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GetStatusesTableAdapter
        '
        Me.GetStatusesTableAdapter.ClearBeforeFill = True
        '
        'DALREREL_Import_BusinessContactsTableAdapter
        '
        Me.DALREREL_Import_BusinessContactsTableAdapter.ClearBeforeFill = True
        '
        'BackgroundWorkerODBC
        '
        Me.BackgroundWorkerODBC.WorkerSupportsCancellation = True
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 522)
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
        StatusBarPanel2.Width = 354
        StatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        StatusBarPanel3.BorderColor = System.Drawing.Color.Empty
        StatusBarPanel3.DrawBorder = False
        StatusBarPanel3.Key = ""
        StatusBarPanel3.ProgressBarValue = 0
        StatusBarPanel3.Text = "UserName"
        StatusBarPanel3.Width = 353
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {StatusBarPanel1, StatusBarPanel2, StatusBarPanel3})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(730, 23)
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
        Me.ErrorProvider2.DataSource = Me.ALNETO_VENDORBindingSource
        '
        'ExToolTip1
        '
        Me.ExToolTip1.AutoPopupDelay = 9000
        Me.ExToolTip1.Icon = SelmeZo.WinForms.ExControls.ExToolTip.ToolTipIcons.Icon_16x16_Info
        Me.ExToolTip1.ShowAlways = False
        '
        'BackgroundWorkerStart
        '
        Me.BackgroundWorkerStart.WorkerSupportsCancellation = True
        '
        'CountriesFlagTableAdapter
        '
        Me.CountriesFlagTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'VBFORM
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(730, 545)
        Me.Controls.Add(Me.uiPanelMain)
        Me.Controls.Add(Me.uiPanelInfo)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Controls.Add(Me.ALNETO_VENDORBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VBFORM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Business Contact Maintenance"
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
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        CType(Me.CompanyGridEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryMultiColumnCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALNETO_VENDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountriesFlagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelTask.ResumeLayout(False)
        Me.uiPanelTaskContainer.ResumeLayout(False)
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelDocuments.ResumeLayout(False)
        Me.uiPanelDocumentsContainer.ResumeLayout(False)
        CType(Me.GetStatusesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DALREREL_Import_BusinessContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALNETO_VENDORBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ALNETO_VENDORBindingNavigator.ResumeLayout(False)
        Me.ALNETO_VENDORBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
