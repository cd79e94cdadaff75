<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlInfoGrid
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlInfoGrid))
        Me.GridEXInfo = New Janus.Windows.GridEX.GridEX
        Me.Calendar1 = New Janus.Windows.Schedule.Calendar
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.UiContextMenuGrid = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNew1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandEdit1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEdit")
        Me.CommandDelete1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandNew3 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandEdit3 = New Janus.Windows.UI.CommandBars.UICommand("CommandEdit")
        Me.CommandDelete3 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.CommandNew = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandDelete = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.CommandEdit = New Janus.Windows.UI.CommandBars.UICommand("CommandEdit")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandNew2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandEdit2 = New Janus.Windows.UI.CommandBars.UICommand("CommandEdit")
        Me.CommandDelete2 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.BtnOkDate = New Janus.Windows.EditControls.UIButton
        CType(Me.GridEXInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calendar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridEXInfo
        '
        Me.GridEXInfo.AllowCardSizing = False
        Me.GridEXInfo.AllowColumnDrag = False
        Me.GridEXInfo.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXInfo.AlternatingColors = True
        Me.GridEXInfo.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.GridEXInfo.BackColor = System.Drawing.SystemColors.Info
        Me.GridEXInfo.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.UiCommandManager1.SetContextMenu(Me.GridEXInfo, Me.UiContextMenuGrid)
        Me.GridEXInfo.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.PopUp
        Me.GridEXInfo.ControlStyle.ControlColor = System.Drawing.Color.Goldenrod
        Me.GridEXInfo.ControlStyle.ScrollBarColor = System.Drawing.Color.DarkOrange
        Me.GridEXInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEXInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXInfo.FilterMode = Janus.Windows.GridEX.FilterMode.Manual
        Me.GridEXInfo.FilterRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridEXInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEXInfo.GroupByBoxVisible = False
        Me.GridEXInfo.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXInfo.HeaderFormatStyle.BackColor = System.Drawing.Color.LightYellow
        Me.GridEXInfo.Location = New System.Drawing.Point(0, 28)
        Me.GridEXInfo.Name = "GridEXInfo"
        Me.GridEXInfo.Size = New System.Drawing.Size(208, 421)
        Me.GridEXInfo.TabIndex = 3
        '
        'Calendar1
        '
        Me.Calendar1.BackColor = System.Drawing.SystemColors.Control
        Me.Calendar1.CurrentDate = New Date(2003, 5, 9, 0, 0, 0, 0)
        Me.Calendar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Calendar1.FirstMonth = New Date(2003, 5, 1, 0, 0, 0, 0)
        Me.Calendar1.HeaderAppearance = Janus.Windows.Schedule.Appearance.Flat
        Me.Calendar1.HeadersFormatStyle.BackColor = System.Drawing.Color.LightYellow
        Me.Calendar1.HeadersFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.Calendar1.HeadersFormatStyle.BackgroundGradientMode = Janus.Windows.Schedule.BackgroundGradientMode.BackwardDiagonal
        Me.Calendar1.HeadersFormatStyle.FontBold = Janus.Windows.Schedule.TriState.[True]
        Me.Calendar1.HeadersFormatStyle.ForeColor = System.Drawing.Color.DarkBlue
        Me.Calendar1.Location = New System.Drawing.Point(0, 28)
        Me.Calendar1.MonthBackgroundStyle.BackColor = System.Drawing.Color.FromArgb(197, 221, 250)
        Me.Calendar1.MonthBackgroundStyle.BackColorGradient = System.Drawing.Color.FromArgb(128, 167, 225)
        Me.Calendar1.MonthBackgroundStyle.BackgroundGradientMode = Janus.Windows.Schedule.BackgroundGradientMode.BackwardDiagonal
        Me.Calendar1.MonthBackgroundStyle.ForeColor = System.Drawing.Color.Navy
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.Size = New System.Drawing.Size(148, 400)
        Me.Calendar1.TabIndex = 6
        Me.Calendar1.Visible = False
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNew, Me.CommandDelete, Me.CommandEdit})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenuGrid})
        Me.UiCommandManager1.Id = New System.Guid("dd3d7b0e-cbde-4843-b390-46c1730b2ad7")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'UiContextMenuGrid
        '
        Me.UiContextMenuGrid.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuGrid.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNew1, Me.CommandEdit1, Me.CommandDelete1})
        Me.UiContextMenuGrid.Key = "ContextMenuGrid"
        '
        'CommandNew1
        '
        Me.CommandNew1.Key = "CommandNew"
        Me.CommandNew1.Name = "CommandNew1"
        '
        'CommandEdit1
        '
        Me.CommandEdit1.Key = "CommandEdit"
        Me.CommandEdit1.Name = "CommandEdit1"
        '
        'CommandDelete1
        '
        Me.CommandDelete1.Key = "CommandDelete"
        Me.CommandDelete1.Name = "CommandDelete1"
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.UiCommandManager1
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNew3, Me.CommandEdit3, Me.CommandDelete3})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(196, 28)
        Me.UiCommandBar1.Text = "CommandBar1"
        Me.UiCommandBar1.Visible = False
        '
        'CommandNew3
        '
        Me.CommandNew3.Key = "CommandNew"
        Me.CommandNew3.Name = "CommandNew3"
        '
        'CommandEdit3
        '
        Me.CommandEdit3.Key = "CommandEdit"
        Me.CommandEdit3.Name = "CommandEdit3"
        '
        'CommandDelete3
        '
        Me.CommandDelete3.Key = "CommandDelete"
        Me.CommandDelete3.Name = "CommandDelete3"
        '
        'CommandNew
        '
        Me.CommandNew.Icon = CType(resources.GetObject("CommandNew.Icon"), System.Drawing.Icon)
        Me.CommandNew.Key = "CommandNew"
        Me.CommandNew.Name = "CommandNew"
        Me.CommandNew.Text = "New"
        '
        'CommandDelete
        '
        Me.CommandDelete.Icon = CType(resources.GetObject("CommandDelete.Icon"), System.Drawing.Icon)
        Me.CommandDelete.Key = "CommandDelete"
        Me.CommandDelete.Name = "CommandDelete"
        Me.CommandDelete.Text = "Delete"
        '
        'CommandEdit
        '
        Me.CommandEdit.Icon = CType(resources.GetObject("CommandEdit.Icon"), System.Drawing.Icon)
        Me.CommandEdit.Key = "CommandEdit"
        Me.CommandEdit.Name = "CommandEdit"
        Me.CommandEdit.Text = "Edit"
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
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.FormatStyle.BackColor = System.Drawing.Color.FromArgb(238, 152, 25)
        Me.TopRebar1.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(250, 224, 139)
        Me.TopRebar1.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(208, 28)
        '
        'CommandNew2
        '
        Me.CommandNew2.Key = "CommandNew"
        Me.CommandNew2.Name = "CommandNew2"
        '
        'CommandEdit2
        '
        Me.CommandEdit2.Key = "CommandEdit"
        Me.CommandEdit2.Name = "CommandEdit2"
        '
        'CommandDelete2
        '
        Me.CommandDelete2.Key = "CommandDelete"
        Me.CommandDelete2.Name = "CommandDelete2"
        '
        'BtnOkDate
        '
        Me.BtnOkDate.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnOkDate.Location = New System.Drawing.Point(0, 426)
        Me.BtnOkDate.Name = "BtnOkDate"
        Me.BtnOkDate.Size = New System.Drawing.Size(208, 23)
        Me.BtnOkDate.TabIndex = 9
        Me.BtnOkDate.Text = "OK"
        Me.BtnOkDate.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UserControlInfoGrid
        '
        Me.BackColor = System.Drawing.Color.FromArgb(238, 152, 25)
        Me.Controls.Add(Me.BtnOkDate)
        Me.Controls.Add(Me.Calendar1)
        Me.Controls.Add(Me.GridEXInfo)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "UserControlInfoGrid"
        Me.Size = New System.Drawing.Size(208, 449)
        CType(Me.GridEXInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calendar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridEXInfo As Janus.Windows.GridEX.GridEX
    Friend WithEvents Calendar1 As Janus.Windows.Schedule.Calendar
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents CommandNew As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNew1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEdit As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEdit1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNew2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEdit2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuGrid As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents CommandNew3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BtnOkDate As Janus.Windows.EditControls.UIButton
    Friend WithEvents CommandEdit3 As Janus.Windows.UI.CommandBars.UICommand
End Class
