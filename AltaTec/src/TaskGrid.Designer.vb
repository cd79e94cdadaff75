<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskGrid
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GridEXTask As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelTask As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelGrid As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelGridContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelDetail As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelDetailContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents txtTaskDescription As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_modifiedBy As System.Windows.Forms.Label
    Friend WithEvents lbl_AssignedTo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ModDate As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Created As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandNew As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNew1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPreview As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandFind As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandFind1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents GridEXPrintDocument1 As Janus.Windows.GridEX.GridEXPrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents CommandUser As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRefresh As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRefresh1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents lbl_ProjectName As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label




    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaskGrid))
        Me.GridEXTask = New Janus.Windows.GridEX.GridEX
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelTask = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelGrid = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelGridContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanelDetail = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelDetailContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.lbl_ProjectName = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbl_Created = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Lbl_ModDate = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_AssignedTo = New System.Windows.Forms.Label
        Me.lbl_modifiedBy = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTaskDescription = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandNew1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrint1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandRefresh1 = New Janus.Windows.UI.CommandBars.UICommand("CommandRefresh")
        Me.CommandDelete1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandFind1 = New Janus.Windows.UI.CommandBars.UICommand("CommandFind")
        Me.Separator4 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNew = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandPrint = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandPreview = New Janus.Windows.UI.CommandBars.UICommand("CommandPreview")
        Me.CommandDelete = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.CommandFind = New Janus.Windows.UI.CommandBars.UICommand("CommandFind")
        Me.CommandUser = New Janus.Windows.UI.CommandBars.UICommand("CommandUser")
        Me.CommandRefresh = New Janus.Windows.UI.CommandBars.UICommand("CommandRefresh")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.GridEXPrintDocument1 = New Janus.Windows.GridEX.GridEXPrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.GridEXTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelTask.SuspendLayout()
        CType(Me.uiPanelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelGrid.SuspendLayout()
        Me.uiPanelGridContainer.SuspendLayout()
        CType(Me.uiPanelDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelDetail.SuspendLayout()
        Me.uiPanelDetailContainer.SuspendLayout()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridEXTask
        '
        Me.GridEXTask.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXTask.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEXTask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXTask.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXTask.EmptyRows = True
        Me.GridEXTask.ExternalImageList = Me.ImageList1
        Me.GridEXTask.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXTask.GridLines = Janus.Windows.GridEX.GridLines.Both
        Me.GridEXTask.Location = New System.Drawing.Point(0, 0)
        Me.GridEXTask.Name = "GridEXTask"
        Me.GridEXTask.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEXTask.Size = New System.Drawing.Size(504, 172)
        Me.GridEXTask.TabIndex = 0
        Me.GridEXTask.VisualStyle = CType(2, Janus.Windows.GridEX.VisualStyle)
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelTask.Id = New System.Guid("a8b73503-6314-47cf-9b65-3b9b3ddd1d3b")
        Me.uiPanelTask.StaticGroup = True
        Me.uiPanelGrid.Id = New System.Guid("adb5b7a0-5455-43b3-9425-f0f8fadbd00f")
        Me.uiPanelTask.Panels.Add(Me.uiPanelGrid)
        Me.uiPanelDetail.Id = New System.Guid("7e217ac5-57f3-430b-9e41-3fe46a022205")
        Me.uiPanelTask.Panels.Add(Me.uiPanelDetail)
        Me.UiPanelManager1.Panels.Add(Me.uiPanelTask)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a8b73503-6314-47cf-9b65-3b9b3ddd1d3b"), CType(0, Janus.Windows.UI.Dock.PanelGroupStyle), CType(4, Janus.Windows.UI.Dock.PanelDockStyle), True, New System.Drawing.Size(506, 440), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("adb5b7a0-5455-43b3-9425-f0f8fadbd00f"), New System.Guid("a8b73503-6314-47cf-9b65-3b9b3ddd1d3b"), 195, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("7e217ac5-57f3-430b-9e41-3fe46a022205"), New System.Guid("a8b73503-6314-47cf-9b65-3b9b3ddd1d3b"), 241, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a8b73503-6314-47cf-9b65-3b9b3ddd1d3b"), CType(0, Janus.Windows.UI.Dock.PanelGroupStyle), True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("adb5b7a0-5455-43b3-9425-f0f8fadbd00f"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("7e217ac5-57f3-430b-9e41-3fe46a022205"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        Me.uiPanelTask.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelTask.Location = New System.Drawing.Point(3, 29)
        Me.uiPanelTask.Name = "uiPanelTask"
        Me.uiPanelTask.Size = New System.Drawing.Size(506, 440)
        Me.uiPanelTask.TabIndex = 4
        Me.uiPanelTask.Text = "Task"
        '
        'uiPanelGrid
        '
        Me.uiPanelGrid.CaptionFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uiPanelGrid.CaptionFormatStyle.BackColorGradient = System.Drawing.Color.Navy
        Me.uiPanelGrid.CaptionFormatStyle.FontBold = Janus.Windows.UI.TriState.True
        Me.uiPanelGrid.CaptionFormatStyle.FontSize = 10.0!
        Me.uiPanelGrid.CaptionFormatStyle.ForeColor = System.Drawing.Color.White
        Me.uiPanelGrid.InnerContainer = Me.uiPanelGridContainer
        Me.uiPanelGrid.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelGrid.Name = "uiPanelGrid"
        Me.uiPanelGrid.Size = New System.Drawing.Size(506, 196)
        Me.uiPanelGrid.TabIndex = 4
        Me.uiPanelGrid.Text = "Tasks"
        '
        'uiPanelGridContainer
        '
        Me.uiPanelGridContainer.Controls.Add(Me.GridEXTask)
        Me.uiPanelGridContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPanelGridContainer.Name = "uiPanelGridContainer"
        Me.uiPanelGridContainer.Size = New System.Drawing.Size(504, 172)
        Me.uiPanelGridContainer.TabIndex = 0
        '
        'uiPanelDetail
        '
        Me.uiPanelDetail.BackColor = System.Drawing.SystemColors.ControlDark
        Me.uiPanelDetail.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelDetail.InnerContainer = Me.uiPanelDetailContainer
        Me.uiPanelDetail.Location = New System.Drawing.Point(0, 200)
        Me.uiPanelDetail.Name = "uiPanelDetail"
        Me.uiPanelDetail.Size = New System.Drawing.Size(506, 240)
        Me.uiPanelDetail.TabIndex = 4
        Me.uiPanelDetail.Text = "Details"
        '
        'uiPanelDetailContainer
        '
        Me.uiPanelDetailContainer.BackColor = System.Drawing.SystemColors.Control
        Me.uiPanelDetailContainer.Controls.Add(Me.lbl_ProjectName)
        Me.uiPanelDetailContainer.Controls.Add(Me.Label6)
        Me.uiPanelDetailContainer.Controls.Add(Me.lbl_Created)
        Me.uiPanelDetailContainer.Controls.Add(Me.Label5)
        Me.uiPanelDetailContainer.Controls.Add(Me.Lbl_ModDate)
        Me.uiPanelDetailContainer.Controls.Add(Me.Label3)
        Me.uiPanelDetailContainer.Controls.Add(Me.lbl_AssignedTo)
        Me.uiPanelDetailContainer.Controls.Add(Me.lbl_modifiedBy)
        Me.uiPanelDetailContainer.Controls.Add(Me.Label2)
        Me.uiPanelDetailContainer.Controls.Add(Me.Label1)
        Me.uiPanelDetailContainer.Controls.Add(Me.txtTaskDescription)
        Me.uiPanelDetailContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelDetailContainer.Name = "uiPanelDetailContainer"
        Me.uiPanelDetailContainer.Size = New System.Drawing.Size(504, 238)
        Me.uiPanelDetailContainer.TabIndex = 0
        '
        'lbl_ProjectName
        '
        Me.lbl_ProjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProjectName.Location = New System.Drawing.Point(96, 8)
        Me.lbl_ProjectName.Name = "lbl_ProjectName"
        Me.lbl_ProjectName.Size = New System.Drawing.Size(152, 16)
        Me.lbl_ProjectName.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Task for:"
        '
        'lbl_Created
        '
        Me.lbl_Created.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Created.Location = New System.Drawing.Point(336, 40)
        Me.lbl_Created.Name = "lbl_Created"
        Me.lbl_Created.Size = New System.Drawing.Size(152, 16)
        Me.lbl_Created.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(256, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Create Date:"
        '
        'Lbl_ModDate
        '
        Me.Lbl_ModDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_ModDate.Location = New System.Drawing.Point(96, 40)
        Me.Lbl_ModDate.Name = "Lbl_ModDate"
        Me.Lbl_ModDate.Size = New System.Drawing.Size(152, 16)
        Me.Lbl_ModDate.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Modified Date:"
        '
        'lbl_AssignedTo
        '
        Me.lbl_AssignedTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AssignedTo.Location = New System.Drawing.Point(336, 24)
        Me.lbl_AssignedTo.Name = "lbl_AssignedTo"
        Me.lbl_AssignedTo.Size = New System.Drawing.Size(160, 16)
        Me.lbl_AssignedTo.TabIndex = 4
        '
        'lbl_modifiedBy
        '
        Me.lbl_modifiedBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_modifiedBy.Location = New System.Drawing.Point(96, 24)
        Me.lbl_modifiedBy.Name = "lbl_modifiedBy"
        Me.lbl_modifiedBy.Size = New System.Drawing.Size(152, 16)
        Me.lbl_modifiedBy.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(256, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Assigned To:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Modified By:"
        '
        'txtTaskDescription
        '
        Me.txtTaskDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTaskDescription.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtTaskDescription.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtTaskDescription.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.None
        Me.txtTaskDescription.Location = New System.Drawing.Point(8, 64)
        Me.txtTaskDescription.Multiline = True
        Me.txtTaskDescription.Name = "txtTaskDescription"
        Me.txtTaskDescription.ReadOnly = True
        Me.txtTaskDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTaskDescription.Size = New System.Drawing.Size(488, 168)
        Me.txtTaskDescription.TabIndex = 0
        Me.txtTaskDescription.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtTaskDescription.VisualStyle = CType(2, Janus.Windows.GridEX.VisualStyle)
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManager1.CommandBarsFormatStyle.FontBold = Janus.Windows.UI.TriState.False
        Me.UiCommandManager1.CommandBarsFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNew, Me.CommandPrint, Me.CommandPreview, Me.CommandDelete, Me.CommandFind, Me.CommandUser, Me.CommandRefresh})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.Id = New System.Guid("085b5274-129d-439e-9553-1045afdce9bc")
        Me.UiCommandManager1.LargeImageSize = New System.Drawing.Size(32, 32)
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
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNew1, Me.Separator1, Me.CommandPrint1, Me.Separator2, Me.CommandRefresh1, Me.CommandDelete1, Me.Separator3, Me.CommandFind1, Me.Separator4})
        Me.UiCommandBar1.ForeColor = System.Drawing.Color.Black
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(346, 26)
        Me.UiCommandBar1.TabIndex = 0
        Me.UiCommandBar1.Text = "CommandBar1"
        '
        'CommandNew1
        '
        Me.CommandNew1.Key = "CommandNew"
        Me.CommandNew1.Name = "CommandNew1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'CommandPrint1
        '
        Me.CommandPrint1.Key = "CommandPrint"
        Me.CommandPrint1.Name = "CommandPrint1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'CommandRefresh1
        '
        Me.CommandRefresh1.Key = "CommandRefresh"
        Me.CommandRefresh1.Name = "CommandRefresh1"
        '
        'CommandDelete1
        '
        Me.CommandDelete1.Key = "CommandDelete"
        Me.CommandDelete1.Name = "CommandDelete1"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'CommandFind1
        '
        Me.CommandFind1.Key = "CommandFind"
        Me.CommandFind1.Name = "CommandFind1"
        '
        'Separator4
        '
        Me.Separator4.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator4.Key = "Separator"
        Me.Separator4.Name = "Separator4"
        '
        'CommandNew
        '
        Me.CommandNew.Image = CType(resources.GetObject("CommandNew.Image"), System.Drawing.Image)
        Me.CommandNew.Key = "CommandNew"
        Me.CommandNew.Name = "CommandNew"
        Me.CommandNew.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.Black
        Me.CommandNew.Text = "New Task"
        '
        'CommandPrint
        '
        Me.CommandPrint.Icon = CType(resources.GetObject("CommandPrint.Icon"), System.Drawing.Icon)
        Me.CommandPrint.Key = "CommandPrint"
        Me.CommandPrint.Name = "CommandPrint"
        Me.CommandPrint.Text = "Print"
        '
        'CommandPreview
        '
        Me.CommandPreview.Key = "CommandPreview"
        Me.CommandPreview.Name = "CommandPreview"
        Me.CommandPreview.Text = "Preview"
        '
        'CommandDelete
        '
        Me.CommandDelete.Icon = CType(resources.GetObject("CommandDelete.Icon"), System.Drawing.Icon)
        Me.CommandDelete.Key = "CommandDelete"
        Me.CommandDelete.Name = "CommandDelete"
        Me.CommandDelete.Text = "Delete"
        '
        'CommandFind
        '
        Me.CommandFind.Checked = Janus.Windows.UI.InheritableBoolean.[False]
        Me.CommandFind.CommandType = CType(2, Janus.Windows.UI.CommandBars.CommandType)
        Me.CommandFind.Image = CType(resources.GetObject("CommandFind.Image"), System.Drawing.Image)
        Me.CommandFind.Key = "CommandFind"
        Me.CommandFind.Name = "CommandFind"
        Me.CommandFind.Text = "Find"
        '
        'CommandUser
        '
        Me.CommandUser.Image = CType(resources.GetObject("CommandUser.Image"), System.Drawing.Image)
        Me.CommandUser.Key = "CommandUser"
        Me.CommandUser.Name = "CommandUser"
        Me.CommandUser.Text = "Add User"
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
        Me.TopRebar1.Size = New System.Drawing.Size(512, 26)
        Me.TopRebar1.TabIndex = 5
        '
        'GridEXPrintDocument1
        '
        Me.GridEXPrintDocument1.GridEX = Me.GridEXTask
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
        'TaskGrid
        '
        Me.Controls.Add(Me.uiPanelTask)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "TaskGrid"
        Me.Size = New System.Drawing.Size(512, 472)
        CType(Me.GridEXTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelTask.ResumeLayout(False)
        CType(Me.uiPanelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelGrid.ResumeLayout(False)
        Me.uiPanelGridContainer.ResumeLayout(False)
        CType(Me.uiPanelDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelDetail.ResumeLayout(False)
        Me.uiPanelDetailContainer.ResumeLayout(False)
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
