Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainNet))
        Dim Group_Views As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim bbTODAY As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim bbPROD As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim bbMAT As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim bbSTY As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim bbCUST As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem17 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim group As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarItem96 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem97 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem98 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem99 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem100 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem101 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem102 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem103 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem104 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem105 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem106 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem107 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem108 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem109 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem85 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem86 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem87 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem88 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem89 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem90 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem91 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem92 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem93 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem94 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim group2 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim group3 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarItem110 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem111 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem112 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem113 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem114 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem115 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem116 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem117 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarGroup1 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarItem118 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem119 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem120 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem121 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem122 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem123 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem124 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem125 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem129 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem130 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem131 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem56 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem57 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem58 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem59 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem60 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem61 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem63 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem65 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem67 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem68 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem69 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem71 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem73 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem75 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem77 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem79 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem81 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem83 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarGroup2 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarGroup3 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarItem70 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarGroup4 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarItem72 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem74 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem76 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Dim ButtonBarItem78 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem()
        Me.UiTab1.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(128, 167, 225)
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.ButtonBarAMS)
        Me.UiTabPage1.ImageIndex = 17
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPage1.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Views"
        '
        'ButtonBarAMS
        '
        Me.ButtonBarAMS.AllowDrop = True
        Me.ButtonBarAMS.Alpha = 255
        Me.ButtonBarAMS.BackColor = System.Drawing.Color.White
        Me.ButtonBarAMS.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.Flat
        Me.ButtonBarAMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarAMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarAMS.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarAMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarAMS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarAMS.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.PopUp
        Group_Views.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Group_Views.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Group_Views.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        bbTODAY.Image = CType(resources.GetObject("ButtonBarItem1.Image"), System.Drawing.Image)
        bbTODAY.Key = "Orders"
        bbTODAY.TagString = "TODAY"
        bbTODAY.Text = "Orders"
        bbPROD.Image = CType(resources.GetObject("ButtonBarItem2.Image"), System.Drawing.Image)
        bbPROD.Key = "Production"
        bbPROD.TagString = "TODAY WIP"
        bbPROD.Text = "Production"
        bbMAT.Enabled = False
        bbMAT.Image = CType(resources.GetObject("ButtonBarItem3.Image"), System.Drawing.Image)
        bbMAT.Key = "Materials"
        bbMAT.TagString = "TODAY MATERIALS"
        bbMAT.Text = "Materials"
        bbSTY.Enabled = False
        bbSTY.Image = CType(resources.GetObject("ButtonBarItem4.Image"), System.Drawing.Image)
        bbSTY.Key = "Products"
        bbSTY.TagString = "TODAY PRODUCTS"
        bbSTY.Text = "Products"
        bbCUST.Enabled = False
        bbCUST.Image = CType(resources.GetObject("ButtonBarItem5.Image"), System.Drawing.Image)
        bbCUST.Key = "Customers"
        bbCUST.TagString = "TODAY CUSTOMERS"
        bbCUST.Text = "Sales Reps"
        ButtonBarItem17.Image = CType(resources.GetObject("ButtonBarItem6.Image"), System.Drawing.Image)
        ButtonBarItem17.Key = "Tasks"
        ButtonBarItem17.TagString = "Today Tasks"
        ButtonBarItem17.Text = "Tasks"
        Group_Views.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {bbTODAY, bbPROD, bbMAT, bbSTY, bbCUST, ButtonBarItem17})
        Group_Views.StateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Group_Views.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        Group_Views.Text = "AMS"
        Me.ButtonBarAMS.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {Group_Views})
        Me.ButtonBarAMS.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarAMS.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarAMS.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarAMS.HeaderGroupVisible = False
        Me.ButtonBarAMS.ItemAppearance = Janus.Windows.ButtonBar.ItemAppearance.Flat
        Me.ButtonBarAMS.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarAMS.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarAMS.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarAMS.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarAMS.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarAMS.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarAMS.KeepSelection = False
        Me.ButtonBarAMS.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarAMS.Name = "ButtonBarAMS"
        Me.ButtonBarAMS.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Top
        Me.ButtonBarAMS.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.FullItem
        Me.ButtonBarAMS.ShadowOnHover = True
        Me.ButtonBarAMS.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarAMS.TabIndex = 11
        Me.ButtonBarAMS.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarAMS.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.VS2005
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.ButtonBarDALRERELPrograms)
        Me.UiTabPage2.ImageIndex = 18
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage2.TabStop = True
        Me.UiTabPage2.Text = "Programs"
        '
        'ButtonBarDALRERELPrograms
        '
        Me.ButtonBarDALRERELPrograms.AllowDragGroups = False
        Me.ButtonBarDALRERELPrograms.AllowDrop = True
        Me.ButtonBarDALRERELPrograms.Alpha = 255
        Me.ButtonBarDALRERELPrograms.BackColor = System.Drawing.Color.White
        Me.ButtonBarDALRERELPrograms.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.Flat
        Me.ButtonBarDALRERELPrograms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarDALRERELPrograms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarDALRERELPrograms.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarDALRERELPrograms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarDALRERELPrograms.ForeColor = System.Drawing.SystemColors.ControlText
        ButtonBarItem96.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem96.Key = "A8110"
        ButtonBarItem96.TagString = "P=A8110.NET"
        ButtonBarItem96.Text = "A8110-Table Maintenance"
        ButtonBarItem97.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem97.Key = "A3740"
        ButtonBarItem97.TagString = "P=A3740.PUB.AMS2000"
        ButtonBarItem97.Text = "A3740-Aux Table Maintenance"
        ButtonBarItem98.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem98.Key = "UTLCAL"
        ButtonBarItem98.TagString = "P=UTLCAL.PUB.AMS2000"
        ButtonBarItem98.Text = "UTLCAL-System Calendar"
        ButtonBarItem99.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem99.Key = "UTLNA000"
        ButtonBarItem99.TagString = "P=MPCNA00.PUB.AMS2000"
        ButtonBarItem99.Text = "MPCNA00-Accounting Period Maintenance"
        ButtonBarItem100.Enabled = False
        ButtonBarItem100.Image = CType(resources.GetObject("ButtonBarItem11.Image"), System.Drawing.Image)
        ButtonBarItem100.Key = "SEPERATE1"
        ButtonBarItem100.TagString = "SEPARATE1"
        ButtonBarItem101.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem101.Key = "A5200"
        ButtonBarItem101.TagString = "P=A5200.PUB.AMS2000"
        ButtonBarItem101.Text = "A5200-MPC500 Order Status Criteria Selector"
        ButtonBarItem102.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem102.Key = "A7600"
        ButtonBarItem102.TagString = "P=A7600.PUB.AMS2000"
        ButtonBarItem102.Text = "A7600-Name and Address parameter select"
        ButtonBarItem103.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem103.Key = "PARM327"
        ButtonBarItem103.TagString = "P=PARM327.PUB.AMS2000"
        ButtonBarItem103.Text = "PARM327-Parameters for R327 WIP Report"
        ButtonBarItem104.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem104.Key = "PARM372"
        ButtonBarItem104.TagString = "P=PARM372.PUB.AMS2000"
        ButtonBarItem104.Text = "PARM372-Parameters for R372 WIP Tracking Report"
        ButtonBarItem105.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem105.Key = "PARM374"
        ButtonBarItem105.TagString = "P=PARM374.PUB.AMS2000"
        ButtonBarItem105.Text = "PARM374-Parameters for R374 WIP Tracking Report"
        ButtonBarItem106.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem106.Key = "PARM375"
        ButtonBarItem106.TagString = "P=PARM375.PUB.AMS2000"
        ButtonBarItem106.Text = "PARM375-Parameters for R375 WIP Tracking Report"
        ButtonBarItem107.Enabled = False
        ButtonBarItem107.Image = CType(resources.GetObject("ButtonBarItem18.Image"), System.Drawing.Image)
        ButtonBarItem107.Key = "SEPERATE2"
        ButtonBarItem107.TagString = "SEPERATE2"
        ButtonBarItem108.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem108.Key = "QADBILL"
        ButtonBarItem108.TagString = "P=QADBILL.PUB.AMS2000"
        ButtonBarItem108.Text = "QADBILL-Update Orders Bill-to from NA"
        ButtonBarItem109.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem109.Key = "QADFSI"
        ButtonBarItem109.TagString = "P=QADFSI.PUB.AMS2000"
        ButtonBarItem109.Text = "QADFSI-Recalculate Sold and Issued Yards for Material"
        ButtonBarItem85.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem85.Key = "A8530"
        ButtonBarItem85.TagString = "P=A8530.PUB.AMS2000"
        ButtonBarItem85.Text = "A8530-Invoice Update"
        ButtonBarItem86.Enabled = False
        ButtonBarItem86.Image = CType(resources.GetObject("ButtonBarItem22.Image"), System.Drawing.Image)
        ButtonBarItem86.Key = "SEPERATE3"
        ButtonBarItem86.TagString = "SEPERATE3"
        ButtonBarItem87.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem87.Key = "A3300"
        ButtonBarItem87.TagString = "P=A3300.PUB.AMS2000"
        ButtonBarItem87.Text = "A3300-Inventory Entry"
        ButtonBarItem88.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem88.Key = "A3303"
        ButtonBarItem88.TagString = "P=A3303.PUB.AMS2000"
        ButtonBarItem88.Text = "A3303-Inventory Check"
        ButtonBarItem89.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem89.Key = "A3301"
        ButtonBarItem89.TagString = "P=A3301.PUB.AMS2000"
        ButtonBarItem89.Text = "A3301-Inventory Variance Report"
        ButtonBarItem90.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem90.Key = "MPCZROS"
        ButtonBarItem90.TagString = "P=MPCZROS.PUB.AMS2000"
        ButtonBarItem90.Text = "MPCZROS-Zero Out Styles"
        ButtonBarItem91.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem91.Key = "MPCZROF"
        ButtonBarItem91.TagString = "P=MPCZROF.PUB.AMS2000"
        ButtonBarItem91.Text = "MPCZROF-Zero Out Materials"
        ButtonBarItem92.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem92.Key = "A3302"
        ButtonBarItem92.TagString = "P=A3302.PUB.AMS2000"
        ButtonBarItem92.Text = "A3302-Inventory Update"
        ButtonBarItem93.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem93.Key = "UTLSTYLE"
        ButtonBarItem93.TagString = "P=UTLSTYLE.PUB.AMS2000"
        ButtonBarItem93.Text = "UTLSTYLE-Rebuild Style Accumulators"
        ButtonBarItem94.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem94.Key = "UTLFAB"
        ButtonBarItem94.TagString = "P=UTLFAB.PUB.AMS2000"
        ButtonBarItem94.Text = "UTLFAB-Rebuild Material Accumulators"
        group.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem96, ButtonBarItem97, ButtonBarItem98, ButtonBarItem99, ButtonBarItem100, ButtonBarItem101, ButtonBarItem102, ButtonBarItem103, ButtonBarItem104, ButtonBarItem105, ButtonBarItem106, ButtonBarItem107, ButtonBarItem108, ButtonBarItem109, ButtonBarItem85, ButtonBarItem86, ButtonBarItem87, ButtonBarItem88, ButtonBarItem89, ButtonBarItem90, ButtonBarItem91, ButtonBarItem92, ButtonBarItem93, ButtonBarItem94})
        group.Key = "Group1"
        group.Text = "New Group"
        group.View = Janus.Windows.ButtonBar.ButtonBarView.SmallIcons
        group2.Key = "Group2"
        group2.Text = "Beta Programs"
        Me.ButtonBarDALRERELPrograms.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {group, group2})
        Me.ButtonBarDALRERELPrograms.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarDALRERELPrograms.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarDALRERELPrograms.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarDALRERELPrograms.HeaderGroupVisible = False
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.True
        Me.ButtonBarDALRERELPrograms.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarDALRERELPrograms.KeepSelection = False
        Me.ButtonBarDALRERELPrograms.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarDALRERELPrograms.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarDALRERELPrograms.Name = "ButtonBarDALRERELPrograms"
        Me.ButtonBarDALRERELPrograms.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Top
        Me.ButtonBarDALRERELPrograms.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.FullItem
        Me.ButtonBarDALRERELPrograms.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarDALRERELPrograms.TabIndex = 13
        Me.ButtonBarDALRERELPrograms.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarDALRERELPrograms.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.VS2005
        '
        'uiPanelProducts
        '
        Me.uiPanelProducts.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelProducts.Enabled = False
        Me.uiPanelProducts.ImageIndex = 21
        Me.uiPanelProducts.InnerContainer = Me.uiPanelProductsContainer
        Me.uiPanelProducts.LargeImage = CType(resources.GetObject("uiPanelProducts.LargeImage"), System.Drawing.Image)
        Me.uiPanelProducts.LargeImageIndex = 0
        Me.uiPanelProducts.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelProducts.Name = "uiPanelProducts"
        Me.uiPanelProducts.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelProducts.TabIndex = 4
        Me.uiPanelProducts.Text = "Products"
        '
        'uiPanelProductsContainer
        '
        Me.uiPanelProductsContainer.Controls.Add(Me.UiTabProducts)
        Me.uiPanelProductsContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelProductsContainer.Name = "uiPanelProductsContainer"
        Me.uiPanelProductsContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelProductsContainer.TabIndex = 0
        '
        'UiTabProducts
        '
        Me.UiTabProducts.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTabProducts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabProducts.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabProducts.ImageList = Me.imlToolbarIcons
        Me.UiTabProducts.Location = New System.Drawing.Point(0, 0)
        Me.UiTabProducts.Name = "UiTabProducts"
        Me.UiTabProducts.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabProducts.Size = New System.Drawing.Size(290, 509)
        Me.UiTabProducts.TabIndex = 0
        Me.UiTabProducts.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabProductView, Me.UiTabProductPrograms, Me.UiTabPage11})
        Me.UiTabProducts.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Right
        Me.UiTabProducts.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        Me.UiTabProducts.VisualStyleManager = Me.VisualStyleManager1
        '
        'UiTabProductView
        '
        Me.UiTabProductView.Controls.Add(Me.ButtonBarProducts)
        Me.UiTabProductView.ImageIndex = 17
        Me.UiTabProductView.Location = New System.Drawing.Point(1, 1)
        Me.UiTabProductView.Name = "UiTabProductView"
        Me.UiTabProductView.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabProductView.Size = New System.Drawing.Size(288, 485)
        Me.UiTabProductView.TabStop = True
        Me.UiTabProductView.Text = "Views"
        '
        'ButtonBarProducts
        '
        Me.ButtonBarProducts.AllowDragGroups = False
        Me.ButtonBarProducts.AllowDrop = True
        Me.ButtonBarProducts.Alpha = 255
        Me.ButtonBarProducts.BackColor = System.Drawing.Color.White
        Me.ButtonBarProducts.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.Flat
        Me.ButtonBarProducts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarProducts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarProducts.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarProducts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProducts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarProducts.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.PopUp
        group3.Image = CType(resources.GetObject("ButtonBarGroup4.Image"), System.Drawing.Image)
        group3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem110.Image = CType(resources.GetObject("ButtonBarItem31.Image"), System.Drawing.Image)
        ButtonBarItem110.Key = "TELRENOR"
        ButtonBarItem110.TagString = "TELRENOR"
        ButtonBarItem110.Text = "Vendors"
        ButtonBarItem111.Image = CType(resources.GetObject("ButtonBarItem32.Image"), System.Drawing.Image)
        ButtonBarItem111.Key = "A6150"
        ButtonBarItem111.TagString = "A6150"
        ButtonBarItem111.Text = "Materials"
        ButtonBarItem112.Image = CType(resources.GetObject("ButtonBarItem33.Image"), System.Drawing.Image)
        ButtonBarItem112.Key = "A6500"
        ButtonBarItem112.TagString = "A6500"
        ButtonBarItem112.Text = "Materials P.O."
        ButtonBarItem113.Image = CType(resources.GetObject("ButtonBarItem34.Image"), System.Drawing.Image)
        ButtonBarItem113.Key = "A6170"
        ButtonBarItem113.TagString = "A6170"
        ButtonBarItem113.Text = "Materials Inventory"
        ButtonBarItem114.Image = CType(resources.GetObject("ButtonBarItem35.Image"), System.Drawing.Image)
        ButtonBarItem114.Key = "A6130"
        ButtonBarItem114.TagString = "A6130"
        ButtonBarItem114.Text = "Material Lots"
        ButtonBarItem115.Image = CType(resources.GetObject("ButtonBarItem36.Image"), System.Drawing.Image)
        ButtonBarItem115.Key = "A1100"
        ButtonBarItem115.TagString = "A1100"
        ButtonBarItem115.Text = "Products"
        ButtonBarItem116.Image = CType(resources.GetObject("ButtonBarItem37.Image"), System.Drawing.Image)
        ButtonBarItem116.Key = "A1120"
        ButtonBarItem116.TagString = "A1120"
        ButtonBarItem116.Text = "Bill Of Materials"
        ButtonBarItem117.Image = CType(resources.GetObject("ButtonBarItem38.Image"), System.Drawing.Image)
        ButtonBarItem117.Key = "A1400"
        ButtonBarItem117.TagString = "A1400"
        ButtonBarItem117.Text = "Cost Sheets"
        group3.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem110, ButtonBarItem111, ButtonBarItem112, ButtonBarItem113, ButtonBarItem114, ButtonBarItem115, ButtonBarItem116, ButtonBarItem117})
        group3.ItemsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        group3.StateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        group3.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        group3.Text = "Products"
        Me.ButtonBarProducts.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {group3})
        Me.ButtonBarProducts.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProducts.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarProducts.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProducts.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarProducts.HeaderGroupVisible = False
        Me.ButtonBarProducts.ItemAppearance = Janus.Windows.ButtonBar.ItemAppearance.Flat
        Me.ButtonBarProducts.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarProducts.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProducts.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarProducts.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProducts.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarProducts.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarProducts.KeepSelection = False
        Me.ButtonBarProducts.LargeImageSize = New System.Drawing.Size(60, 36)
        Me.ButtonBarProducts.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarProducts.Name = "ButtonBarProducts"
        Me.ButtonBarProducts.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Top
        Me.ButtonBarProducts.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.FullItem
        Me.ButtonBarProducts.ShadowOnHover = True
        Me.ButtonBarProducts.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarProducts.TabIndex = 11
        Me.ButtonBarProducts.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarProducts.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.VS2005
        '
        'UiTabProductPrograms
        '
        Me.UiTabProductPrograms.Controls.Add(Me.ButtonBarProduct_prgm)
        Me.UiTabProductPrograms.ImageIndex = 18
        Me.UiTabProductPrograms.Location = New System.Drawing.Point(1, 1)
        Me.UiTabProductPrograms.Name = "UiTabProductPrograms"
        Me.UiTabProductPrograms.Size = New System.Drawing.Size(288, 485)
        Me.UiTabProductPrograms.TabStop = True
        Me.UiTabProductPrograms.Text = "Programs"
        '
        'ButtonBarProduct_prgm
        '
        Me.ButtonBarProduct_prgm.AllowDragGroups = False
        Me.ButtonBarProduct_prgm.AllowDrop = True
        Me.ButtonBarProduct_prgm.Alpha = 255
        Me.ButtonBarProduct_prgm.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduct_prgm.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.Flat
        Me.ButtonBarProduct_prgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarProduct_prgm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarProduct_prgm.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarProduct_prgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduct_prgm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarProduct_prgm.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.PopUp
        ButtonBarItem118.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem118.Key = "A8110"
        ButtonBarItem118.TagString = "P=A8110.NET"
        ButtonBarItem118.Text = "A8110-Table Maintenance"
        ButtonBarItem119.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem119.Key = "A3740"
        ButtonBarItem119.TagString = "P=A3740.PUB.AMS2000"
        ButtonBarItem119.Text = "A3740-Aux Table Maintenance"
        ButtonBarItem120.Enabled = False
        ButtonBarItem120.Image = CType(resources.GetObject("ButtonBarItem41.Image"), System.Drawing.Image)
        ButtonBarItem120.Key = "Item3"
        ButtonBarItem121.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem121.Key = "TELRENOR"
        ButtonBarItem121.TagString = "P=TELRENOR.NET"
        ButtonBarItem121.Text = "TELRENOR-Vendor Master"
        ButtonBarItem121.ToolTipText = "To Enter Vendor/Mills and Contractors"
        ButtonBarItem122.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem122.Key = "A6150"
        ButtonBarItem122.TagString = "P=A6150.PUB.AMS2000"
        ButtonBarItem122.Text = "A6150-Materials Master"
        ButtonBarItem123.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem123.Key = "AINQ4"
        ButtonBarItem123.TagString = "P=AINQ.PUB.AMS2000;PARM=4"
        ButtonBarItem123.Text = "AINQ4-Material Inquiry"
        ButtonBarItem124.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem124.Key = "A6170"
        ButtonBarItem124.TagString = "P=A6170.PUB.AMS2000"
        ButtonBarItem124.Text = "A6170-Materials Inquiry"
        ButtonBarItem125.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem125.Key = "A6500"
        ButtonBarItem125.TagString = "P=A6500.PUB.AMS2000"
        ButtonBarItem125.Text = "A6500-Materials Purchase"
        ButtonBarItem129.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem129.Key = "A6510"
        ButtonBarItem129.TagString = "P=A6510.PUB.AMS2000"
        ButtonBarItem129.Text = "A6510-Materials Recieving"
        ButtonBarItem130.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem130.Key = "A6130"
        ButtonBarItem130.TagString = "P=A6130.PUB.AMS2000"
        ButtonBarItem130.Text = "A6130-Material Quality Control"
        ButtonBarItem131.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem131.Key = "A6570"
        ButtonBarItem131.TagString = "P=A6570.PUB.AMS2000"
        ButtonBarItem131.Text = "A6570-Materials Roll/Lot Maintenance"
        ButtonBarItem56.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem56.Key = "A6580"
        ButtonBarItem56.TagString = "P=A6580.PUB.AMS2000"
        ButtonBarItem56.Text = "A6580-Materials Send Out"
        ButtonBarItem57.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem57.Key = "A1900"
        ButtonBarItem57.TagString = "P=A1900.PUB.AMS2000"
        ButtonBarItem57.Text = "A1900-Material Defect Lot"
        ButtonBarItem58.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem58.Key = "A6000"
        ButtonBarItem58.TagString = "P=A6000.PUB.AMS2000"
        ButtonBarItem58.Text = "A6000-Material Update     "
        ButtonBarItem59.Enabled = False
        ButtonBarItem59.Image = CType(resources.GetObject("ButtonBarItem53.Image"), System.Drawing.Image)
        ButtonBarItem59.Key = "Item1"
        ButtonBarItem59.StateStyles.FormatStyle.FontSize = 2.0!
        ButtonBarItem60.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Center
        ButtonBarItem60.Key = "A1100"
        ButtonBarItem60.TagString = "P=A1100.PUB.AMS2000"
        ButtonBarItem60.Text = "A1100-Style Master"
        ButtonBarItem61.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem61.Key = "A1115"
        ButtonBarItem61.TagString = "P=A1115.PUB.AMS2000"
        ButtonBarItem61.Text = "A1115-Style Pattern Specifications"
        ButtonBarItem63.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem63.Key = "A1120"
        ButtonBarItem63.TagString = "P=A1120.PUB.AMS2000"
        ButtonBarItem63.Text = "A1120-Material Cross Reference"
        ButtonBarItem65.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem65.Key = "A1300"
        ButtonBarItem65.TagString = "P=A1300.PUB.AMS2000"
        ButtonBarItem65.Text = "A1300-Style Prepack Cross Reference"
        ButtonBarItem67.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem67.Key = "A1400"
        ButtonBarItem67.TagString = "P=A1400.PUB.AMS2000"
        ButtonBarItem67.Text = "A1400-Style Costing"
        ButtonBarItem68.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem68.Key = "A1500"
        ButtonBarItem68.TagString = "P=A1500.PUB.AMS2000"
        ButtonBarItem68.Text = "A1500-Style Per Customer Pricing"
        ButtonBarItem69.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem69.Key = "A1110"
        ButtonBarItem69.TagString = "P=A1110.PUB.AMS2000"
        ButtonBarItem69.Text = "A1110-Style Inquiry"
        ButtonBarItem71.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem71.Key = "A5410"
        ButtonBarItem71.TagString = "P=A5410.PUB.AMS2000"
        ButtonBarItem71.Text = "A5410-Style Color Inquiry"
        ButtonBarItem73.Enabled = False
        ButtonBarItem73.Image = CType(resources.GetObject("ButtonBarItem62.Image"), System.Drawing.Image)
        ButtonBarItem73.Key = "Item2"
        ButtonBarItem75.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem75.Key = "UTL1200"
        ButtonBarItem75.TagString = "P=UTL1200.EDI.AMS2000"
        ButtonBarItem75.Text = "UTL1200-Buyer Item Cross Reference"
        ButtonBarItem77.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem77.Key = "UTL832"
        ButtonBarItem77.TagString = "P=UTL832.EDI.AMS2000"
        ButtonBarItem77.Text = "UTL832-UPC Product List"
        ButtonBarItem79.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem79.Key = "A8320"
        ButtonBarItem79.TagString = "P=A8320.EDI.AMS2000"
        ButtonBarItem79.Text = "A8320-Product UPC lookup and Print"
        ButtonBarItem81.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem81.Key = "A8321"
        ButtonBarItem81.TagString = "P=A8321.EDI.AMS2000"
        ButtonBarItem81.Text = "A8321-UPC List by Customer invoice date Select"
        ButtonBarItem83.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem83.Key = "A8322"
        ButtonBarItem83.TagString = "P=A8322.EDI.AMS2000"
        ButtonBarItem83.Text = "A8322-UPC List by Customer Log Select"
        ButtonBarGroup1.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem118, ButtonBarItem119, ButtonBarItem120, ButtonBarItem121, ButtonBarItem122, ButtonBarItem123, ButtonBarItem124, ButtonBarItem125, ButtonBarItem129, ButtonBarItem130, ButtonBarItem131, ButtonBarItem56, ButtonBarItem57, ButtonBarItem58, ButtonBarItem59, ButtonBarItem60, ButtonBarItem61, ButtonBarItem63, ButtonBarItem65, ButtonBarItem67, ButtonBarItem68, ButtonBarItem69, ButtonBarItem71, ButtonBarItem73, ButtonBarItem75, ButtonBarItem77, ButtonBarItem79, ButtonBarItem81, ButtonBarItem83})
        ButtonBarGroup1.Key = "Group1"
        ButtonBarGroup1.Text = "New Group"
        ButtonBarGroup1.View = Janus.Windows.ButtonBar.ButtonBarView.SmallIcons
        Me.ButtonBarProduct_prgm.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup1})
        Me.ButtonBarProduct_prgm.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduct_prgm.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarProduct_prgm.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarProduct_prgm.HeaderGroupVisible = False
        Me.ButtonBarProduct_prgm.ItemAppearance = Janus.Windows.ButtonBar.ItemAppearance.Flat
        Me.ButtonBarProduct_prgm.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarProduct_prgm.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduct_prgm.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduct_prgm.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarProduct_prgm.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduct_prgm.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarProduct_prgm.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.True
        Me.ButtonBarProduct_prgm.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarProduct_prgm.KeepSelection = False
        Me.ButtonBarProduct_prgm.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarProduct_prgm.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarProduct_prgm.Name = "ButtonBarProduct_prgm"
        Me.ButtonBarProduct_prgm.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Top
        Me.ButtonBarProduct_prgm.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.FullItem
        Me.ButtonBarProduct_prgm.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarProduct_prgm.SmallImageList = Me.ImageList_ProgList
        Me.ButtonBarProduct_prgm.TabIndex = 12
        Me.ButtonBarProduct_prgm.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarProduct_prgm.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.VS2005
        '
        'UiTabPage11
        '
        Me.UiTabPage11.Controls.Add(Me.ButtonBarProducts_Rep)
        Me.UiTabPage11.ImageIndex = 19
        Me.UiTabPage11.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage11.Name = "UiTabPage11"
        Me.UiTabPage11.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage11.TabStop = True
        Me.UiTabPage11.Text = "Reports"
        '
        'ButtonBarProducts_Rep
        '
        Me.ButtonBarProducts_Rep.AllowDragGroups = False
        Me.ButtonBarProducts_Rep.AllowDrop = True
        Me.ButtonBarProducts_Rep.Alpha = 255
        Me.ButtonBarProducts_Rep.BackColor = System.Drawing.Color.White
        Me.ButtonBarProducts_Rep.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.Flat
        Me.ButtonBarProducts_Rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarProducts_Rep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarProducts_Rep.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarProducts_Rep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProducts_Rep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarProducts_Rep.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.Flat
        ButtonBarGroup2.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup2.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        ButtonBarGroup2.Image = CType(resources.GetObject("ButtonBarGroup6.Image"), System.Drawing.Image)
        ButtonBarGroup2.Key = "Online Reports"
        ButtonBarGroup2.Text = "Online Reports"
        ButtonBarGroup2.View = Janus.Windows.ButtonBar.ButtonBarView.SmallIcons
        ButtonBarGroup3.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup3.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        ButtonBarGroup3.Image = CType(resources.GetObject("ButtonBarGroup7.Image"), System.Drawing.Image)
        ButtonBarItem70.Key = "MPC242"
        ButtonBarItem70.TagString = "P=MPC242.EDI.AMS2000"
        ButtonBarItem70.Text = "MPC242-ORDERS ON HOLD FILE"
        ButtonBarGroup3.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem70})
        ButtonBarGroup3.Key = "Batch Reports"
        ButtonBarGroup3.Text = "Batch Reports"
        ButtonBarGroup3.View = Janus.Windows.ButtonBar.ButtonBarView.SmallIcons
        Me.ButtonBarProducts_Rep.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup2, ButtonBarGroup3})
        Me.ButtonBarProducts_Rep.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProducts_Rep.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProducts_Rep.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarProducts_Rep.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarProducts_Rep.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProducts_Rep.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProducts_Rep.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarProducts_Rep.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProducts_Rep.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarProducts_Rep.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.True
        Me.ButtonBarProducts_Rep.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarProducts_Rep.KeepSelection = False
        Me.ButtonBarProducts_Rep.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarProducts_Rep.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarProducts_Rep.Name = "ButtonBarProducts_Rep"
        Me.ButtonBarProducts_Rep.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Top
        Me.ButtonBarProducts_Rep.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.FullItem
        Me.ButtonBarProducts_Rep.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarProducts_Rep.SmallImageList = Me.imlToolbarIcons
        Me.ButtonBarProducts_Rep.TabIndex = 16
        Me.ButtonBarProducts_Rep.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarProducts_Rep.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.VS2005
        '
        'uiPanelCommerce
        '
        Me.uiPanelCommerce.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanelCommerce.Enabled = False
        Me.uiPanelCommerce.ImageIndex = 12
        Me.uiPanelCommerce.InnerContainer = Me.uiPanelCommerceContainer
        Me.uiPanelCommerce.LargeImage = CType(resources.GetObject("uiPanelCommerce.LargeImage"), System.Drawing.Image)
        Me.uiPanelCommerce.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelCommerce.Name = "uiPanelCommerce"
        Me.uiPanelCommerce.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelCommerce.TabIndex = 4
        Me.uiPanelCommerce.Text = "Commerce"
        '
        'uiPanelCommerceContainer
        '
        Me.uiPanelCommerceContainer.Controls.Add(Me.UiTabOrders)
        Me.uiPanelCommerceContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelCommerceContainer.Name = "uiPanelCommerceContainer"
        Me.uiPanelCommerceContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelCommerceContainer.TabIndex = 0
        '
        'UiTabOrders
        '
        Me.UiTabOrders.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTabOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabOrders.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabOrders.ImageList = Me.imlToolbarIcons
        Me.UiTabOrders.Location = New System.Drawing.Point(0, 0)
        Me.UiTabOrders.Name = "UiTabOrders"
        Me.UiTabOrders.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabOrders.Size = New System.Drawing.Size(290, 509)
        Me.UiTabOrders.TabIndex = 1
        Me.UiTabOrders.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage12})
        Me.UiTabOrders.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Right
        Me.UiTabOrders.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        Me.UiTabOrders.VisualStyleManager = Me.VisualStyleManager1
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.ButtonBarCommerce)
        Me.UiTabPage3.ImageIndex = 17
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPage3.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage3.TabStop = True
        Me.UiTabPage3.Text = "Views"
        '
        'ButtonBarCommerce
        '
        Me.ButtonBarCommerce.AllowDrop = True
        Me.ButtonBarCommerce.Alpha = 255
        Me.ButtonBarCommerce.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.Flat
        Me.ButtonBarCommerce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarCommerce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarCommerce.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarCommerce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarCommerce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarCommerce.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.PopUp
        ButtonBarGroup4.Image = CType(resources.GetObject("ButtonBarGroup8.Image"), System.Drawing.Image)
        ButtonBarGroup4.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near
        ButtonBarItem72.Image = CType(resources.GetObject("ButtonBarItem69.Image"), System.Drawing.Image)
        ButtonBarItem72.Key = "A4150"
        ButtonBarItem72.TagString = "A4150"
        ButtonBarItem72.Text = "Salespeople"
        ButtonBarItem74.Image = CType(resources.GetObject("ButtonBarItem70.Image"), System.Drawing.Image)
        ButtonBarItem74.Key = "A7100"
        ButtonBarItem74.TagString = "A7100"
        ButtonBarItem74.Text = "Customers"
        ButtonBarItem76.Image = CType(resources.GetObject("ButtonBarItem71.Image"), System.Drawing.Image)
        ButtonBarItem76.Key = "A2000"
        ButtonBarItem76.TagString = "A2000"
        ButtonBarItem76.Text = "Orders"
        ButtonBarItem78.Image = CType(resources.GetObject("ButtonBarItem72.Image"), System.Drawing.Image)
        ButtonBarItem78.Key = "A5001"
        ButtonBarItem78.TagString = "A5001"
        ButtonBarItem78.Text = "Bulk Orders"
        ButtonBarGroup4.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem72, ButtonBarItem74, ButtonBarItem76, ButtonBarItem78})
        ButtonBarGroup4.ItemsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup4.StateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup4.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        ButtonBarGroup4.Text = "Commerce"
        Me.ButtonBarCommerce.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup4})
        Me.ButtonBarCommerce.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarCommerce.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
    End Sub
#End Region
End Class
