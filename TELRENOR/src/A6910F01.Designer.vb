<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A6910F01
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim WORKERS_COMP_NOLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim WEBSITELabel As System.Windows.Forms.Label
        Dim NOTESLabel As System.Windows.Forms.Label
        Dim MOBILLabel As System.Windows.Forms.Label
        Dim GR_EXP_DATELabel As System.Windows.Forms.Label
        Dim ACCOUNT_NOLabel As System.Windows.Forms.Label
        Dim GARMENT_REGLabel As System.Windows.Forms.Label
        Dim VENDOR_TYPELabel As System.Windows.Forms.Label
        Dim REGULAR_TERMSLabel As System.Windows.Forms.Label
        Dim CONTACT_NAMELabel As System.Windows.Forms.Label
        Dim STATUSLabel As System.Windows.Forms.Label
        Dim PROCESS_CODELabel As System.Windows.Forms.Label
        Dim STATELabel As System.Windows.Forms.Label
        Dim ZIP_CODELabel As System.Windows.Forms.Label
        Dim COUNTRYLabel As System.Windows.Forms.Label
        Dim FACTOR_NOLabel As System.Windows.Forms.Label
        Dim CITYLabel As System.Windows.Forms.Label
        Dim TELEPHONELabel As System.Windows.Forms.Label
        Dim ADDRESS_1Label As System.Windows.Forms.Label
        Dim EMAILLabel As System.Windows.Forms.Label
        Dim NAMELabel As System.Windows.Forms.Label
        Dim FAXLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A6910F01))
        Dim UIStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim UIStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim UIStatusBarPanel3 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Me.txt_policyNo = New Janus.Windows.GridEX.EditControls.EditBox
        Me.GetA6910F01BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.A6910F01DataSet = New TELRENOR.A6910F01DataSet
        Me.txt_website = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_workersComp = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.txt_mobile = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.txt_GarmentReg = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Name = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_address_1 = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_state = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_Comment = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_terms = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_country = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_account_no = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txt_FactorName = New Janus.Windows.GridEX.EditControls.EditBox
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
        Me.GetA6910F01TableAdapter = New TELRENOR.A6910F01DataSetTableAdapters.GetA6910F01TableAdapter
        Me.BindingNavigatorA6910F01 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.CalendarCombo1 = New Janus.Windows.CalendarCombo.CalendarCombo
        WORKERS_COMP_NOLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        WEBSITELabel = New System.Windows.Forms.Label
        NOTESLabel = New System.Windows.Forms.Label
        MOBILLabel = New System.Windows.Forms.Label
        GR_EXP_DATELabel = New System.Windows.Forms.Label
        ACCOUNT_NOLabel = New System.Windows.Forms.Label
        GARMENT_REGLabel = New System.Windows.Forms.Label
        VENDOR_TYPELabel = New System.Windows.Forms.Label
        REGULAR_TERMSLabel = New System.Windows.Forms.Label
        CONTACT_NAMELabel = New System.Windows.Forms.Label
        STATUSLabel = New System.Windows.Forms.Label
        PROCESS_CODELabel = New System.Windows.Forms.Label
        STATELabel = New System.Windows.Forms.Label
        ZIP_CODELabel = New System.Windows.Forms.Label
        COUNTRYLabel = New System.Windows.Forms.Label
        FACTOR_NOLabel = New System.Windows.Forms.Label
        CITYLabel = New System.Windows.Forms.Label
        TELEPHONELabel = New System.Windows.Forms.Label
        ADDRESS_1Label = New System.Windows.Forms.Label
        EMAILLabel = New System.Windows.Forms.Label
        NAMELabel = New System.Windows.Forms.Label
        FAXLabel = New System.Windows.Forms.Label
        CType(Me.GetA6910F01BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A6910F01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorA6910F01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorA6910F01.SuspendLayout()
        Me.SuspendLayout()
        '
        'WORKERS_COMP_NOLabel
        '
        WORKERS_COMP_NOLabel.AutoSize = True
        WORKERS_COMP_NOLabel.BackColor = System.Drawing.Color.Transparent
        WORKERS_COMP_NOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WORKERS_COMP_NOLabel.Location = New System.Drawing.Point(277, 390)
        WORKERS_COMP_NOLabel.Name = "WORKERS_COMP_NOLabel"
        WORKERS_COMP_NOLabel.Size = New System.Drawing.Size(137, 13)
        WORKERS_COMP_NOLabel.TabIndex = 129
        WORKERS_COMP_NOLabel.Text = "Workers Compensation"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(349, 416)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(65, 13)
        Label1.TabIndex = 130
        Label1.Text = "Policy No."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(320, 442)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(94, 13)
        Label3.TabIndex = 131
        Label3.Text = "Expiration Date"
        '
        'WEBSITELabel
        '
        WEBSITELabel.AutoSize = True
        WEBSITELabel.BackColor = System.Drawing.Color.Transparent
        WEBSITELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WEBSITELabel.Location = New System.Drawing.Point(361, 282)
        WEBSITELabel.Name = "WEBSITELabel"
        WEBSITELabel.Size = New System.Drawing.Size(53, 13)
        WEBSITELabel.TabIndex = 118
        WEBSITELabel.Text = "Website"
        '
        'NOTESLabel
        '
        NOTESLabel.AutoSize = True
        NOTESLabel.BackColor = System.Drawing.Color.Transparent
        NOTESLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NOTESLabel.Location = New System.Drawing.Point(76, 468)
        NOTESLabel.Name = "NOTESLabel"
        NOTESLabel.Size = New System.Drawing.Size(34, 13)
        NOTESLabel.TabIndex = 125
        NOTESLabel.Text = "Note"
        '
        'MOBILLabel
        '
        MOBILLabel.AutoSize = True
        MOBILLabel.BackColor = System.Drawing.Color.Transparent
        MOBILLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MOBILLabel.Location = New System.Drawing.Point(366, 308)
        MOBILLabel.Name = "MOBILLabel"
        MOBILLabel.Size = New System.Drawing.Size(44, 13)
        MOBILLabel.TabIndex = 121
        MOBILLabel.Text = "Mobile"
        '
        'GR_EXP_DATELabel
        '
        GR_EXP_DATELabel.AutoSize = True
        GR_EXP_DATELabel.BackColor = System.Drawing.Color.Transparent
        GR_EXP_DATELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GR_EXP_DATELabel.Location = New System.Drawing.Point(16, 442)
        GR_EXP_DATELabel.Name = "GR_EXP_DATELabel"
        GR_EXP_DATELabel.Size = New System.Drawing.Size(94, 13)
        GR_EXP_DATELabel.TabIndex = 124
        GR_EXP_DATELabel.Text = "Expiration Date"
        '
        'ACCOUNT_NOLabel
        '
        ACCOUNT_NOLabel.AutoSize = True
        ACCOUNT_NOLabel.BackColor = System.Drawing.Color.Transparent
        ACCOUNT_NOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACCOUNT_NOLabel.Location = New System.Drawing.Point(32, 37)
        ACCOUNT_NOLabel.Name = "ACCOUNT_NOLabel"
        ACCOUNT_NOLabel.Size = New System.Drawing.Size(78, 13)
        ACCOUNT_NOLabel.TabIndex = 134
        ACCOUNT_NOLabel.Text = "Account No."
        '
        'GARMENT_REGLabel
        '
        GARMENT_REGLabel.AutoSize = True
        GARMENT_REGLabel.BackColor = System.Drawing.Color.Transparent
        GARMENT_REGLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GARMENT_REGLabel.Location = New System.Drawing.Point(25, 416)
        GARMENT_REGLabel.Name = "GARMENT_REGLabel"
        GARMENT_REGLabel.Size = New System.Drawing.Size(85, 13)
        GARMENT_REGLabel.TabIndex = 123
        GARMENT_REGLabel.Text = "Garment Reg."
        '
        'VENDOR_TYPELabel
        '
        VENDOR_TYPELabel.AutoSize = True
        VENDOR_TYPELabel.BackColor = System.Drawing.Color.Transparent
        VENDOR_TYPELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VENDOR_TYPELabel.Location = New System.Drawing.Point(418, 37)
        VENDOR_TYPELabel.Name = "VENDOR_TYPELabel"
        VENDOR_TYPELabel.Size = New System.Drawing.Size(86, 13)
        VENDOR_TYPELabel.TabIndex = 87
        VENDOR_TYPELabel.Text = "Account Type"
        '
        'REGULAR_TERMSLabel
        '
        REGULAR_TERMSLabel.AutoSize = True
        REGULAR_TERMSLabel.BackColor = System.Drawing.Color.Transparent
        REGULAR_TERMSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        REGULAR_TERMSLabel.Location = New System.Drawing.Point(34, 390)
        REGULAR_TERMSLabel.Name = "REGULAR_TERMSLabel"
        REGULAR_TERMSLabel.Size = New System.Drawing.Size(76, 13)
        REGULAR_TERMSLabel.TabIndex = 122
        REGULAR_TERMSLabel.Text = "Sales Terms"
        '
        'CONTACT_NAMELabel
        '
        CONTACT_NAMELabel.AutoSize = True
        CONTACT_NAMELabel.BackColor = System.Drawing.Color.Transparent
        CONTACT_NAMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CONTACT_NAMELabel.Location = New System.Drawing.Point(59, 256)
        CONTACT_NAMELabel.Name = "CONTACT_NAMELabel"
        CONTACT_NAMELabel.Size = New System.Drawing.Size(51, 13)
        CONTACT_NAMELabel.TabIndex = 126
        CONTACT_NAMELabel.Text = "Contact"
        '
        'STATUSLabel
        '
        STATUSLabel.AutoSize = True
        STATUSLabel.BackColor = System.Drawing.Color.Transparent
        STATUSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        STATUSLabel.Location = New System.Drawing.Point(461, 67)
        STATUSLabel.Name = "STATUSLabel"
        STATUSLabel.Size = New System.Drawing.Size(43, 13)
        STATUSLabel.TabIndex = 90
        STATUSLabel.Text = "Status"
        '
        'PROCESS_CODELabel
        '
        PROCESS_CODELabel.AutoSize = True
        PROCESS_CODELabel.BackColor = System.Drawing.Color.Transparent
        PROCESS_CODELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PROCESS_CODELabel.Location = New System.Drawing.Point(25, 67)
        PROCESS_CODELabel.Name = "PROCESS_CODELabel"
        PROCESS_CODELabel.Size = New System.Drawing.Size(85, 13)
        PROCESS_CODELabel.TabIndex = 135
        PROCESS_CODELabel.Text = "Process Code"
        '
        'STATELabel
        '
        STATELabel.AutoSize = True
        STATELabel.BackColor = System.Drawing.Color.Transparent
        STATELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        STATELabel.Location = New System.Drawing.Point(377, 230)
        STATELabel.Name = "STATELabel"
        STATELabel.Size = New System.Drawing.Size(37, 13)
        STATELabel.TabIndex = 109
        STATELabel.Text = "State"
        '
        'ZIP_CODELabel
        '
        ZIP_CODELabel.AutoSize = True
        ZIP_CODELabel.BackColor = System.Drawing.Color.Transparent
        ZIP_CODELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZIP_CODELabel.Location = New System.Drawing.Point(529, 230)
        ZIP_CODELabel.Name = "ZIP_CODELabel"
        ZIP_CODELabel.Size = New System.Drawing.Size(75, 13)
        ZIP_CODELabel.TabIndex = 112
        ZIP_CODELabel.Text = "Postal Code"
        '
        'COUNTRYLabel
        '
        COUNTRYLabel.AutoSize = True
        COUNTRYLabel.BackColor = System.Drawing.Color.Transparent
        COUNTRYLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        COUNTRYLabel.Location = New System.Drawing.Point(364, 256)
        COUNTRYLabel.Name = "COUNTRYLabel"
        COUNTRYLabel.Size = New System.Drawing.Size(50, 13)
        COUNTRYLabel.TabIndex = 115
        COUNTRYLabel.Text = "Country"
        '
        'FACTOR_NOLabel
        '
        FACTOR_NOLabel.AutoSize = True
        FACTOR_NOLabel.BackColor = System.Drawing.Color.Transparent
        FACTOR_NOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FACTOR_NOLabel.Location = New System.Drawing.Point(43, 93)
        FACTOR_NOLabel.Name = "FACTOR_NOLabel"
        FACTOR_NOLabel.Size = New System.Drawing.Size(67, 13)
        FACTOR_NOLabel.TabIndex = 136
        FACTOR_NOLabel.Text = "Factor No."
        '
        'CITYLabel
        '
        CITYLabel.AutoSize = True
        CITYLabel.BackColor = System.Drawing.Color.Transparent
        CITYLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CITYLabel.Location = New System.Drawing.Point(82, 230)
        CITYLabel.Name = "CITYLabel"
        CITYLabel.Size = New System.Drawing.Size(28, 13)
        CITYLabel.TabIndex = 105
        CITYLabel.Text = "City"
        '
        'TELEPHONELabel
        '
        TELEPHONELabel.AutoSize = True
        TELEPHONELabel.BackColor = System.Drawing.Color.Transparent
        TELEPHONELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TELEPHONELabel.Location = New System.Drawing.Point(43, 308)
        TELEPHONELabel.Name = "TELEPHONELabel"
        TELEPHONELabel.Size = New System.Drawing.Size(67, 13)
        TELEPHONELabel.TabIndex = 119
        TELEPHONELabel.Text = "Telephone"
        '
        'ADDRESS_1Label
        '
        ADDRESS_1Label.AutoSize = True
        ADDRESS_1Label.BackColor = System.Drawing.Color.Transparent
        ADDRESS_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ADDRESS_1Label.Location = New System.Drawing.Point(58, 178)
        ADDRESS_1Label.Name = "ADDRESS_1Label"
        ADDRESS_1Label.Size = New System.Drawing.Size(52, 13)
        ADDRESS_1Label.TabIndex = 100
        ADDRESS_1Label.Text = "Address"
        '
        'EMAILLabel
        '
        EMAILLabel.AutoSize = True
        EMAILLabel.BackColor = System.Drawing.Color.Transparent
        EMAILLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EMAILLabel.Location = New System.Drawing.Point(73, 282)
        EMAILLabel.Name = "EMAILLabel"
        EMAILLabel.Size = New System.Drawing.Size(37, 13)
        EMAILLabel.TabIndex = 116
        EMAILLabel.Text = "Email"
        '
        'NAMELabel
        '
        NAMELabel.AutoSize = True
        NAMELabel.BackColor = System.Drawing.Color.Transparent
        NAMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NAMELabel.Location = New System.Drawing.Point(71, 152)
        NAMELabel.Name = "NAMELabel"
        NAMELabel.Size = New System.Drawing.Size(39, 13)
        NAMELabel.TabIndex = 98
        NAMELabel.Text = "Name"
        '
        'FAXLabel
        '
        FAXLabel.AutoSize = True
        FAXLabel.BackColor = System.Drawing.Color.Transparent
        FAXLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FAXLabel.Location = New System.Drawing.Point(79, 334)
        FAXLabel.Name = "FAXLabel"
        FAXLabel.Size = New System.Drawing.Size(31, 13)
        FAXLabel.TabIndex = 120
        FAXLabel.Text = "Fax "
        '
        'txt_policyNo
        '
        Me.txt_policyNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "PolicyNo", True))
        Me.txt_policyNo.Location = New System.Drawing.Point(420, 416)
        Me.txt_policyNo.MaxLength = 20
        Me.txt_policyNo.Name = "txt_policyNo"
        Me.txt_policyNo.Size = New System.Drawing.Size(194, 20)
        Me.txt_policyNo.TabIndex = 114
        Me.txt_policyNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_policyNo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'GetA6910F01BindingSource
        '
        Me.GetA6910F01BindingSource.DataMember = "GetA6910F01"
        Me.GetA6910F01BindingSource.DataSource = Me.A6910F01DataSet
        '
        'A6910F01DataSet
        '
        Me.A6910F01DataSet.DataSetName = "A6910F01DataSet"
        Me.A6910F01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt_website
        '
        Me.txt_website.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Website", True))
        Me.txt_website.Location = New System.Drawing.Point(421, 282)
        Me.txt_website.MaxLength = 62
        Me.txt_website.Name = "txt_website"
        Me.txt_website.Size = New System.Drawing.Size(194, 20)
        Me.txt_website.TabIndex = 104
        Me.txt_website.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_website.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_workersComp
        '
        Me.txt_workersComp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "WorkersCompNumber", True))
        Me.txt_workersComp.Location = New System.Drawing.Point(420, 390)
        Me.txt_workersComp.MaxLength = 30
        Me.txt_workersComp.Name = "txt_workersComp"
        Me.txt_workersComp.Size = New System.Drawing.Size(194, 20)
        Me.txt_workersComp.TabIndex = 111
        Me.txt_workersComp.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_workersComp.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(28, 360)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(633, 24)
        Me.UiGroupBox2.TabIndex = 128
        Me.UiGroupBox2.Text = "Information "
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txt_mobile
        '
        Me.txt_mobile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Mobil", True))
        Me.txt_mobile.IncludeLiterals = False
        Me.txt_mobile.Location = New System.Drawing.Point(421, 308)
        Me.txt_mobile.Mask = "!(##)-(###) 000-0000"
        Me.txt_mobile.Name = "txt_mobile"
        Me.txt_mobile.Size = New System.Drawing.Size(141, 20)
        Me.txt_mobile.TabIndex = 107
        Me.txt_mobile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_mobile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_GarmentReg
        '
        Me.txt_GarmentReg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "GarmentReg", True))
        Me.txt_GarmentReg.Location = New System.Drawing.Point(116, 416)
        Me.txt_GarmentReg.MaxLength = 10
        Me.txt_GarmentReg.Name = "txt_GarmentReg"
        Me.txt_GarmentReg.Size = New System.Drawing.Size(194, 20)
        Me.txt_GarmentReg.TabIndex = 113
        Me.txt_GarmentReg.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_GarmentReg.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Name
        '
        Me.txt_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Name", True))
        Me.txt_Name.Location = New System.Drawing.Point(116, 152)
        Me.txt_Name.MaxLength = 30
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(272, 20)
        Me.txt_Name.TabIndex = 93
        Me.txt_Name.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Name.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_address_1
        '
        Me.txt_address_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Address1", True))
        Me.txt_address_1.Location = New System.Drawing.Point(116, 178)
        Me.txt_address_1.MaxLength = 30
        Me.txt_address_1.Name = "txt_address_1"
        Me.txt_address_1.Size = New System.Drawing.Size(272, 20)
        Me.txt_address_1.TabIndex = 94
        Me.txt_address_1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_address_1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_state
        '
        Me.txt_state.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "State", True))
        Me.txt_state.Location = New System.Drawing.Point(420, 230)
        Me.txt_state.MaxLength = 2
        Me.txt_state.Name = "txt_state"
        Me.txt_state.Size = New System.Drawing.Size(94, 20)
        Me.txt_state.TabIndex = 97
        Me.txt_state.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_state.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Comment
        '
        Me.txt_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Notes", True))
        Me.txt_Comment.Location = New System.Drawing.Point(116, 468)
        Me.txt_Comment.MaxLength = 40
        Me.txt_Comment.Name = "txt_Comment"
        Me.txt_Comment.Size = New System.Drawing.Size(594, 20)
        Me.txt_Comment.TabIndex = 117
        Me.txt_Comment.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Comment.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_terms
        '
        Me.txt_terms.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_terms.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "RegularTerms", True))
        Me.txt_terms.Location = New System.Drawing.Point(116, 390)
        Me.txt_terms.MaxLength = 10
        Me.txt_terms.Name = "txt_terms"
        Me.txt_terms.Size = New System.Drawing.Size(155, 20)
        Me.txt_terms.TabIndex = 110
        Me.txt_terms.Tag = "TABLE 03|0|0|0"
        Me.txt_terms.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_terms.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_country
        '
        Me.txt_country.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Country", True))
        Me.txt_country.Location = New System.Drawing.Point(421, 256)
        Me.txt_country.MaxLength = 16
        Me.txt_country.Name = "txt_country"
        Me.txt_country.Size = New System.Drawing.Size(194, 20)
        Me.txt_country.TabIndex = 102
        Me.txt_country.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_country.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_account_no
        '
        Me.txt_account_no.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_account_no.ButtonText = "Business Contact"
        Me.txt_account_no.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_account_no.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "AccountNo", True))
        Me.txt_account_no.Location = New System.Drawing.Point(116, 37)
        Me.txt_account_no.MaxLength = 6
        Me.txt_account_no.Name = "txt_account_no"
        Me.txt_account_no.Size = New System.Drawing.Size(94, 20)
        Me.txt_account_no.TabIndex = 86
        Me.txt_account_no.Tag = "GetVendorList|0|0|0"
        Me.txt_account_no.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_account_no.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_FactorName
        '
        Me.txt_FactorName.BackColor = System.Drawing.SystemColors.Info
        Me.txt_FactorName.Location = New System.Drawing.Point(216, 93)
        Me.txt_FactorName.Name = "txt_FactorName"
        Me.txt_FactorName.ReadOnly = True
        Me.txt_FactorName.Size = New System.Drawing.Size(194, 20)
        Me.txt_FactorName.TabIndex = 133
        Me.txt_FactorName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_FactorName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_zip
        '
        Me.txt_zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "ZipCode", True))
        Me.txt_zip.IncludeLiterals = False
        Me.txt_zip.Location = New System.Drawing.Point(610, 230)
        Me.txt_zip.Mask = "00000-####"
        Me.txt_zip.Name = "txt_zip"
        Me.txt_zip.Size = New System.Drawing.Size(100, 20)
        Me.txt_zip.TabIndex = 99
        Me.txt_zip.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_zip.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_ProcessLiteral
        '
        Me.txt_ProcessLiteral.BackColor = System.Drawing.SystemColors.Info
        Me.txt_ProcessLiteral.Location = New System.Drawing.Point(216, 67)
        Me.txt_ProcessLiteral.Name = "txt_ProcessLiteral"
        Me.txt_ProcessLiteral.ReadOnly = True
        Me.txt_ProcessLiteral.Size = New System.Drawing.Size(194, 20)
        Me.txt_ProcessLiteral.TabIndex = 132
        Me.txt_ProcessLiteral.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_ProcessLiteral.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_processCode
        '
        Me.txt_processCode.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_processCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "ProcessCode", True))
        Me.txt_processCode.Location = New System.Drawing.Point(116, 67)
        Me.txt_processCode.MaxLength = 2
        Me.txt_processCode.Name = "txt_processCode"
        Me.txt_processCode.Size = New System.Drawing.Size(94, 20)
        Me.txt_processCode.TabIndex = 89
        Me.txt_processCode.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_processCode.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_factor_no
        '
        Me.txt_factor_no.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_factor_no.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "FactorNo", True))
        Me.txt_factor_no.Location = New System.Drawing.Point(116, 93)
        Me.txt_factor_no.MaxLength = 6
        Me.txt_factor_no.Name = "txt_factor_no"
        Me.txt_factor_no.Size = New System.Drawing.Size(94, 20)
        Me.txt_factor_no.TabIndex = 92
        Me.txt_factor_no.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_factor_no.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(18, 123)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(633, 24)
        Me.UiGroupBox1.TabIndex = 127
        Me.UiGroupBox1.Text = "Account Address "
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txt_city
        '
        Me.txt_city.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "City", True))
        Me.txt_city.Location = New System.Drawing.Point(116, 230)
        Me.txt_city.MaxLength = 18
        Me.txt_city.Name = "txt_city"
        Me.txt_city.Size = New System.Drawing.Size(194, 20)
        Me.txt_city.TabIndex = 96
        Me.txt_city.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_city.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_address_2
        '
        Me.txt_address_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Address2", True))
        Me.txt_address_2.Location = New System.Drawing.Point(116, 204)
        Me.txt_address_2.MaxLength = 30
        Me.txt_address_2.Name = "txt_address_2"
        Me.txt_address_2.Size = New System.Drawing.Size(272, 20)
        Me.txt_address_2.TabIndex = 95
        Me.txt_address_2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_address_2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_fax
        '
        Me.txt_fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Fax", True))
        Me.txt_fax.IncludeLiterals = False
        Me.txt_fax.Location = New System.Drawing.Point(116, 334)
        Me.txt_fax.Mask = "!(##)-(###) 000-0000"
        Me.txt_fax.Name = "txt_fax"
        Me.txt_fax.Size = New System.Drawing.Size(194, 20)
        Me.txt_fax.TabIndex = 108
        Me.txt_fax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_fax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_contactName
        '
        Me.txt_contactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "ContactName", True))
        Me.txt_contactName.Location = New System.Drawing.Point(116, 256)
        Me.txt_contactName.MaxLength = 20
        Me.txt_contactName.Name = "txt_contactName"
        Me.txt_contactName.Size = New System.Drawing.Size(194, 20)
        Me.txt_contactName.TabIndex = 101
        Me.txt_contactName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_contactName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_phone
        '
        Me.txt_phone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Telephone", True))
        Me.txt_phone.IncludeLiterals = False
        Me.txt_phone.Location = New System.Drawing.Point(116, 308)
        Me.txt_phone.Mask = "!(##)-(###) 000-0000"
        Me.txt_phone.Name = "txt_phone"
        Me.txt_phone.Numeric = True
        Me.txt_phone.Size = New System.Drawing.Size(194, 20)
        Me.txt_phone.TabIndex = 106
        Me.txt_phone.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_phone.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Status
        '
        Me.txt_Status.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_Status.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Status", True))
        Me.txt_Status.Location = New System.Drawing.Point(510, 67)
        Me.txt_Status.MaxLength = 2
        Me.txt_Status.Name = "txt_Status"
        Me.txt_Status.ReadOnly = True
        Me.txt_Status.Size = New System.Drawing.Size(94, 20)
        Me.txt_Status.TabIndex = 91
        Me.txt_Status.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Status.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_email
        '
        Me.txt_email.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "Email", True))
        Me.txt_email.Location = New System.Drawing.Point(116, 282)
        Me.txt_email.MaxLength = 36
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New System.Drawing.Size(194, 20)
        Me.txt_email.TabIndex = 103
        Me.txt_email.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_email.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_AccountType
        '
        Me.txt_AccountType.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txt_AccountType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6910F01BindingSource, "VendorType", True))
        Me.txt_AccountType.Location = New System.Drawing.Point(510, 37)
        Me.txt_AccountType.MaxLength = 2
        Me.txt_AccountType.Name = "txt_AccountType"
        Me.txt_AccountType.ReadOnly = True
        Me.txt_AccountType.Size = New System.Drawing.Size(94, 20)
        Me.txt_AccountType.TabIndex = 88
        Me.txt_AccountType.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_AccountType.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_Status_descr
        '
        Me.txt_Status_descr.BackColor = System.Drawing.SystemColors.Info
        Me.txt_Status_descr.Location = New System.Drawing.Point(610, 67)
        Me.txt_Status_descr.Name = "txt_Status_descr"
        Me.txt_Status_descr.ReadOnly = True
        Me.txt_Status_descr.Size = New System.Drawing.Size(127, 20)
        Me.txt_Status_descr.TabIndex = 138
        Me.txt_Status_descr.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Status_descr.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txt_accountTypeDescr
        '
        Me.txt_accountTypeDescr.BackColor = System.Drawing.SystemColors.Info
        Me.txt_accountTypeDescr.Location = New System.Drawing.Point(610, 37)
        Me.txt_accountTypeDescr.Name = "txt_accountTypeDescr"
        Me.txt_accountTypeDescr.ReadOnly = True
        Me.txt_accountTypeDescr.Size = New System.Drawing.Size(127, 20)
        Me.txt_accountTypeDescr.TabIndex = 137
        Me.txt_accountTypeDescr.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_accountTypeDescr.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'GetA6910F01TableAdapter
        '
        Me.GetA6910F01TableAdapter.ClearBeforeFill = True
        '
        'BindingNavigatorA6910F01
        '
        Me.BindingNavigatorA6910F01.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigatorA6910F01.BindingSource = Me.GetA6910F01BindingSource
        Me.BindingNavigatorA6910F01.CountItem = Nothing
        Me.BindingNavigatorA6910F01.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigatorA6910F01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SaveToolStripButton, Me.ToolStripSeparator2, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.BindingNavigatorA6910F01.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorA6910F01.MoveFirstItem = Nothing
        Me.BindingNavigatorA6910F01.MoveLastItem = Nothing
        Me.BindingNavigatorA6910F01.MoveNextItem = Nothing
        Me.BindingNavigatorA6910F01.MovePreviousItem = Nothing
        Me.BindingNavigatorA6910F01.Name = "BindingNavigatorA6910F01"
        Me.BindingNavigatorA6910F01.PositionItem = Nothing
        Me.BindingNavigatorA6910F01.Size = New System.Drawing.Size(758, 25)
        Me.BindingNavigatorA6910F01.TabIndex = 141
        Me.BindingNavigatorA6910F01.Text = "BindingNavigator1"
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
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 583)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        UIStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        UIStatusBarPanel1.Key = ""
        UIStatusBarPanel1.PanelType = Janus.Windows.UI.StatusBar.StatusBarPanelType.ProgressBar
        UIStatusBarPanel1.ProgressBarValue = 0
        UIStatusBarPanel1.Visible = False
        UIStatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UIStatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        UIStatusBarPanel2.DrawBorder = False
        UIStatusBarPanel2.Key = ""
        UIStatusBarPanel2.ProgressBarValue = 0
        UIStatusBarPanel2.Width = 375
        UIStatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        UIStatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UIStatusBarPanel3.BorderColor = System.Drawing.Color.Empty
        UIStatusBarPanel3.DrawBorder = False
        UIStatusBarPanel3.Key = ""
        UIStatusBarPanel3.ProgressBarValue = 0
        UIStatusBarPanel3.Text = "UserName"
        UIStatusBarPanel3.Width = 375
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UIStatusBarPanel1, UIStatusBarPanel2, UIStatusBarPanel3})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(758, 23)
        Me.UiStatusBar1.TabIndex = 142
        Me.UiStatusBar1.UseThemes = False
        '
        'CalendarCombo1
        '
        Me.CalendarCombo1.DropDownCalendar.FirstMonth = New Date(2006, 10, 1, 0, 0, 0, 0)
        Me.CalendarCombo1.DropDownCalendar.Name = ""
        Me.CalendarCombo1.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.CalendarCombo1.Location = New System.Drawing.Point(421, 442)
        Me.CalendarCombo1.Name = "CalendarCombo1"
        Me.CalendarCombo1.Size = New System.Drawing.Size(93, 20)
        Me.CalendarCombo1.TabIndex = 143
        Me.CalendarCombo1.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'A6910F01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CalendarCombo1)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Controls.Add(Me.BindingNavigatorA6910F01)
        Me.Controls.Add(WORKERS_COMP_NOLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(WEBSITELabel)
        Me.Controls.Add(Me.txt_policyNo)
        Me.Controls.Add(Me.txt_website)
        Me.Controls.Add(Me.txt_workersComp)
        Me.Controls.Add(NOTESLabel)
        Me.Controls.Add(MOBILLabel)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.txt_mobile)
        Me.Controls.Add(GR_EXP_DATELabel)
        Me.Controls.Add(ACCOUNT_NOLabel)
        Me.Controls.Add(GARMENT_REGLabel)
        Me.Controls.Add(VENDOR_TYPELabel)
        Me.Controls.Add(REGULAR_TERMSLabel)
        Me.Controls.Add(CONTACT_NAMELabel)
        Me.Controls.Add(STATUSLabel)
        Me.Controls.Add(PROCESS_CODELabel)
        Me.Controls.Add(STATELabel)
        Me.Controls.Add(Me.txt_GarmentReg)
        Me.Controls.Add(ZIP_CODELabel)
        Me.Controls.Add(Me.txt_Name)
        Me.Controls.Add(COUNTRYLabel)
        Me.Controls.Add(FACTOR_NOLabel)
        Me.Controls.Add(Me.txt_address_1)
        Me.Controls.Add(Me.txt_state)
        Me.Controls.Add(Me.txt_Comment)
        Me.Controls.Add(Me.txt_terms)
        Me.Controls.Add(Me.txt_country)
        Me.Controls.Add(Me.txt_account_no)
        Me.Controls.Add(Me.txt_FactorName)
        Me.Controls.Add(Me.txt_zip)
        Me.Controls.Add(CITYLabel)
        Me.Controls.Add(TELEPHONELabel)
        Me.Controls.Add(Me.txt_ProcessLiteral)
        Me.Controls.Add(Me.txt_processCode)
        Me.Controls.Add(Me.txt_factor_no)
        Me.Controls.Add(ADDRESS_1Label)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(EMAILLabel)
        Me.Controls.Add(NAMELabel)
        Me.Controls.Add(Me.txt_city)
        Me.Controls.Add(Me.txt_address_2)
        Me.Controls.Add(Me.txt_fax)
        Me.Controls.Add(Me.txt_contactName)
        Me.Controls.Add(FAXLabel)
        Me.Controls.Add(Me.txt_phone)
        Me.Controls.Add(Me.txt_Status)
        Me.Controls.Add(Me.txt_email)
        Me.Controls.Add(Me.txt_AccountType)
        Me.Controls.Add(Me.txt_Status_descr)
        Me.Controls.Add(Me.txt_accountTypeDescr)
        Me.Name = "A6910F01"
        Me.Size = New System.Drawing.Size(758, 606)
        CType(Me.GetA6910F01BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A6910F01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorA6910F01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorA6910F01.ResumeLayout(False)
        Me.BindingNavigatorA6910F01.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_policyNo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_website As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_workersComp As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txt_mobile As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_GarmentReg As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Name As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_address_1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_state As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Comment As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_terms As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_country As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_account_no As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_FactorName As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_zip As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_ProcessLiteral As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_processCode As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_factor_no As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txt_city As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_address_2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_fax As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_contactName As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_phone As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_Status As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_email As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_AccountType As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Status_descr As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_accountTypeDescr As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents GetA6910F01BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents A6910F01DataSet As TELRENOR.A6910F01DataSet
    Friend WithEvents GetA6910F01TableAdapter As TELRENOR.A6910F01DataSetTableAdapters.GetA6910F01TableAdapter
    Friend WithEvents BindingNavigatorA6910F01 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents CalendarCombo1 As Janus.Windows.CalendarCombo.CalendarCombo
End Class
