<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VBFORM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim UiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel3 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(VBFORM))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelInfo = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelInfoContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.UserControlInfoGrid2 = New InfoWin.UserControlInfoGrid()
        Me.uiPanelMain = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPanelProgram = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelProgramContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uiPanelTask = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelTaskContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.TaskGrid1 = New AltaTec.TaskGrid()
        Me.uiPanelDocuments = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelDocumentsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar()
        Me.A6150F011 = New A6150.A6150F01()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelInfo.SuspendLayout()
        Me.uiPanelInfoContainer.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelProgram.SuspendLayout()
        Me.uiPanelProgramContainer.SuspendLayout()
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelTask.SuspendLayout()
        Me.uiPanelTaskContainer.SuspendLayout()
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelDocuments.SuspendLayout()
        Me.uiPanelDocumentsContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(246, Byte), CType(245, Byte), CType(243, Byte))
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
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(200, 491), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(637, 433), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("d4915900-2a7d-4df7-9bee-67fdac3abb44"), New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("e4e7687b-fb80-4c78-9796-ee3c3bab3d58"), New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), -1, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8c1b5ed5-1478-4761-b33c-374683332f52"), New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), -1, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6618aba7-6ef6-49c6-bbf0-96e6cde49d00"), New System.Drawing.Point(330, 237), New System.Drawing.Size(194, 194), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0fe8a3e7-e6bd-4024-80a6-0e3fd34a95c2"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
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
        Me.UserControlInfoGrid2.BackColor = System.Drawing.Color.FromArgb(CType(238, Byte), CType(152, Byte), CType(25, Byte))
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
        Me.uiPanelMain.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.uiPanelMain.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelMain.Name = "uiPanelMain"
        Me.uiPanelMain.SelectedPanel = Me.uiPanelProgram
        Me.uiPanelMain.Size = New System.Drawing.Size(637, 433)
        Me.uiPanelMain.TabIndex = 4
        Me.uiPanelMain.Text = "Main"
        '
        'uiPanelProgram
        '
        Me.uiPanelProgram.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelProgram.InnerContainer = Me.uiPanelProgramContainer
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(167, Byte), CType(225, Byte))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(197, Byte), CType(221, Byte), CType(250, Byte))
        Me.uiPanelProgram.InnerContainerFormatStyle.BackgroundGradientMode = CType(5, Janus.Windows.UI.BackgroundGradientMode)
        Me.uiPanelProgram.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelProgram.Name = "uiPanelProgram"
        Me.uiPanelProgram.Size = New System.Drawing.Size(637, 414)
        Me.uiPanelProgram.TabIndex = 4
        Me.uiPanelProgram.Text = "Program"
        '
        'uiPanelProgramContainer
        '
        Me.uiPanelProgramContainer.Controls.Add(Me.A6150F011)
        Me.uiPanelProgramContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelProgramContainer.Name = "uiPanelProgramContainer"
        Me.uiPanelProgramContainer.Size = New System.Drawing.Size(635, 413)
        Me.uiPanelProgramContainer.TabIndex = 0
        '
        'uiPanelTask
        '
        Me.uiPanelTask.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelTask.InnerContainer = Me.uiPanelTaskContainer
        Me.uiPanelTask.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelTask.Name = "uiPanelTask"
        Me.uiPanelTask.Size = New System.Drawing.Size(637, 414)
        Me.uiPanelTask.TabIndex = 4
        Me.uiPanelTask.Text = "Task"
        '
        'uiPanelTaskContainer
        '
        Me.uiPanelTaskContainer.Controls.Add(Me.TaskGrid1)
        Me.uiPanelTaskContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelTaskContainer.Name = "uiPanelTaskContainer"
        Me.uiPanelTaskContainer.Size = New System.Drawing.Size(635, 413)
        Me.uiPanelTaskContainer.TabIndex = 0
        '
        'TaskGrid1
        '
        Me.TaskGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskGrid1.Location = New System.Drawing.Point(0, 0)
        Me.TaskGrid1.Name = "TaskGrid1"
        Me.TaskGrid1.ProjectName = Nothing
        Me.TaskGrid1.Size = New System.Drawing.Size(635, 413)
        Me.TaskGrid1.TabIndex = 0
        '
        'uiPanelDocuments
        '
        Me.uiPanelDocuments.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelDocuments.Closed = True
        Me.uiPanelDocuments.InnerContainer = Me.uiPanelDocumentsContainer
        Me.uiPanelDocuments.InnerContainerFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(167, Byte), CType(225, Byte))
        Me.uiPanelDocuments.InnerContainerFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(197, Byte), CType(221, Byte), CType(250, Byte))
        Me.uiPanelDocuments.InnerContainerFormatStyle.BackgroundGradientMode = CType(5, Janus.Windows.UI.BackgroundGradientMode)
        Me.uiPanelDocuments.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocuments.Name = "uiPanelDocuments"
        Me.uiPanelDocuments.Size = New System.Drawing.Size(724, 472)
        Me.uiPanelDocuments.TabIndex = 4
        Me.uiPanelDocuments.Text = "Document"
        '
        'uiPanelDocumentsContainer
        '
        Me.uiPanelDocumentsContainer.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelDocumentsContainer.Name = "uiPanelDocumentsContainer"
        Me.uiPanelDocumentsContainer.Size = New System.Drawing.Size(724, 472)
        Me.uiPanelDocumentsContainer.TabIndex = 0
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 439)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        UiStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel1.Key = ""
        UiStatusBarPanel1.PanelType = CType(2, Janus.Windows.UI.StatusBar.StatusBarPanelType)
        UiStatusBarPanel1.ProgressBarValue = 0
        UiStatusBarPanel1.Visible = False
        UiStatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel2.DrawBorder = False
        UiStatusBarPanel2.Key = ""
        UiStatusBarPanel2.ProgressBarValue = 0
        UiStatusBarPanel2.Width = 310
        UiStatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        UiStatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel3.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel3.DrawBorder = False
        UiStatusBarPanel3.Key = ""
        UiStatusBarPanel3.ProgressBarValue = 0
        UiStatusBarPanel3.Text = "UserName"
        UiStatusBarPanel3.Width = 310
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel1, UiStatusBarPanel2, UiStatusBarPanel3})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(643, 23)
        Me.UiStatusBar1.TabIndex = 6
        Me.UiStatusBar1.UseThemes = False
        '
        'A6150F011
        '
        Me.A6150F011.BackColor = System.Drawing.Color.Transparent
        Me.A6150F011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.A6150F011.Location = New System.Drawing.Point(0, 0)
        Me.A6150F011.Name = "A6150F011"
        Me.A6150F011.Size = New System.Drawing.Size(635, 413)
        Me.A6150F011.TabIndex = 0
        '
        'VBFORM
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(643, 462)
        Me.Controls.Add(Me.uiPanelMain)
        Me.Controls.Add(Me.uiPanelInfo)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VBFORM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A6150-Material Maintenance"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelInfo.ResumeLayout(False)
        Me.uiPanelInfoContainer.ResumeLayout(False)
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMain.ResumeLayout(False)
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelProgram.ResumeLayout(False)
        Me.uiPanelProgramContainer.ResumeLayout(False)
        CType(Me.uiPanelTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelTask.ResumeLayout(False)
        Me.uiPanelTaskContainer.ResumeLayout(False)
        CType(Me.uiPanelDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelDocuments.ResumeLayout(False)
        Me.uiPanelDocumentsContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelInfo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelInfoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelMain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelProgram As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelProgramContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelTask As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelTaskContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelDocuments As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelDocumentsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents TaskGrid1 As AltaTec.TaskGrid
    Friend WithEvents A6150F011 As A6150.A6150F01
    Friend WithEvents UserControlInfoGrid2 As InfoWin.UserControlInfoGrid
End Class
