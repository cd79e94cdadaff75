<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LabelAdministrators As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorkerGetCompanyList As System.ComponentModel.BackgroundWorker
    Friend WithEvents GetcompaniesDTS As ZenvoMex.GetcompaniesDTS
    Friend WithEvents GetCompaniesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetCompaniesTableAdapter As ZenvoMex.GetcompaniesDTSTableAdapters.GetCompaniesTableAdapter
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridEXCompanyList As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiCommandManagerList As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents CommandFinish1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandCancel1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandFinish As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandCancel As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandModify1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandModify As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandDefault1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRefresh1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDefault As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRefresh As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccountList))
        Me.LabelAdministrators = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GetcompaniesDTS = New ZenvoMex.GetcompaniesDTS()
        Me.BackgroundWorkerGetCompanyList = New System.ComponentModel.BackgroundWorker()
        Me.GetCompaniesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetCompaniesTableAdapter = New ZenvoMex.GetcompaniesDTSTableAdapters.GetCompaniesTableAdapter()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.GridEXCompanyList = New Janus.Windows.GridEX.GridEX()
        Me.UiCommandManagerList = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.CommandFinish1 = New Janus.Windows.UI.CommandBars.UICommand("CommandFinish")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandModify1 = New Janus.Windows.UI.CommandBars.UICommand("CommandModify")
        Me.CommandDefault1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDefault")
        Me.CommandRefresh1 = New Janus.Windows.UI.CommandBars.UICommand("CommandRefresh")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandCancel1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.CommandFinish = New Janus.Windows.UI.CommandBars.UICommand("CommandFinish")
        Me.CommandCancel = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.CommandModify = New Janus.Windows.UI.CommandBars.UICommand("CommandModify")
        Me.CommandDefault = New Janus.Windows.UI.CommandBars.UICommand("CommandDefault")
        Me.CommandRefresh = New Janus.Windows.UI.CommandBars.UICommand("CommandRefresh")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        CType(Me.GetcompaniesDTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetCompaniesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.GridEXCompanyList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManagerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelAdministrators
        '
        Me.LabelAdministrators.ForeColor = System.Drawing.Color.SlateGray
        Me.LabelAdministrators.Location = New System.Drawing.Point(3, 0)
        Me.LabelAdministrators.Name = "LabelAdministrators"
        Me.LabelAdministrators.Size = New System.Drawing.Size(534, 16)
        Me.LabelAdministrators.TabIndex = 16
        Me.LabelAdministrators.Text = "Administrators can select an account from the list and modify its settings."
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.SlateGray
        Me.Label4.Location = New System.Drawing.Point(3, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(440, 16)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Current Account indicated in Green."
        '
        'GetcompaniesDTS
        '
        Me.GetcompaniesDTS.DataSetName = "GetcompaniesDTS"
        Me.GetcompaniesDTS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetCompaniesBindingSource
        '
        Me.GetCompaniesBindingSource.DataMember = "GetCompanies"
        Me.GetCompaniesBindingSource.DataSource = Me.GetcompaniesDTS
        '
        'GetCompaniesTableAdapter
        '
        Me.GetCompaniesTableAdapter.ClearBeforeFill = True
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.UiGroupBox1.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.UiGroupBox1.FormatStyle.BackColor = System.Drawing.Color.DarkOrange
        Me.UiGroupBox1.FormatStyle.BackColorGradient = System.Drawing.Color.Cornsilk
        Me.UiGroupBox1.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiGroupBox1.FormatStyle.BlendGradient = 0.37!
        Me.UiGroupBox1.FormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 26)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(560, 75)
        Me.UiGroupBox1.TabIndex = 35
        Me.UiGroupBox1.Text = " Note"
        Me.UiGroupBox1.UseThemes = False
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelAdministrators, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.DimGray
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(540, 50)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.SlateGray
        Me.Label1.Location = New System.Drawing.Point(3, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(507, 18)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Double Click an account to set as current or click Set as current Button."
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox2.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox2.Controls.Add(Me.GridEXCompanyList)
        Me.UiGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.UiGroupBox2.FormatStyle.BackColor = System.Drawing.Color.White
        Me.UiGroupBox2.FormatStyle.BackColorGradient = System.Drawing.Color.SlateGray
        Me.UiGroupBox2.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiGroupBox2.FormatStyle.BlendGradient = 0.37!
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Single
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 101)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(560, 235)
        Me.UiGroupBox2.TabIndex = 36
        Me.UiGroupBox2.Text = "Accounts"
        Me.UiGroupBox2.UseThemes = False
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'GridEXCompanyList
        '
        Me.GridEXCompanyList.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXCompanyList.AlternatingColors = True
        Me.GridEXCompanyList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridEXCompanyList.BackColor = System.Drawing.SystemColors.Info
        Me.GridEXCompanyList.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXCompanyList.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXCompanyList.ControlStyle.ControlTextColor = System.Drawing.Color.SlateGray
        Me.GridEXCompanyList.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXCompanyList.DataMember = "GetCompanies"
        Me.GridEXCompanyList.DataSource = Me.GetcompaniesDTS
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.GridEXCompanyList.DesignTimeLayout = GridEXLayout1
        Me.GridEXCompanyList.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Default
        Me.GridEXCompanyList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GridEXCompanyList.FrozenColumns = 1
        Me.GridEXCompanyList.GroupByBoxVisible = False
        Me.GridEXCompanyList.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEXCompanyList.HeaderFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEXCompanyList.Location = New System.Drawing.Point(18, 19)
        Me.GridEXCompanyList.Name = "GridEXCompanyList"
        Me.GridEXCompanyList.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXCompanyList.SelectedFormatStyle.BackColor = System.Drawing.Color.DarkOrange
        Me.GridEXCompanyList.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridEXCompanyList.SelectedFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.GridEXCompanyList.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridEXCompanyList.Size = New System.Drawing.Size(521, 204)
        Me.GridEXCompanyList.TabIndex = 34
        Me.GridEXCompanyList.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEXCompanyList.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiCommandManagerList
        '
        Me.UiCommandManagerList.BottomRebar = Me.BottomRebar1
        Me.UiCommandManagerList.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManagerList.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandFinish, Me.CommandCancel, Me.CommandModify, Me.CommandDefault, Me.CommandRefresh})
        Me.UiCommandManagerList.ContainerControl = Me
        Me.UiCommandManagerList.Id = New System.Guid("a7a8c112-dbbe-4078-8814-87e6eb9ef037")
        Me.UiCommandManagerList.LeftRebar = Me.LeftRebar1
        Me.UiCommandManagerList.RightRebar = Me.RightRebar1
        Me.UiCommandManagerList.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManagerList
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        Me.BottomRebar1.TabIndex = 0
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.UiCommandManagerList
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandFinish1, Me.Separator1, Me.CommandModify1, Me.CommandDefault1, Me.CommandRefresh1, Me.Separator2, Me.CommandCancel1})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(379, 26)
        Me.UiCommandBar1.TabIndex = 0
        Me.UiCommandBar1.Text = "CommandBar1"
        '
        'CommandFinish1
        '
        Me.CommandFinish1.Icon = CType(resources.GetObject("CommandFinish1.Icon"), System.Drawing.Icon)
        Me.CommandFinish1.Key = "CommandFinish"
        Me.CommandFinish1.Name = "CommandFinish1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'CommandModify1
        '
        Me.CommandModify1.Key = "CommandModify"
        Me.CommandModify1.Name = "CommandModify1"
        '
        'CommandDefault1
        '
        Me.CommandDefault1.Key = "CommandDefault"
        Me.CommandDefault1.Name = "CommandDefault1"
        '
        'CommandRefresh1
        '
        Me.CommandRefresh1.Key = "CommandRefresh"
        Me.CommandRefresh1.Name = "CommandRefresh1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'CommandCancel1
        '
        Me.CommandCancel1.Icon = CType(resources.GetObject("CommandCancel1.Icon"), System.Drawing.Icon)
        Me.CommandCancel1.Key = "CommandCancel"
        Me.CommandCancel1.Name = "CommandCancel1"
        '
        'CommandFinish
        '
        Me.CommandFinish.Key = "CommandFinish"
        Me.CommandFinish.Name = "CommandFinish"
        Me.CommandFinish.Text = "Finish"
        '
        'CommandCancel
        '
        Me.CommandCancel.Key = "CommandCancel"
        Me.CommandCancel.Name = "CommandCancel"
        Me.CommandCancel.Text = "Cancel"
        '
        'CommandModify
        '
        Me.CommandModify.Icon = CType(resources.GetObject("CommandModify.Icon"), System.Drawing.Icon)
        Me.CommandModify.Key = "CommandModify"
        Me.CommandModify.Name = "CommandModify"
        Me.CommandModify.Text = "Modify"
        '
        'CommandDefault
        '
        Me.CommandDefault.Icon = CType(resources.GetObject("CommandDefault.Icon"), System.Drawing.Icon)
        Me.CommandDefault.Key = "CommandDefault"
        Me.CommandDefault.Name = "CommandDefault"
        Me.CommandDefault.Text = "Set As Current"
        '
        'CommandRefresh
        '
        Me.CommandRefresh.Icon = CType(resources.GetObject("CommandRefresh.Icon"), System.Drawing.Icon)
        Me.CommandRefresh.Key = "CommandRefresh"
        Me.CommandRefresh.Name = "CommandRefresh"
        Me.CommandRefresh.Text = "Refresh"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.UiCommandManagerList
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        Me.LeftRebar1.TabIndex = 0
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManagerList
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        Me.RightRebar1.TabIndex = 0
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.UiCommandManagerList
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TopRebar1.FormatStyle.BackColorGradient = System.Drawing.Color.SlateGray
        Me.TopRebar1.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(560, 26)
        Me.TopRebar1.TabIndex = 38
        '
        'frmAccountList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(560, 336)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.TopRebar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAccountList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Account List"
        CType(Me.GetcompaniesDTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetCompaniesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.GridEXCompanyList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManagerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
