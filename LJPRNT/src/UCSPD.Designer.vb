<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCSPD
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCSPD))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelSPD = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanelReports = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelReportsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.Pcl2pdfDevLib1 = New AxPCL2PDFDEVLIBLib.AxPcl2pdfDevLib
        Me.GridEXSPD = New Janus.Windows.GridEX.GridEX
        Me.AxR1winCtrl1 = New AxR1AXCTRLLib.AxR1winCtrl
        Me.uiPanelAction = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelActionContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.PictureBoxStatus = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnRefresh = New Janus.Windows.EditControls.UIButton
        Me.btnUsers = New Janus.Windows.EditControls.UIButton
        Me.btnPDF = New Janus.Windows.EditControls.UIButton
        Me.btnZIP = New Janus.Windows.EditControls.UIButton
        Me.btnPrint = New Janus.Windows.EditControls.UIButton
        Me.btnTrash = New Janus.Windows.EditControls.UIButton
        Me.btnEmail = New Janus.Windows.EditControls.UIButton
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelSPD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelSPD.SuspendLayout()
        CType(Me.uiPanelReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelReports.SuspendLayout()
        Me.uiPanelReportsContainer.SuspendLayout()
        CType(Me.Pcl2pdfDevLib1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXSPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxR1winCtrl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelAction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelAction.SuspendLayout()
        Me.uiPanelActionContainer.SuspendLayout()
        CType(Me.PictureBoxStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(246, 245, 243)
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelSPD.Id = New System.Guid("0f7fbe64-a2fa-4043-97cb-05359d053969")
        Me.uiPanelSPD.StaticGroup = True
        Me.uiPanelReports.Id = New System.Guid("8172428f-6219-4454-b1f2-3326d047c8ae")
        Me.uiPanelSPD.Panels.Add(Me.uiPanelReports)
        Me.uiPanelAction.Id = New System.Guid("826ecc3a-c961-4f54-afef-133475398c6c")
        Me.uiPanelSPD.Panels.Add(Me.uiPanelAction)
        Me.UiPanelManager1.Panels.Add(Me.uiPanelSPD)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("0f7fbe64-a2fa-4043-97cb-05359d053969"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(608, 554), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8172428f-6219-4454-b1f2-3326d047c8ae"), New System.Guid("0f7fbe64-a2fa-4043-97cb-05359d053969"), 478, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("826ecc3a-c961-4f54-afef-133475398c6c"), New System.Guid("0f7fbe64-a2fa-4043-97cb-05359d053969"), 120, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("0f7fbe64-a2fa-4043-97cb-05359d053969"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8172428f-6219-4454-b1f2-3326d047c8ae"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("826ecc3a-c961-4f54-afef-133475398c6c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelSPD
        '
        Me.uiPanelSPD.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelSPD.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles
        Me.uiPanelSPD.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelSPD.Name = "uiPanelSPD"
        Me.uiPanelSPD.Size = New System.Drawing.Size(608, 554)
        Me.uiPanelSPD.TabIndex = 4
        Me.uiPanelSPD.Text = "Reports"
        '
        'uiPanelReports
        '
        Me.uiPanelReports.InnerContainer = Me.uiPanelReportsContainer
        Me.uiPanelReports.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelReports.Name = "uiPanelReports"
        Me.uiPanelReports.Size = New System.Drawing.Size(483, 554)
        Me.uiPanelReports.TabIndex = 4
        Me.uiPanelReports.Text = "Reports"
        '
        'uiPanelReportsContainer
        '
        Me.uiPanelReportsContainer.Controls.Add(Me.Pcl2pdfDevLib1)
        Me.uiPanelReportsContainer.Controls.Add(Me.GridEXSPD)
        Me.uiPanelReportsContainer.Controls.Add(Me.AxR1winCtrl1)
        Me.uiPanelReportsContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPanelReportsContainer.Name = "uiPanelReportsContainer"
        Me.uiPanelReportsContainer.Size = New System.Drawing.Size(481, 530)
        Me.uiPanelReportsContainer.TabIndex = 0
        '
        'Pcl2pdfDevLib1
        '
        Me.Pcl2pdfDevLib1.Enabled = True
        Me.Pcl2pdfDevLib1.Location = New System.Drawing.Point(112, 32)
        Me.Pcl2pdfDevLib1.Name = "Pcl2pdfDevLib1"
        Me.Pcl2pdfDevLib1.OcxState = CType(resources.GetObject("Pcl2pdfDevLib1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Pcl2pdfDevLib1.Size = New System.Drawing.Size(100, 50)
        Me.Pcl2pdfDevLib1.TabIndex = 2
        '
        'GridEXSPD
        '
        Me.GridEXSPD.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXSPD.AlternatingColors = True
        Me.GridEXSPD.ColumnAutoResize = True
        Me.GridEXSPD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXSPD.FilterMode = Janus.Windows.GridEX.FilterMode.Manual
        Me.GridEXSPD.FilterRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.GridEXSPD.FilterRowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXSPD.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
        Me.GridEXSPD.Location = New System.Drawing.Point(0, 0)
        Me.GridEXSPD.Name = "GridEXSPD"
        Me.GridEXSPD.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEXSPD.Size = New System.Drawing.Size(481, 530)
        Me.GridEXSPD.TabIndex = 0
        Me.GridEXSPD.VisualStyle = Janus.Windows.GridEX.VisualStyle.VS2005
        '
        'AxR1winCtrl1
        '
        Me.AxR1winCtrl1.Enabled = True
        Me.AxR1winCtrl1.Location = New System.Drawing.Point(256, 192)
        Me.AxR1winCtrl1.Name = "AxR1winCtrl1"
        Me.AxR1winCtrl1.OcxState = CType(resources.GetObject("AxR1winCtrl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxR1winCtrl1.Size = New System.Drawing.Size(192, 192)
        Me.AxR1winCtrl1.TabIndex = 14
        '
        'uiPanelAction
        '
        Me.uiPanelAction.InnerContainer = Me.uiPanelActionContainer
        Me.uiPanelAction.Location = New System.Drawing.Point(487, 0)
        Me.uiPanelAction.Name = "uiPanelAction"
        Me.uiPanelAction.Size = New System.Drawing.Size(121, 554)
        Me.uiPanelAction.TabIndex = 4
        Me.uiPanelAction.Text = "Action"
        '
        'uiPanelActionContainer
        '
        Me.uiPanelActionContainer.AutoScroll = True
        Me.uiPanelActionContainer.Controls.Add(Me.PictureBoxStatus)
        Me.uiPanelActionContainer.Controls.Add(Me.Label1)
        Me.uiPanelActionContainer.Controls.Add(Me.btnRefresh)
        Me.uiPanelActionContainer.Controls.Add(Me.btnUsers)
        Me.uiPanelActionContainer.Controls.Add(Me.btnPDF)
        Me.uiPanelActionContainer.Controls.Add(Me.btnZIP)
        Me.uiPanelActionContainer.Controls.Add(Me.btnPrint)
        Me.uiPanelActionContainer.Controls.Add(Me.btnTrash)
        Me.uiPanelActionContainer.Controls.Add(Me.btnEmail)
        Me.uiPanelActionContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiPanelActionContainer.Name = "uiPanelActionContainer"
        Me.uiPanelActionContainer.Size = New System.Drawing.Size(119, 530)
        Me.uiPanelActionContainer.TabIndex = 0
        '
        'PictureBoxStatus
        '
        Me.PictureBoxStatus.Image = My.Resources.status_anim
        Me.PictureBoxStatus.Location = New System.Drawing.Point(16, 447)
        Me.PictureBoxStatus.Name = "PictureBoxStatus"
        Me.PictureBoxStatus.Size = New System.Drawing.Size(82, 12)
        Me.PictureBoxStatus.TabIndex = 14
        Me.PictureBoxStatus.TabStop = False
        Me.PictureBoxStatus.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(0, 408)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 23)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Refresh"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnRefresh
        '
        Me.btnRefresh.Enabled = False
        Me.btnRefresh.Icon = CType(resources.GetObject("btnRefresh.Icon"), System.Drawing.Icon)
        Me.btnRefresh.Location = New System.Drawing.Point(88, 408)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(24, 24)
        Me.btnRefresh.TabIndex = 12
        Me.btnRefresh.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnUsers
        '
        Me.btnUsers.AllowDrop = True
        Me.btnUsers.Enabled = False
        Me.btnUsers.Icon = CType(resources.GetObject("btnUsers.Icon"), System.Drawing.Icon)
        Me.btnUsers.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnUsers.Location = New System.Drawing.Point(24, 328)
        Me.btnUsers.Name = "btnUsers"
        Me.btnUsers.Size = New System.Drawing.Size(75, 64)
        Me.btnUsers.TabIndex = 11
        Me.btnUsers.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnPDF
        '
        Me.btnPDF.AllowDrop = True
        Me.btnPDF.Enabled = False
        Me.btnPDF.Icon = CType(resources.GetObject("btnPDF.Icon"), System.Drawing.Icon)
        Me.btnPDF.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnPDF.Location = New System.Drawing.Point(24, 264)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(75, 64)
        Me.btnPDF.TabIndex = 10
        Me.btnPDF.ToolTipText = "Convert to PDF"
        Me.btnPDF.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnZIP
        '
        Me.btnZIP.AllowDrop = True
        Me.btnZIP.Enabled = False
        Me.btnZIP.Icon = CType(resources.GetObject("btnZIP.Icon"), System.Drawing.Icon)
        Me.btnZIP.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnZIP.Location = New System.Drawing.Point(24, 200)
        Me.btnZIP.Name = "btnZIP"
        Me.btnZIP.Size = New System.Drawing.Size(75, 64)
        Me.btnZIP.TabIndex = 9
        Me.btnZIP.ToolTipText = "ZIP Spoolfile"
        Me.btnZIP.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnPrint
        '
        Me.btnPrint.AllowDrop = True
        Me.btnPrint.Enabled = False
        Me.btnPrint.Icon = CType(resources.GetObject("btnPrint.Icon"), System.Drawing.Icon)
        Me.btnPrint.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnPrint.Location = New System.Drawing.Point(24, 136)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 64)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.ToolTipText = "Print Spoolfile"
        Me.btnPrint.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnTrash
        '
        Me.btnTrash.AllowDrop = True
        Me.btnTrash.Enabled = False
        Me.btnTrash.Icon = CType(resources.GetObject("btnTrash.Icon"), System.Drawing.Icon)
        Me.btnTrash.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnTrash.Location = New System.Drawing.Point(24, 8)
        Me.btnTrash.Name = "btnTrash"
        Me.btnTrash.Size = New System.Drawing.Size(75, 64)
        Me.btnTrash.TabIndex = 7
        Me.btnTrash.ToolTipText = "Delete Spoolfile"
        Me.btnTrash.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnEmail
        '
        Me.btnEmail.AllowDrop = True
        Me.btnEmail.Enabled = False
        Me.btnEmail.Icon = CType(resources.GetObject("btnEmail.Icon"), System.Drawing.Icon)
        Me.btnEmail.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnEmail.Location = New System.Drawing.Point(24, 72)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(75, 64)
        Me.btnEmail.TabIndex = 6
        Me.btnEmail.ToolTipText = "Email Spoolfile"
        Me.btnEmail.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UCSPD
        '
        Me.Controls.Add(Me.uiPanelSPD)
        Me.Name = "UCSPD"
        Me.Size = New System.Drawing.Size(614, 560)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelSPD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelSPD.ResumeLayout(False)
        CType(Me.uiPanelReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelReports.ResumeLayout(False)
        Me.uiPanelReportsContainer.ResumeLayout(False)
        CType(Me.Pcl2pdfDevLib1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXSPD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxR1winCtrl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelAction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelAction.ResumeLayout(False)
        Me.uiPanelActionContainer.ResumeLayout(False)
        CType(Me.PictureBoxStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelSPD As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelReports As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelReportsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelAction As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelActionContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridEXSPD As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnRefresh As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnUsers As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnPDF As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnZIP As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnPrint As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnTrash As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnEmail As Janus.Windows.EditControls.UIButton
    Friend WithEvents Pcl2pdfDevLib1 As AxPCL2PDFDEVLIBLib.AxPcl2pdfDevLib
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBoxStatus As System.Windows.Forms.PictureBox
    Friend WithEvents AxR1winCtrl1 As AxR1AXCTRLLib.AxR1winCtrl
End Class
