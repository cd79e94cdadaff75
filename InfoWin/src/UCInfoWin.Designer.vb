Partial Class UCInfoWin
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandOK As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandOK1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandCancel As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandCancel1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNew As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNew1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandChange As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandChange1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrint1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPreview As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPreview1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents GexList As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCInfoWin))
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.CommandOK1 = New Janus.Windows.UI.CommandBars.UICommand("CommandOK")
        Me.CommandCancel1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNew1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandChange1 = New Janus.Windows.UI.CommandBars.UICommand("CommandChange")
        Me.CommandDelete1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPrint1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandPreview1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPreview")
        Me.CommandOK = New Janus.Windows.UI.CommandBars.UICommand("CommandOK")
        Me.CommandCancel = New Janus.Windows.UI.CommandBars.UICommand("CommandCancel")
        Me.CommandNew = New Janus.Windows.UI.CommandBars.UICommand("CommandNew")
        Me.CommandChange = New Janus.Windows.UI.CommandBars.UICommand("CommandChange")
        Me.CommandDelete = New Janus.Windows.UI.CommandBars.UICommand("CommandDelete")
        Me.CommandPrint = New Janus.Windows.UI.CommandBars.UICommand("CommandPrint")
        Me.CommandPreview = New Janus.Windows.UI.CommandBars.UICommand("CommandPreview")
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.GexList = New Janus.Windows.GridEX.GridEX
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1.EditContextMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GexList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiCommandManager1
        '
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        Me.UiCommandManager1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandOK, Me.CommandCancel, Me.CommandNew, Me.CommandChange, Me.CommandDelete, Me.CommandPrint, Me.CommandPreview})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.Id = New System.Guid("bb9df5b8-8fe4-47f6-8854-261df2a956b0")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.UiCommandManager1
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandOK1, Me.CommandCancel1, Me.Separator1, Me.CommandNew1, Me.CommandChange1, Me.CommandDelete1, Me.Separator2, Me.CommandPrint1, Me.CommandPreview1})
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(150, 41)
        Me.UiCommandBar1.TabIndex = 0
        Me.UiCommandBar1.Text = "CommandBar1"
        Me.UiCommandBar1.TextAlign = Janus.Windows.UI.CommandBars.TextAlign.Left
        Me.UiCommandBar1.Visible = False
        Me.UiCommandBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'CommandOK1
        '
        Me.CommandOK1.Key = "CommandOK"
        Me.CommandOK1.Name = "CommandOK1"
        '
        'CommandCancel1
        '
        Me.CommandCancel1.Key = "CommandCancel"
        Me.CommandCancel1.Name = "CommandCancel1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'CommandNew1
        '
        Me.CommandNew1.Key = "CommandNew"
        Me.CommandNew1.Name = "CommandNew1"
        '
        'CommandChange1
        '
        Me.CommandChange1.Key = "CommandChange"
        Me.CommandChange1.Name = "CommandChange1"
        '
        'CommandDelete1
        '
        Me.CommandDelete1.Key = "CommandDelete"
        Me.CommandDelete1.Name = "CommandDelete1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'CommandPrint1
        '
        Me.CommandPrint1.Key = "CommandPrint"
        Me.CommandPrint1.Name = "CommandPrint1"
        '
        'CommandPreview1
        '
        Me.CommandPreview1.Key = "CommandPreview"
        Me.CommandPreview1.Name = "CommandPreview1"
        '
        'CommandOK
        '
        Me.CommandOK.Icon = CType(resources.GetObject("CommandOK.Icon"), System.Drawing.Icon)
        Me.CommandOK.Key = "CommandOK"
        Me.CommandOK.Name = "CommandOK"
        Me.CommandOK.Text = "OK"
        '
        'CommandCancel
        '
        Me.CommandCancel.Icon = CType(resources.GetObject("CommandCancel.Icon"), System.Drawing.Icon)
        Me.CommandCancel.Key = "CommandCancel"
        Me.CommandCancel.Name = "CommandCancel"
        Me.CommandCancel.Text = "Cancel"
        '
        'CommandNew
        '
        Me.CommandNew.Icon = CType(resources.GetObject("CommandNew.Icon"), System.Drawing.Icon)
        Me.CommandNew.Key = "CommandNew"
        Me.CommandNew.Name = "CommandNew"
        Me.CommandNew.Text = "New"
        '
        'CommandChange
        '
        Me.CommandChange.Icon = CType(resources.GetObject("CommandChange.Icon"), System.Drawing.Icon)
        Me.CommandChange.Key = "CommandChange"
        Me.CommandChange.Name = "CommandChange"
        Me.CommandChange.Text = "Change"
        '
        'CommandDelete
        '
        Me.CommandDelete.Icon = CType(resources.GetObject("CommandDelete.Icon"), System.Drawing.Icon)
        Me.CommandDelete.Key = "CommandDelete"
        Me.CommandDelete.Name = "CommandDelete"
        Me.CommandDelete.Text = "Delete"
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
        Me.CommandPreview.Icon = CType(resources.GetObject("CommandPreview.Icon"), System.Drawing.Icon)
        Me.CommandPreview.Key = "CommandPreview"
        Me.CommandPreview.Name = "CommandPreview"
        Me.CommandPreview.Text = "Preview"
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(150, 41)
        Me.TopRebar1.TabIndex = 0
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.TabIndex = 0
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.UiCommandManager1
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.TabIndex = 0
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.TabIndex = 0
        '
        'GexList
        '
        Me.GexList.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GexList.BackColor = System.Drawing.Color.LightYellow
        Me.GexList.BorderStyle = Janus.Windows.GridEX.BorderStyle.FixedSingle
        Me.GexList.CenterSingleCard = False
        Me.GexList.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GexList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GexList.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GexList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GexList.Location = New System.Drawing.Point(0, 0)
        Me.GexList.Name = "GexList"
        Me.GexList.Size = New System.Drawing.Size(368, 273)
        Me.GexList.TabIndex = 6
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 273)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(368, 23)
        Me.UiStatusBar1.TabIndex = 7
        '
        'UCInfoWin
        '
        Me.Controls.Add(Me.TopRebar1)
        Me.Controls.Add(Me.GexList)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Name = "UCInfoWin"
        Me.Size = New System.Drawing.Size(368, 296)
        CType(Me.UiCommandManager1.EditContextMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GexList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
