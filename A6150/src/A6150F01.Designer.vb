Partial Class A6150F01
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents txtMaterial As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents GetA6150F01BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents A6150F01DataSet As A6150.A6150F01DataSet
    Friend WithEvents txtColor As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLocation As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox004 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox005 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox008 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtStatus As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox014 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox015 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox016 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox017 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Vendor As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox019 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox020 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtOrigin As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox022 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox023 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtSeason As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox025 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox026 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDivision As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox028 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox029 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtType As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox031 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox032 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtGroup As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox034 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox035 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtContent As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox037 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox038 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtCare As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox040 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox041 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Textbox042 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents PanelHPFunctions As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorA6150F01 As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents NumericEditBox1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents NumericEditBox3 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AMS2FABNETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents EditBox1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents GetA6150F01TableAdapter As A6150.A6150F01DataSetTableAdapters.GetA6150F01TableAdapter
    Friend WithEvents AMS2_FAB_NETTableAdapter As A6150.A6150F01DataSetTableAdapters.AMS2_FAB_NETTableAdapter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(A6150F01))
        Me.txtMaterial = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.GetA6150F01BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.A6150F01DataSet = New A6150.A6150F01DataSet()
        Me.txtColor = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtLocation = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox004 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox005 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox008 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtStatus = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox014 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox015 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox016 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox017 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txt_Vendor = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox019 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox020 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtOrigin = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox022 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox023 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtSeason = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox025 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox026 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtDivision = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox028 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox029 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtType = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox031 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox032 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtGroup = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox034 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox035 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtContent = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox037 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox038 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtCare = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox040 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox041 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Textbox042 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.PanelHPFunctions = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BindingNavigatorA6150F01 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NumericEditBox1 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.NumericEditBox2 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.NumericEditBox3 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AMS2FABNETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.EditBox1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.GetA6150F01TableAdapter = New A6150.A6150F01DataSetTableAdapters.GetA6150F01TableAdapter()
        Me.AMS2_FAB_NETTableAdapter = New A6150.A6150F01DataSetTableAdapters.AMS2_FAB_NETTableAdapter()
        CType(Me.GetA6150F01BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A6150F01DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorA6150F01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorA6150F01.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMS2FABNETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.txtMaterial.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtMaterial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Material", True))
        Me.txtMaterial.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaterial.Location = New System.Drawing.Point(112, 73)
        Me.txtMaterial.MaxLength = 8
        Me.txtMaterial.Name = "txtMaterial"
        Me.txtMaterial.Size = New System.Drawing.Size(64, 21)
        Me.txtMaterial.TabIndex = 1
        Me.txtMaterial.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtMaterial.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.GetA6150F01BindingSource.DataMember = "GetA6150F01"
        Me.GetA6150F01BindingSource.DataSource = Me.A6150F01DataSet
        Me.A6150F01DataSet.DataSetName = "A6150F01DataSet"
        Me.A6150F01DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.txtColor.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtColor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Color", True))
        Me.txtColor.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColor.Location = New System.Drawing.Point(183, 73)
        Me.txtColor.MaxLength = 4
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Size = New System.Drawing.Size(40, 21)
        Me.txtColor.TabIndex = 2
        Me.txtColor.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtColor.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtLocation.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtLocation.ButtonText = "TABLE 26 Location"
        Me.txtLocation.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Location", True))
        Me.txtLocation.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.Location = New System.Drawing.Point(229, 73)
        Me.txtLocation.MaxLength = 2
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(53, 21)
        Me.txtLocation.TabIndex = 3
        Me.txtLocation.Tag = "TABLE 26|0|0|0"
        Me.txtLocation.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtLocation.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox004.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox004.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Width", True))
        Me.Textbox004.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox004.Location = New System.Drawing.Point(291, 73)
        Me.Textbox004.MaxLength = 2
        Me.Textbox004.Name = "Textbox004"
        Me.Textbox004.Size = New System.Drawing.Size(24, 21)
        Me.Textbox004.TabIndex = 4
        Me.Textbox004.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox004.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox005.AutoCompleteCustomSource.AddRange(New String() {"YD", "EA", "MT"})
        Me.Textbox005.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Textbox005.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Textbox005.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox005.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "UnitOfMeasure", True))
        Me.Textbox005.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox005.Location = New System.Drawing.Point(331, 73)
        Me.Textbox005.MaxLength = 2
        Me.Textbox005.Name = "Textbox005"
        Me.Textbox005.Size = New System.Drawing.Size(24, 21)
        Me.Textbox005.TabIndex = 5
        Me.Textbox005.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox005.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox008.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox008.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "LeadTime", True))
        Me.Textbox008.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox008.Location = New System.Drawing.Point(434, 73)
        Me.Textbox008.MaxLength = 2
        Me.Textbox008.Name = "Textbox008"
        Me.Textbox008.Size = New System.Drawing.Size(36, 21)
        Me.Textbox008.TabIndex = 7
        Me.Textbox008.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox008.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtStatus.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtStatus.ButtonText = "TABLE FS Status"
        Me.txtStatus.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Status", True))
        Me.txtStatus.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(497, 73)
        Me.txtStatus.MaxLength = 2
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(40, 21)
        Me.txtStatus.TabIndex = 8
        Me.txtStatus.Tag = "TABLE FS|0|0|0"
        Me.txtStatus.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtStatus.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox014.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox014.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "StatusLit", True))
        Me.Textbox014.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox014.Location = New System.Drawing.Point(543, 73)
        Me.Textbox014.MaxLength = 8
        Me.Textbox014.Name = "Textbox014"
        Me.Textbox014.ReadOnly = True
        Me.Textbox014.Size = New System.Drawing.Size(64, 21)
        Me.Textbox014.TabIndex = 14
        Me.Textbox014.TabStop = False
        Me.Textbox014.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox014.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox015.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "LongDescription", True))
        Me.Textbox015.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox015.Location = New System.Drawing.Point(112, 109)
        Me.Textbox015.MaxLength = 30
        Me.Textbox015.Name = "Textbox015"
        Me.Textbox015.Size = New System.Drawing.Size(240, 21)
        Me.Textbox015.TabIndex = 9
        Me.Textbox015.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox015.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox016.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox016.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Description", True))
        Me.Textbox016.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox016.Location = New System.Drawing.Point(112, 136)
        Me.Textbox016.MaxLength = 8
        Me.Textbox016.Name = "Textbox016"
        Me.Textbox016.Size = New System.Drawing.Size(64, 21)
        Me.Textbox016.TabIndex = 11
        Me.Textbox016.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox016.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox017.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox017.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Pattern", True))
        Me.Textbox017.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox017.Location = New System.Drawing.Point(236, 136)
        Me.Textbox017.MaxLength = 8
        Me.Textbox017.Name = "Textbox017"
        Me.Textbox017.Size = New System.Drawing.Size(64, 21)
        Me.Textbox017.TabIndex = 12
        Me.Textbox017.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox017.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txt_Vendor.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txt_Vendor.ButtonText = "Vendors"
        Me.txt_Vendor.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txt_Vendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Vendor", True))
        Me.txt_Vendor.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vendor.Location = New System.Drawing.Point(112, 198)
        Me.txt_Vendor.MaxLength = 6
        Me.txt_Vendor.Name = "txt_Vendor"
        Me.txt_Vendor.Size = New System.Drawing.Size(64, 21)
        Me.txt_Vendor.TabIndex = 15
        Me.txt_Vendor.Tag = "GetVendorList|0|0|0"
        Me.txt_Vendor.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Vendor.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox019.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox019.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox019.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "VendorName", True))
        Me.Textbox019.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox019.Location = New System.Drawing.Point(183, 198)
        Me.Textbox019.MaxLength = 30
        Me.Textbox019.Name = "Textbox019"
        Me.Textbox019.ReadOnly = True
        Me.Textbox019.Size = New System.Drawing.Size(223, 21)
        Me.Textbox019.TabIndex = 19
        Me.Textbox019.TabStop = False
        Me.Textbox019.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox019.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox020.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox020.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "LocationLit", True))
        Me.Textbox020.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox020.Location = New System.Drawing.Point(497, 198)
        Me.Textbox020.MaxLength = 16
        Me.Textbox020.Name = "Textbox020"
        Me.Textbox020.ReadOnly = True
        Me.Textbox020.Size = New System.Drawing.Size(128, 21)
        Me.Textbox020.TabIndex = 20
        Me.Textbox020.TabStop = False
        Me.Textbox020.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox020.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtOrigin.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtOrigin.ButtonText = "TABLE FO Origins"
        Me.txtOrigin.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtOrigin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Origin", True))
        Me.txtOrigin.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigin.Location = New System.Drawing.Point(112, 218)
        Me.txtOrigin.MaxLength = 2
        Me.txtOrigin.Name = "txtOrigin"
        Me.txtOrigin.Size = New System.Drawing.Size(48, 21)
        Me.txtOrigin.TabIndex = 16
        Me.txtOrigin.Tag = "TABLE FO|0|0|0"
        Me.txtOrigin.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtOrigin.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox022.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox022.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox022.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "OriginLit", True))
        Me.Textbox022.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox022.Location = New System.Drawing.Point(183, 218)
        Me.Textbox022.MaxLength = 30
        Me.Textbox022.Name = "Textbox022"
        Me.Textbox022.ReadOnly = True
        Me.Textbox022.Size = New System.Drawing.Size(223, 21)
        Me.Textbox022.TabIndex = 22
        Me.Textbox022.TabStop = False
        Me.Textbox022.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox022.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox023.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox023.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox023.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Inventory", True))
        Me.Textbox023.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox023.Location = New System.Drawing.Point(497, 218)
        Me.Textbox023.MaxLength = 11
        Me.Textbox023.Name = "Textbox023"
        Me.Textbox023.ReadOnly = True
        Me.Textbox023.Size = New System.Drawing.Size(88, 21)
        Me.Textbox023.TabIndex = 23
        Me.Textbox023.TabStop = False
        Me.Textbox023.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox023.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtSeason.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtSeason.ButtonText = "TABLE 96 Seasons"
        Me.txtSeason.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtSeason.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Season", True))
        Me.txtSeason.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeason.Location = New System.Drawing.Point(112, 238)
        Me.txtSeason.MaxLength = 1
        Me.txtSeason.Name = "txtSeason"
        Me.txtSeason.Size = New System.Drawing.Size(48, 21)
        Me.txtSeason.TabIndex = 17
        Me.txtSeason.Tag = "TABLE 96|0|0|0"
        Me.txtSeason.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtSeason.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox025.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox025.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox025.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "SeasonLit", True))
        Me.Textbox025.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox025.Location = New System.Drawing.Point(183, 238)
        Me.Textbox025.MaxLength = 30
        Me.Textbox025.Name = "Textbox025"
        Me.Textbox025.ReadOnly = True
        Me.Textbox025.Size = New System.Drawing.Size(223, 21)
        Me.Textbox025.TabIndex = 25
        Me.Textbox025.TabStop = False
        Me.Textbox025.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox025.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox026.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox026.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox026.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "OpenPO", True))
        Me.Textbox026.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox026.Location = New System.Drawing.Point(497, 238)
        Me.Textbox026.MaxLength = 11
        Me.Textbox026.Name = "Textbox026"
        Me.Textbox026.ReadOnly = True
        Me.Textbox026.Size = New System.Drawing.Size(88, 21)
        Me.Textbox026.TabIndex = 26
        Me.Textbox026.TabStop = False
        Me.Textbox026.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox026.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtDivision.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtDivision.ButtonText = "TABLE 95 Divisions"
        Me.txtDivision.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtDivision.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Division", True))
        Me.txtDivision.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivision.Location = New System.Drawing.Point(112, 258)
        Me.txtDivision.MaxLength = 2
        Me.txtDivision.Name = "txtDivision"
        Me.txtDivision.Size = New System.Drawing.Size(48, 21)
        Me.txtDivision.TabIndex = 18
        Me.txtDivision.Tag = "TABLE 95|0|0|0"
        Me.txtDivision.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtDivision.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox028.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox028.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox028.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "DivisionLit", True))
        Me.Textbox028.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox028.Location = New System.Drawing.Point(183, 258)
        Me.Textbox028.MaxLength = 30
        Me.Textbox028.Name = "Textbox028"
        Me.Textbox028.ReadOnly = True
        Me.Textbox028.Size = New System.Drawing.Size(223, 21)
        Me.Textbox028.TabIndex = 28
        Me.Textbox028.TabStop = False
        Me.Textbox028.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox028.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox029.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox029.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox029.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Receipts", True))
        Me.Textbox029.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox029.Location = New System.Drawing.Point(497, 258)
        Me.Textbox029.MaxLength = 11
        Me.Textbox029.Name = "Textbox029"
        Me.Textbox029.ReadOnly = True
        Me.Textbox029.Size = New System.Drawing.Size(88, 21)
        Me.Textbox029.TabIndex = 29
        Me.Textbox029.TabStop = False
        Me.Textbox029.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox029.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtType.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtType.ButtonText = "TABLE FT Type"
        Me.txtType.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Type", True))
        Me.txtType.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Location = New System.Drawing.Point(112, 278)
        Me.txtType.MaxLength = 2
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(48, 21)
        Me.txtType.TabIndex = 19
        Me.txtType.Tag = "TABLE FT|0|0|0"
        Me.txtType.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtType.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox031.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox031.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox031.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "TypeLit", True))
        Me.Textbox031.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox031.Location = New System.Drawing.Point(183, 278)
        Me.Textbox031.MaxLength = 30
        Me.Textbox031.Name = "Textbox031"
        Me.Textbox031.ReadOnly = True
        Me.Textbox031.Size = New System.Drawing.Size(223, 21)
        Me.Textbox031.TabIndex = 31
        Me.Textbox031.TabStop = False
        Me.Textbox031.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox031.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox032.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox032.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox032.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "IssuedYDS", True))
        Me.Textbox032.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox032.Location = New System.Drawing.Point(497, 278)
        Me.Textbox032.MaxLength = 11
        Me.Textbox032.Name = "Textbox032"
        Me.Textbox032.ReadOnly = True
        Me.Textbox032.Size = New System.Drawing.Size(88, 21)
        Me.Textbox032.TabIndex = 32
        Me.Textbox032.TabStop = False
        Me.Textbox032.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox032.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtGroup.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtGroup.ButtonText = "TABLE 25 Group"
        Me.txtGroup.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtGroup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Group", True))
        Me.txtGroup.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.Location = New System.Drawing.Point(112, 298)
        Me.txtGroup.MaxLength = 2
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New System.Drawing.Size(48, 21)
        Me.txtGroup.TabIndex = 20
        Me.txtGroup.Tag = "TABLE 25|0|0|0"
        Me.txtGroup.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtGroup.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox034.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox034.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox034.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "GroupLit", True))
        Me.Textbox034.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox034.Location = New System.Drawing.Point(183, 298)
        Me.Textbox034.MaxLength = 30
        Me.Textbox034.Name = "Textbox034"
        Me.Textbox034.ReadOnly = True
        Me.Textbox034.Size = New System.Drawing.Size(223, 21)
        Me.Textbox034.TabIndex = 34
        Me.Textbox034.TabStop = False
        Me.Textbox034.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox034.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox035.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox035.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox035.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "ActualCUT", True))
        Me.Textbox035.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox035.Location = New System.Drawing.Point(497, 298)
        Me.Textbox035.MaxLength = 11
        Me.Textbox035.Name = "Textbox035"
        Me.Textbox035.ReadOnly = True
        Me.Textbox035.Size = New System.Drawing.Size(88, 21)
        Me.Textbox035.TabIndex = 35
        Me.Textbox035.TabStop = False
        Me.Textbox035.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox035.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtContent.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtContent.ButtonText = "TABLE 98 Content"
        Me.txtContent.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtContent.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Content", True))
        Me.txtContent.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContent.Location = New System.Drawing.Point(112, 318)
        Me.txtContent.MaxLength = 2
        Me.txtContent.Name = "txtContent"
        Me.txtContent.Size = New System.Drawing.Size(48, 21)
        Me.txtContent.TabIndex = 21
        Me.txtContent.Tag = "TABLE 98|0|0|0"
        Me.txtContent.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtContent.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox037.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox037.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox037.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "ContentLit", True))
        Me.Textbox037.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox037.Location = New System.Drawing.Point(183, 318)
        Me.Textbox037.MaxLength = 30
        Me.Textbox037.Name = "Textbox037"
        Me.Textbox037.ReadOnly = True
        Me.Textbox037.Size = New System.Drawing.Size(223, 21)
        Me.Textbox037.TabIndex = 37
        Me.Textbox037.TabStop = False
        Me.Textbox037.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox037.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox038.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox038.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox038.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "TranferedIn", True))
        Me.Textbox038.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox038.Location = New System.Drawing.Point(497, 318)
        Me.Textbox038.MaxLength = 11
        Me.Textbox038.Name = "Textbox038"
        Me.Textbox038.ReadOnly = True
        Me.Textbox038.Size = New System.Drawing.Size(88, 21)
        Me.Textbox038.TabIndex = 38
        Me.Textbox038.TabStop = False
        Me.Textbox038.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox038.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.txtCare.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.txtCare.ButtonText = "TABLE FW Care"
        Me.txtCare.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtCare.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "Care", True))
        Me.txtCare.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCare.Location = New System.Drawing.Point(112, 338)
        Me.txtCare.MaxLength = 2
        Me.txtCare.Name = "txtCare"
        Me.txtCare.Size = New System.Drawing.Size(48, 21)
        Me.txtCare.TabIndex = 22
        Me.txtCare.Tag = "TABLE FW|0|0|0"
        Me.txtCare.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtCare.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox040.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox040.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox040.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "CareLit", True))
        Me.Textbox040.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox040.Location = New System.Drawing.Point(183, 338)
        Me.Textbox040.MaxLength = 30
        Me.Textbox040.Name = "Textbox040"
        Me.Textbox040.ReadOnly = True
        Me.Textbox040.Size = New System.Drawing.Size(223, 21)
        Me.Textbox040.TabIndex = 40
        Me.Textbox040.TabStop = False
        Me.Textbox040.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox040.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox041.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Textbox041.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox041.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "TransferedOut", True))
        Me.Textbox041.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox041.Location = New System.Drawing.Point(497, 338)
        Me.Textbox041.MaxLength = 11
        Me.Textbox041.Name = "Textbox041"
        Me.Textbox041.ReadOnly = True
        Me.Textbox041.Size = New System.Drawing.Size(88, 21)
        Me.Textbox041.TabIndex = 41
        Me.Textbox041.TabStop = False
        Me.Textbox041.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox041.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.Textbox042.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.Textbox042.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "FlameRes", True))
        Me.Textbox042.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox042.Location = New System.Drawing.Point(112, 368)
        Me.Textbox042.MaxLength = 1
        Me.Textbox042.Name = "Textbox042"
        Me.Textbox042.Size = New System.Drawing.Size(27, 21)
        Me.Textbox042.TabIndex = 23
        Me.Textbox042.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.Textbox042.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.PanelHPFunctions.BackColor = System.Drawing.Color.White
        Me.PanelHPFunctions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelHPFunctions.Location = New System.Drawing.Point(0, 397)
        Me.PanelHPFunctions.Name = "PanelHPFunctions"
        Me.PanelHPFunctions.Size = New System.Drawing.Size(544, 48)
        Me.PanelHPFunctions.TabIndex = 99
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(109, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Material"
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Color"
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(226, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "Location"
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(288, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "Width"
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(328, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "UOM"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(360, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Conversion"
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(431, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 13)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "Lead Time"
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(404, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Standard Cost"
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(419, 109)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 13)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "Actual Cost"
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(494, 57)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "Status"
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 109)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 13)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "Long Description"
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Description"
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(182, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Pattern"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(59, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Vendor"
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(435, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "Location"
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(66, 218)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Origin"
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(431, 218)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 13)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "Inventory"
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(57, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 13)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "Season"
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(424, 238)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "Open PO's"
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(54, 258)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "Division"
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(431, 258)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 13)
        Me.Label27.TabIndex = 85
        Me.Label27.Text = "Receipt's"
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(71, 278)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "Type"
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(447, 278)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 13)
        Me.Label28.TabIndex = 87
        Me.Label28.Text = "Issued"
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(65, 298)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 13)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "Group"
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(425, 298)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 13)
        Me.Label29.TabIndex = 89
        Me.Label29.Text = "Actualized"
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(55, 318)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(51, 13)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "Content"
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(422, 318)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 13)
        Me.Label30.TabIndex = 91
        Me.Label30.Text = "Transfer In"
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(73, 338)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "Care"
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(413, 338)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 13)
        Me.Label31.TabIndex = 93
        Me.Label31.Text = "Transfer Out"
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(9, 368)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 13)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "Flame Resistant"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(143, 368)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 13)
        Me.Label32.TabIndex = 95
        Me.Label32.Text = "(Y/N)"
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(361, 57)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 13)
        Me.Label22.TabIndex = 96
        Me.Label22.Text = "Factor"
        Me.BindingNavigatorA6150F01.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigatorA6150F01.BindingSource = Me.GetA6150F01BindingSource
        Me.BindingNavigatorA6150F01.CountItem = Nothing
        Me.BindingNavigatorA6150F01.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigatorA6150F01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SaveToolStripButton, Me.ToolStripSeparator2, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.BindingNavigatorA6150F01.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorA6150F01.MoveFirstItem = Nothing
        Me.BindingNavigatorA6150F01.MoveLastItem = Nothing
        Me.BindingNavigatorA6150F01.MoveNextItem = Nothing
        Me.BindingNavigatorA6150F01.MovePreviousItem = Nothing
        Me.BindingNavigatorA6150F01.Name = "BindingNavigatorA6150F01"
        Me.BindingNavigatorA6150F01.PositionItem = Nothing
        Me.BindingNavigatorA6150F01.Size = New System.Drawing.Size(645, 25)
        Me.BindingNavigatorA6150F01.TabIndex = 142
        Me.BindingNavigatorA6150F01.Text = "BindingNavigator1"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Tag = "GetFabricList|0|0|0"
        Me.OpenToolStripButton.Text = "&Open"
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        Me.NumericEditBox1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GetA6150F01BindingSource, "ActualCost", True))
        Me.NumericEditBox1.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.NumericEditBox1.Location = New System.Drawing.Point(497, 105)
        Me.NumericEditBox1.Name = "NumericEditBox1"
        Me.NumericEditBox1.Size = New System.Drawing.Size(54, 20)
        Me.NumericEditBox1.TabIndex = 10
        Me.NumericEditBox1.Text = "$0.00"
        Me.NumericEditBox1.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.NumericEditBox2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GetA6150F01BindingSource, "StandardCost", True))
        Me.NumericEditBox2.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.NumericEditBox2.Location = New System.Drawing.Point(497, 137)
        Me.NumericEditBox2.Name = "NumericEditBox2"
        Me.NumericEditBox2.Size = New System.Drawing.Size(54, 20)
        Me.NumericEditBox2.TabIndex = 13
        Me.NumericEditBox2.Text = "$0.00"
        Me.NumericEditBox2.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.NumericEditBox3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GetA6150F01BindingSource, "ConversionFactor", True))
        Me.NumericEditBox3.DecimalDigits = 2
        Me.NumericEditBox3.Location = New System.Drawing.Point(363, 74)
        Me.NumericEditBox3.Name = "NumericEditBox3"
        Me.NumericEditBox3.Size = New System.Drawing.Size(54, 20)
        Me.NumericEditBox3.TabIndex = 6
        Me.NumericEditBox3.Text = "0.00"
        Me.NumericEditBox3.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.AMS2FABNETBindingSource, "PICTURE", True))
        Me.PictureBox1.Image = My.Resources.Materials
        Me.PictureBox1.InitialImage = My.Resources.Materials
        Me.PictureBox1.Location = New System.Drawing.Point(6, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 147
        Me.PictureBox1.TabStop = False
        Me.AMS2FABNETBindingSource.DataMember = "AMS2_FAB_NET"
        Me.AMS2FABNETBindingSource.DataSource = Me.A6150F01DataSet
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.Location = New System.Drawing.Point(35, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 13)
        Me.Label33.TabIndex = 148
        Me.Label33.Text = "Image"
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(31, 163)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(75, 13)
        Me.Label34.TabIndex = 150
        Me.Label34.Text = "Vendor Item"
        Me.EditBox1.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.EditBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetA6150F01BindingSource, "VendorItem", True))
        Me.EditBox1.Font = New System.Drawing.Font("r_ansi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditBox1.Location = New System.Drawing.Point(112, 163)
        Me.EditBox1.MaxLength = 16
        Me.EditBox1.Name = "EditBox1"
        Me.EditBox1.Size = New System.Drawing.Size(126, 21)
        Me.EditBox1.TabIndex = 14
        Me.EditBox1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.EditBox1.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        Me.GetA6150F01TableAdapter.ClearBeforeFill = True
        Me.AMS2_FAB_NETTableAdapter.ClearBeforeFill = True
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.EditBox1)
        Me.Controls.Add(Me.NumericEditBox3)
        Me.Controls.Add(Me.NumericEditBox2)
        Me.Controls.Add(Me.NumericEditBox1)
        Me.Controls.Add(Me.BindingNavigatorA6150F01)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMaterial)
        Me.Controls.Add(Me.txtColor)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.Textbox004)
        Me.Controls.Add(Me.Textbox005)
        Me.Controls.Add(Me.Textbox008)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.Textbox014)
        Me.Controls.Add(Me.Textbox015)
        Me.Controls.Add(Me.Textbox016)
        Me.Controls.Add(Me.Textbox017)
        Me.Controls.Add(Me.txt_Vendor)
        Me.Controls.Add(Me.Textbox019)
        Me.Controls.Add(Me.Textbox020)
        Me.Controls.Add(Me.txtOrigin)
        Me.Controls.Add(Me.Textbox022)
        Me.Controls.Add(Me.Textbox023)
        Me.Controls.Add(Me.txtSeason)
        Me.Controls.Add(Me.Textbox025)
        Me.Controls.Add(Me.Textbox026)
        Me.Controls.Add(Me.txtDivision)
        Me.Controls.Add(Me.Textbox028)
        Me.Controls.Add(Me.Textbox029)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.Textbox031)
        Me.Controls.Add(Me.Textbox032)
        Me.Controls.Add(Me.txtGroup)
        Me.Controls.Add(Me.Textbox034)
        Me.Controls.Add(Me.Textbox035)
        Me.Controls.Add(Me.txtContent)
        Me.Controls.Add(Me.Textbox037)
        Me.Controls.Add(Me.Textbox038)
        Me.Controls.Add(Me.txtCare)
        Me.Controls.Add(Me.Textbox040)
        Me.Controls.Add(Me.Textbox041)
        Me.Controls.Add(Me.Textbox042)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label23)
        Me.Name = "A6150F01"
        Me.Size = New System.Drawing.Size(645, 427)
        CType(Me.GetA6150F01BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A6150F01DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorA6150F01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorA6150F01.ResumeLayout(False)
        Me.BindingNavigatorA6150F01.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMS2FABNETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
