<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandNewTask As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewTask1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRefresh As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRefresh1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Schedule1 As Janus.Windows.Schedule.Schedule
    Friend WithEvents Calendar1 As Janus.Windows.Schedule.Calendar
    Friend WithEvents SchedulePrintDocument1 As Janus.Windows.Schedule.SchedulePrintDocument
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaskCalendar))
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandNewTask1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewTask")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrint1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandRefresh1 = New Janus.Windows.UI.CommandBars.UICommand("CommandRefresh")
        Me.CommandDelete1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewTask = New Janus.Windows.UI.CommandBars.UICommand("CommandNewTask")
        Me.CommandPrint = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandRefresh = New Janus.Windows.UI.CommandBars.UICommand("CommandRefresh")
        Me.CommandDelete = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.Schedule1 = New Janus.Windows.Schedule.Schedule
        Me.Calendar1 = New Janus.Windows.Schedule.Calendar
        Me.SchedulePrintDocument1 = New Janus.Windows.Schedule.SchedulePrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.Schedule1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calendar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.AllowCustomize = Janus.Windows.UI.InheritableBoolean.[False]
        Me.UiCommandManager1.AlwaysShowFullMenus = True
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewTask, Me.CommandPrint, Me.CommandRefresh, Me.CommandDelete})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.Id = New System.Guid("219d182e-327a-49be-9525-01eb57a063ee")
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
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewTask1, Me.Separator1, Me.CommandPrint1, Me.Separator2, Me.CommandRefresh1, Me.CommandDelete1, Me.Separator3})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(150, 26)
        Me.UiCommandBar1.TabIndex = 0
        Me.UiCommandBar1.Text = "CommandBar1"
        '
        'CommandNewTask1
        '
        Me.CommandNewTask1.Key = "CommandNewTask"
        Me.CommandNewTask1.Name = "CommandNewTask1"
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
        'CommandNewTask
        '
        Me.CommandNewTask.Icon = CType(resources.GetObject("CommandNewTask.Icon"), System.Drawing.Icon)
        Me.CommandNewTask.Key = "CommandNewTask"
        Me.CommandNewTask.Name = "CommandNewTask"
        Me.CommandNewTask.Text = "New Task"
        '
        'CommandPrint
        '
        Me.CommandPrint.Icon = CType(resources.GetObject("CommandPrint.Icon"), System.Drawing.Icon)
        Me.CommandPrint.Key = "CommandPrint"
        Me.CommandPrint.Name = "CommandPrint"
        Me.CommandPrint.Text = "Print"
        '
        'CommandRefresh
        '
        Me.CommandRefresh.Icon = CType(resources.GetObject("CommandRefresh.Icon"), System.Drawing.Icon)
        Me.CommandRefresh.Key = "CommandRefresh"
        Me.CommandRefresh.Name = "CommandRefresh"
        Me.CommandRefresh.Text = "Refresh"
        '
        'CommandDelete
        '
        Me.CommandDelete.Icon = CType(resources.GetObject("CommandDelete.Icon"), System.Drawing.Icon)
        Me.CommandDelete.Key = "CommandDelete"
        Me.CommandDelete.Name = "CommandDelete"
        Me.CommandDelete.Text = "Delete"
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
        Me.TopRebar1.Size = New System.Drawing.Size(544, 26)
        Me.TopRebar1.TabIndex = 0
        '
        'Schedule1
        '
        Me.Schedule1.Date = New Date(2004, 11, 5, 0, 0, 0, 0)
        Me.Schedule1.Dates.Add(New Date(2004, 11, 5, 0, 0, 0, 0))
        Me.Schedule1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Schedule1.ForeColor = System.Drawing.Color.Black
        Me.Schedule1.Location = New System.Drawing.Point(0, 26)
        Me.Schedule1.Name = "Schedule1"
        Me.Schedule1.Size = New System.Drawing.Size(367, 454)
        Me.Schedule1.TabIndex = 2
        Me.Schedule1.VisualStyle = Janus.Windows.Schedule.VisualStyle.Office2003
        Me.Schedule1.VisualStyleAreas.AllDayAreaStyle = Janus.Windows.Schedule.VisualStyle.Office2003
        Me.Schedule1.VisualStyleAreas.AppointmentsBorder = Janus.Windows.Schedule.VisualStyle.Office2003
        '
        'Calendar1
        '
        Me.Calendar1.AllowDrop = True
        Me.Calendar1.CurrentDate = New Date(2004, 11, 5, 0, 0, 0, 0)
        Me.Calendar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Calendar1.FirstMonth = New Date(2004, 11, 1, 0, 0, 0, 0)
        Me.Calendar1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar1.ForeColor = System.Drawing.Color.Black
        Me.Calendar1.HideSelection = Janus.Windows.Schedule.HideSelection.HighlightInactive
        Me.Calendar1.Location = New System.Drawing.Point(367, 26)
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.Schedule = Me.Schedule1
        Me.Calendar1.SelectionStyle = Janus.Windows.Schedule.CalendarSelectionStyle.Week
        Me.Calendar1.Size = New System.Drawing.Size(177, 310)
        Me.Calendar1.TabIndex = 4
        Me.Calendar1.VisualStyle = Janus.Windows.Schedule.VisualStyle.Office2003
        '
        'SchedulePrintDocument1
        '
        Me.SchedulePrintDocument1.FooterRight = "11/5/2004"
        Me.SchedulePrintDocument1.Schedule = Me.Schedule1
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'TaskCalendar
        '
        Me.Controls.Add(Me.Schedule1)
        Me.Controls.Add(Me.Calendar1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "TaskCalendar"
        Me.Size = New System.Drawing.Size(544, 480)
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.Schedule1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calendar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
