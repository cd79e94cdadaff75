<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoWin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents cmdOK As System.Windows.Forms.ToolBarButton
    Friend WithEvents cmdCANCEL As System.Windows.Forms.ToolBarButton
    Friend WithEvents imlToolbarIcons As System.Windows.Forms.ImageList
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents UserControlInfoGrid1 As UserControlInfoGrid
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmInfoWin))
        Dim UiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.cmdOK = New System.Windows.Forms.ToolBarButton
        Me.cmdCANCEL = New System.Windows.Forms.ToolBarButton
        Me.imlToolbarIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar
        Me.UserControlInfoGrid1 = New UserControlInfoGrid
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.cmdOK, Me.cmdCANCEL})
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.imlToolbarIcons
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(424, 42)
        Me.ToolBar1.TabIndex = 7
        '
        'cmdOK
        '
        Me.cmdOK.ImageIndex = 0
        Me.cmdOK.Text = "OK"
        '
        'cmdCANCEL
        '
        Me.cmdCANCEL.ImageIndex = 6
        Me.cmdCANCEL.Text = "CANCEL"
        '
        'imlToolbarIcons
        '
        Me.imlToolbarIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.imlToolbarIcons.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlToolbarIcons.ImageStream = CType(resources.GetObject("imlToolbarIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolbarIcons.TransparentColor = System.Drawing.Color.Transparent
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 174)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        UiStatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel1.DrawBorder = False
        UiStatusBarPanel1.Key = ""
        UiStatusBarPanel1.ProgressBarValue = 0
        UiStatusBarPanel1.Width = 403
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel1})
        Me.UiStatusBar1.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.UiStatusBar1.Size = New System.Drawing.Size(424, 23)
        Me.UiStatusBar1.TabIndex = 9
        Me.UiStatusBar1.UseThemes = False
        '
        'UserControlInfoGrid1
        '
        Me.UserControlInfoGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlInfoGrid1.Location = New System.Drawing.Point(0, 42)
        Me.UserControlInfoGrid1.Name = "UserControlInfoGrid1"
        Me.UserControlInfoGrid1.ProgramName = Nothing
        Me.UserControlInfoGrid1.Size = New System.Drawing.Size(424, 132)
        Me.UserControlInfoGrid1.TabIndex = 10
        Me.UserControlInfoGrid1.WhatToList = Nothing
        '
        'frmInfoWin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(424, 197)
        Me.Controls.Add(Me.UserControlInfoGrid1)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmInfoWin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lookup"
        Me.ResumeLayout(False)

    End Sub
End Class
