<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTable
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If (Not components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTable))
        Dim UiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Dim UiStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandSave1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSave")
        Me.CommandCancel1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrint1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandTableLable1 = New Janus.Windows.UI.CommandBars.UICommand("CommandTableLable")
        Me.CommandTableNo1 = New Janus.Windows.UI.CommandBars.UICommand("CommandTableNo")
        Me.ComboTableNo = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExit1 = New Janus.Windows.UI.CommandBars.UICommand("CommandExit")
        Me.CommandSave = New Janus.Windows.UI.CommandBars.UICommand("CommandSave")
        Me.CommandCancel = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.CommandTableNo = New Janus.Windows.UI.CommandBars.UICommand("CommandTableNo")
        Me.CommandTableLable = New Janus.Windows.UI.CommandBars.UICommand("CommandTableLable")
        Me.CommandPrint = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandExit = New Janus.Windows.UI.CommandBars.UICommand("CommandExit")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandDelete = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.GridEXInfo = New Janus.Windows.GridEX.GridEX
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.GridEXPrintDocument1 = New Janus.Windows.GridEX.GridEXPrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.BackgroundWorkerODBC = New System.ComponentModel.BackgroundWorker
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiCommandBar1.SuspendLayout()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.GridEXInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandSave, Me.CommandCancel, Me.CommandTableNo, Me.CommandTableLable, Me.CommandPrint, Me.CommandExit})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.Id = New System.Guid("7721843b-a633-479b-af6c-7acce87fbbe9")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        Me.BottomRebar1.TabIndex = 0
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.UiCommandManager1
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandSave1, Me.CommandCancel1, Me.Separator1, Me.CommandPrint1, Me.Separator3, Me.CommandTableLable1, Me.CommandTableNo1, Me.Separator2, Me.CommandExit1})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(410, 41)
        Me.UiCommandBar1.TabIndex = 0
        Me.UiCommandBar1.Text = "CommandBar1"
        Me.UiCommandBar1.TextAlign = Janus.Windows.UI.CommandBars.TextAlign.Right
        '
        'CommandSave1
        '
        Me.CommandSave1.Enabled = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandSave1.Key = "CommandSave"
        Me.CommandSave1.Name = "CommandSave1"
        '
        'CommandCancel1
        '
        Me.CommandCancel1.Enabled = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandCancel1.Key = "CommandCancel"
        Me.CommandCancel1.Name = "CommandCancel1"
        Me.CommandCancel1.Text = "Delete"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'CommandPrint1
        '
        Me.CommandPrint1.Enabled = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandPrint1.Key = "CommandPrint"
        Me.CommandPrint1.Name = "CommandPrint1"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'CommandTableLable1
        '
        Me.CommandTableLable1.Key = "CommandTableLable"
        Me.CommandTableLable1.Name = "CommandTableLable1"
        '
        'CommandTableNo1
        '
        Me.CommandTableNo1.Control = Me.ComboTableNo
        Me.CommandTableNo1.ControlWidth = 200
        Me.CommandTableNo1.Enabled = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandTableNo1.Key = "CommandTableNo"
        Me.CommandTableNo1.Name = "CommandTableNo1"
        '
        'ComboTableNo
        '
        Me.ComboTableNo.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.ComboTableNo.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.ComboTableNo.DesignTimeLayout = GridEXLayout1
        Me.ComboTableNo.Location = New System.Drawing.Point(163, 10)
        Me.ComboTableNo.Name = "ComboTableNo"
        Me.ComboTableNo.SelectedIndex = -1
        Me.ComboTableNo.SelectedItem = Nothing
        Me.ComboTableNo.Size = New System.Drawing.Size(200, 20)
        Me.ComboTableNo.TabIndex = 8
        Me.ComboTableNo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.ComboTableNo.Value = Nothing
        Me.ComboTableNo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'CommandExit1
        '
        Me.CommandExit1.Key = "CommandExit"
        Me.CommandExit1.Name = "CommandExit1"
        '
        'CommandSave
        '
        Me.CommandSave.Image = CType(resources.GetObject("CommandSave.Image"), System.Drawing.Image)
        Me.CommandSave.Key = "CommandSave"
        Me.CommandSave.Name = "CommandSave"
        Me.CommandSave.Text = "Save"
        '
        'CommandCancel
        '
        Me.CommandCancel.Image = CType(resources.GetObject("CommandCancel.Image"), System.Drawing.Image)
        Me.CommandCancel.Key = "CommandCancel"
        Me.CommandCancel.Name = "CommandCancel"
        Me.CommandCancel.Text = "Cancel"
        '
        'CommandTableNo
        '
        Me.CommandTableNo.CommandType = Janus.Windows.UI.CommandBars.CommandType.ControlContainer
        Me.CommandTableNo.Control = Me.ComboTableNo
        Me.CommandTableNo.ControlWidth = 200
        Me.CommandTableNo.IsEditableControl = Janus.Windows.UI.InheritableBoolean.True
        Me.CommandTableNo.Key = "CommandTableNo"
        Me.CommandTableNo.Name = "CommandTableNo"
        Me.CommandTableNo.Text = "Table"
        '
        'CommandTableLable
        '
        Me.CommandTableLable.CommandType = Janus.Windows.UI.CommandBars.CommandType.Label
        Me.CommandTableLable.Key = "CommandTableLable"
        Me.CommandTableLable.Name = "CommandTableLable"
        Me.CommandTableLable.Text = "Table"
        '
        'CommandPrint
        '
        Me.CommandPrint.Icon = CType(resources.GetObject("CommandPrint.Icon"), System.Drawing.Icon)
        Me.CommandPrint.Key = "CommandPrint"
        Me.CommandPrint.Name = "CommandPrint"
        Me.CommandPrint.Text = "Print"
        '
        'CommandExit
        '
        Me.CommandExit.Icon = CType(resources.GetObject("CommandExit.Icon"), System.Drawing.Icon)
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
        Me.LeftRebar1.TabIndex = 0
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        Me.RightRebar1.TabIndex = 0
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(434, 41)
        Me.TopRebar1.TabIndex = 3
        Me.TopRebar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'CommandDelete
        '
        Me.CommandDelete.Key = "CommandCancel"
        Me.CommandDelete.Name = "CommandDelete"
        Me.CommandDelete.Text = "Delete"
        '
        'GridEXInfo
        '
        Me.GridEXInfo.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXInfo.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXInfo.AlternatingColors = True
        Me.GridEXInfo.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.GridEXInfo.BackColor = System.Drawing.Color.White
        Me.GridEXInfo.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.GridEXInfo.ColumnAutoResize = True
        Me.GridEXInfo.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.PopUp
        Me.GridEXInfo.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(177, 182, 199)
        Me.GridEXInfo.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.GridEXInfo.ControlStyle.ScrollBarColor = System.Drawing.Color.LightSlateGray
        Me.GridEXInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEXInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXInfo.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXInfo.FilterMode = Janus.Windows.GridEX.FilterMode.Manual
        Me.GridEXInfo.FilterRowInfoText = "Type in values to filter data displayed. Use * as wildcard."
        Me.GridEXInfo.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEXInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXInfo.GroupByBoxVisible = False
        Me.GridEXInfo.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXInfo.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(168, 211, 255)
        Me.GridEXInfo.HeaderFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(168, 211, 255)
        Me.GridEXInfo.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridEXInfo.Location = New System.Drawing.Point(0, 41)
        Me.GridEXInfo.Name = "GridEXInfo"
        Me.GridEXInfo.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXInfo.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEXInfo.Size = New System.Drawing.Size(434, 215)
        Me.GridEXInfo.TabIndex = 4
        Me.GridEXInfo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 256)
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
        UiStatusBarPanel2.Width = 413
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel1, UiStatusBarPanel2})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(434, 23)
        Me.UiStatusBar1.TabIndex = 5
        Me.UiStatusBar1.UseThemes = False
        '
        'GridEXPrintDocument1
        '
        Me.GridEXPrintDocument1.GridEX = Me.GridEXInfo
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.GridEXPrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'BackgroundWorkerODBC
        '
        Me.BackgroundWorkerODBC.WorkerSupportsCancellation = True
        '
        'FormTable
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(434, 279)
        Me.Controls.Add(Me.GridEXInfo)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Controls.Add(Me.TopRebar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Table Maintenance"
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiCommandBar1.ResumeLayout(False)
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.GridEXInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandSave As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandSave1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandCancel As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents ComboTableNo As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents CommandTableNo As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandTableNo1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandTableLable As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandTableLable1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents GridEXInfo As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents CommandPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents GridEXPrintDocument1 As Janus.Windows.GridEX.GridEXPrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents CommandDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandCancel1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandExit As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BackgroundWorkerODBC As System.ComponentModel.BackgroundWorker
    Friend WithEvents CommandExit1 As Janus.Windows.UI.CommandBars.UICommand
End Class
