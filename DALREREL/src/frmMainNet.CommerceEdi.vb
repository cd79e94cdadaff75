#Region "DALREREL"
#Region " IMPORTS "

Option Explicit On
Option Strict On

Imports Janus.Windows.ButtonBar
Imports System.ComponentModel
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports System.Data.OleDb
Imports System.Drawing.Printing


#End Region
Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainNet))
        Dim scUserSetupGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scUserSetupItemA8110 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem74 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scUserSetupItemA4150 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scUserSetupItemA7100 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scUserSetupItemAINQ5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem78 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA1700 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem80 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA2000 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemAINQ3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA5001 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem84 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA2100 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA2150 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA2300 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scOrdersItemA2302 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scReportsGroupOnline As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scReportsGroupBatch As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scReportsItemMPC242 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICommerceGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scEDICommerceItem1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICommerceItem2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICommerceItem3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICommerceItem4 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICommerceItem5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICommerceItem6 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scEDISetupItemA1700_1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItemA1700_2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItemA1700_3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItemA1700_4 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItemA1700_5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItemA1700_6 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItemA8110 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItem5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItem6 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItem7 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDISetupItem8 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scEDIPurchaseOrderSetupItem1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupItem2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupItem3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupItem4 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupItem5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupItem6 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIPurchaseOrderSetupItem7 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIAdvancedShipNoticeGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scEDIShipNoticeSetupItem1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIShipNoticeSetupItem2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIShipNoticeSetupItem3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIShipNoticeSetupItem4 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIShipNoticeSetupItem5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scEDIInvoiceSetupItem1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceSetupItem2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceSetupItem3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceSetupItem4 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceSetupItem5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceSetupItem6 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICatalogSetupGroup As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scEDICatalogSetupItem1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICatalogSetupItem2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICatalogSetupItem3 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICatalogSetupItem4 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICatalogSetupItem5 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem125 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDIInvoiceSetupItem11 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scEDICatalogSetupItem6 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim scReportsGroupOnline11 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scReportsGroupBatch11 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim scReportsItemMPC242_2 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Me.ButtonBarCommerce.HeaderGroupVisible = False
        Me.ButtonBarCommerce.ItemAppearance = Janus.Windows.ButtonBar.ItemAppearance.TextImageBelow
        Me.ButtonBarCommerce.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarCommerce.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarCommerce.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarCommerce.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarCommerce.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarCommerce.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBarCommerce.KeepSelection = False
        Me.ButtonBarCommerce.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarCommerce.Name = "ButtonBarCommerce"
        Me.ButtonBarCommerce.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Near
        Me.ButtonBarCommerce.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.ItemImageAndText
        Me.ButtonBarCommerce.ShadowOnHover = True
        Me.ButtonBarCommerce.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarCommerce.TabIndex = 11
        Me.ButtonBarCommerce.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarCommerce.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.WinXP
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.ButtonBarCommerce_prgm)
        Me.UiTabPage4.ImageIndex = 18
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage4.TabStop = True
        Me.UiTabPage4.Text = "Programs"
        Me.UiTabPage4.Visible = False
        '
        'ButtonBarCommerce_prgm
        '
        Me.ButtonBarCommerce_prgm.AllowDragGroups = False
        Me.ButtonBarCommerce_prgm.AllowDrop = True
        Me.ButtonBarCommerce_prgm.Alpha = 255
        Me.ButtonBarCommerce_prgm.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_prgm.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.OffBar
        Me.ButtonBarCommerce_prgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarCommerce_prgm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarCommerce_prgm.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_prgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarCommerce_prgm.ForeColor = System.Drawing.SystemColors.ControlText
        scUserSetupItemA8110.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scUserSetupItemA8110.Key = "A8110"
        scUserSetupItemA8110.TagString = "P=A8110.NET"
        scUserSetupItemA8110.Text = "A8110-Table Maintenance"
        ButtonBarItem74.Enabled = False
        ButtonBarItem74.Image = CType(resources.GetObject("ButtonBarItem74.Image"), System.Drawing.Image)
        ButtonBarItem74.Key = "Item4"
        scUserSetupItemA4150.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scUserSetupItemA4150.Key = "A4150"
        scUserSetupItemA4150.TagString = "P=A4150.PUB.AMS2000"
        scUserSetupItemA4150.Text = "A4150-SalesPerson Maintenance"
        scUserSetupItemA7100.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scUserSetupItemA7100.Key = "A7100"
        scUserSetupItemA7100.TagString = "P=A7100.PUB.AMS2000"
        scUserSetupItemA7100.Text = "A7100-Contact Maintenance"
        scUserSetupItemAINQ5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scUserSetupItemAINQ5.Key = "AINQ5"
        scUserSetupItemAINQ5.TagString = "P=AINQ.PUB.AMS2000;PARM=5"
        scUserSetupItemAINQ5.Text = "AINQ5-Contact Inquiry"
        ButtonBarItem78.Enabled = False
        ButtonBarItem78.Image = CType(resources.GetObject("ButtonBarItem78.Image"), System.Drawing.Image)
        ButtonBarItem78.Key = "Item1"
        scOrdersItemA1700.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA1700.Key = "A1700"
        scOrdersItemA1700.TagString = "P=A1700.EDI.AMS2000"
        scOrdersItemA1700.Text = "A1700-EDI Maintenance"
        ButtonBarItem80.Enabled = False
        ButtonBarItem80.Image = CType(resources.GetObject("ButtonBarItem80.Image"), System.Drawing.Image)
        ButtonBarItem80.Key = "Item2"
        scOrdersItemA2000.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA2000.Key = "A2000"
        scOrdersItemA2000.TagString = "P=A2000.PUB.AMS2000"
        scOrdersItemA2000.Text = "A2000-Order Entry"
        scOrdersItemAINQ3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemAINQ3.Key = "AINQ3"
        scOrdersItemAINQ3.TagString = "P=AINQ.PUB.AMS2000;PARM=3"
        scOrdersItemAINQ3.Text = "AINQ3-Order Inquiry"
        scOrdersItemA5001.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA5001.Key = "A5001"
        scOrdersItemA5001.TagString = "P=A5001.PUB.AMS2000"
        scOrdersItemA5001.Text = "A5001-Customer PO Inquiry"
        ButtonBarItem84.Enabled = False
        ButtonBarItem84.Image = CType(resources.GetObject("ButtonBarItem84.Image"), System.Drawing.Image)
        ButtonBarItem84.Key = "Item3"
        scOrdersItemA2100.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA2100.Key = "A2100"
        scOrdersItemA2100.TagString = "P=A2100.PUB.AMS2000"
        scOrdersItemA2100.Text = "A2100-Order Update"
        scOrdersItemA2150.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA2150.Key = "A2150"
        scOrdersItemA2150.TagString = "P=A2150.PUB.AMS2000"
        scOrdersItemA2150.Text = "A2150-Customer PO Update"
        scOrdersItemA2300.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA2300.Key = "A2300"
        scOrdersItemA2300.TagString = "P=A2300.PUB.AMS2000"
        scOrdersItemA2300.Text = "A2300-Mass Order Select"
        scOrdersItemA2302.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scOrdersItemA2302.Key = "A2302"
        scOrdersItemA2302.TagString = "P=A2302.PUB.AMS2000"
        scOrdersItemA2302.Text = "A2302-Mass Order Update"
        scUserSetupGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scUserSetupItemA8110, ButtonBarItem74, scUserSetupItemA4150, scUserSetupItemA7100, scUserSetupItemAINQ5, ButtonBarItem78, scOrdersItemA1700, ButtonBarItem80, scOrdersItemA2000, scOrdersItemAINQ3, scOrdersItemA5001, ButtonBarItem84, scOrdersItemA2100, scOrdersItemA2150, scOrdersItemA2300, scOrdersItemA2302})
        scUserSetupGroup.Key = "Group1"
        scUserSetupGroup.Text = "New Group"
        scUserSetupGroup.View = Janus.Windows.ButtonBar.ButtonBarView.List
        Me.ButtonBarCommerce_prgm.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {scUserSetupGroup})
        Me.ButtonBarCommerce_prgm.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_prgm.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarCommerce_prgm.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarCommerce_prgm.HeaderGroupVisible = False
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.ButtonBarCommerce_prgm.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBarCommerce_prgm.KeepSelection = False
        Me.ButtonBarCommerce_prgm.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarCommerce_prgm.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarCommerce_prgm.Name = "ButtonBarCommerce_prgm"
        Me.ButtonBarCommerce_prgm.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Near
        Me.ButtonBarCommerce_prgm.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.ItemImageAndText
        Me.ButtonBarCommerce_prgm.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarCommerce_prgm.TabIndex = 13
        Me.ButtonBarCommerce_prgm.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarCommerce_prgm.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.WinXP
        '
        'UiTabPage12
        '
        Me.UiTabPage12.Controls.Add(Me.ButtonBarCommerce_Rep)
        Me.UiTabPage12.ImageIndex = 19
        Me.UiTabPage12.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage12.Name = "UiTabPage12"
        Me.UiTabPage12.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage12.TabStop = True
        Me.UiTabPage12.Text = "Reports"
        '
        'ButtonBarCommerce_Rep
        '
        Me.ButtonBarCommerce_Rep.AllowDragGroups = False
        Me.ButtonBarCommerce_Rep.AllowDrop = True
        Me.ButtonBarCommerce_Rep.Alpha = 255
        Me.ButtonBarCommerce_Rep.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_Rep.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.OffBar
        Me.ButtonBarCommerce_Rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarCommerce_Rep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarCommerce_Rep.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_Rep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarCommerce_Rep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarCommerce_Rep.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.Radio
        scReportsGroupOnline.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        scReportsGroupOnline.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        scReportsGroupOnline.Image = CType(resources.GetObject("ButtonBarGroup10.Image"), System.Drawing.Image)
        scReportsGroupOnline.Key = "Online Reports"
        scReportsGroupOnline.Text = "Online Reports"
        scReportsGroupOnline.View = Janus.Windows.ButtonBar.ButtonBarView.List
        scReportsGroupBatch.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        scReportsGroupBatch.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        scReportsGroupBatch.Image = CType(resources.GetObject("ButtonBarGroup11.Image"), System.Drawing.Image)
        scReportsItemMPC242.Key = "MPC242"
        scReportsItemMPC242.TagString = "P=MPC242.EDI.AMS2000"
        scReportsItemMPC242.Text = "MPC242-ORDERS ON HOLD FILE"
        scReportsGroupBatch.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scReportsItemMPC242})
        scReportsGroupBatch.Key = "Batch Reports"
        scReportsGroupBatch.Text = "Batch Reports"
        scReportsGroupBatch.View = Janus.Windows.ButtonBar.ButtonBarView.List
        Me.ButtonBarCommerce_Rep.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {scReportsGroupOnline, scReportsGroupBatch})
        Me.ButtonBarCommerce_Rep.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_Rep.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarCommerce_Rep.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.ButtonBarCommerce_Rep.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBarCommerce_Rep.KeepSelection = False
        Me.ButtonBarCommerce_Rep.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarCommerce_Rep.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarCommerce_Rep.Name = "ButtonBarCommerce_Rep"
        Me.ButtonBarCommerce_Rep.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Near
        Me.ButtonBarCommerce_Rep.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.ItemImageAndText
        Me.ButtonBarCommerce_Rep.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarCommerce_Rep.SmallImageList = Me.imlToolbarIcons
        Me.ButtonBarCommerce_Rep.TabIndex = 16
        Me.ButtonBarCommerce_Rep.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarCommerce_Rep.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.WinXP
        '
        'uiPanelEDI
        '
        Me.uiPanelEDI.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.True
        Me.uiPanelEDI.Enabled = False
        Me.uiPanelEDI.Image = CType(resources.GetObject("uiPanelEDI.Image"), System.Drawing.Image)
        Me.uiPanelEDI.ImageIndex = 25
        Me.uiPanelEDI.InnerContainer = Me.uiPanelEDIContainer
        Me.uiPanelEDI.LargeImage = CType(resources.GetObject("uiPanelEDI.LargeImage"), System.Drawing.Image)
        Me.uiPanelEDI.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelEDI.Name = "uiPanelEDI"
        Me.uiPanelEDI.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelEDI.TabIndex = 4
        Me.uiPanelEDI.Text = "EDI"
        '
        'uiPanelEDIContainer
        '
        Me.uiPanelEDIContainer.Controls.Add(Me.UiTabEDI)
        Me.uiPanelEDIContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelEDIContainer.Name = "uiPanelEDIContainer"
        Me.uiPanelEDIContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelEDIContainer.TabIndex = 0
        '
        'UiTabEDI
        '
        Me.UiTabEDI.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTabEDI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabEDI.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabEDI.ImageList = Me.imlToolbarIcons
        Me.UiTabEDI.Location = New System.Drawing.Point(0, 0)
        Me.UiTabEDI.Name = "UiTabEDI"
        Me.UiTabEDI.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabEDI.Size = New System.Drawing.Size(290, 509)
        Me.UiTabEDI.TabIndex = 2
        Me.UiTabEDI.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage19, Me.UiTabPage20, Me.UiTabPage21})
        Me.UiTabEDI.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Left
        Me.UiTabEDI.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        Me.UiTabEDI.VisualStyleManager = Me.VisualStyleManager1
        '
        'UiTabPage19
        '
        Me.UiTabPage19.Controls.Add(Me.ButtonBarEDI)
        Me.UiTabPage19.ImageIndex = 17
        Me.UiTabPage19.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage19.Name = "UiTabPage19"
        Me.UiTabPage19.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPage19.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage19.TabStop = True
        Me.UiTabPage19.Text = "Views"
        '
        'ButtonBarEDI
        '
        Me.ButtonBarEDI.AllowDrop = True
        Me.ButtonBarEDI.Alpha = 255
        Me.ButtonBarEDI.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.OffBar
        Me.ButtonBarEDI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarEDI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarEDI.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarEDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarEDI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarEDI.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.HeaderGroup
        scEDICommerceGroup.Image = CType(resources.GetObject("ButtonBarGroup12.Image"), System.Drawing.Image)
        scEDICommerceGroup.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICommerceItem1.Image = CType(resources.GetObject("ButtonBarItem90.Image"), System.Drawing.Image)
        scEDICommerceItem1.Key = "Retailers"
        scEDICommerceItem1.TagString = "A1760"
        scEDICommerceItem1.Text = "Retailers"
        scEDICommerceItem2.Icon = CType(resources.GetObject("ButtonBarItem91.Icon"), System.Drawing.Icon)
        scEDICommerceItem2.Key = "NRMA Colors"
        scEDICommerceItem2.TagString = "A1720"
        scEDICommerceItem2.Text = "NRMA Colors"
        scEDICommerceItem3.Icon = CType(resources.GetObject("ButtonBarItem92.Icon"), System.Drawing.Icon)
        scEDICommerceItem3.Key = "NRF Sizes"
        scEDICommerceItem3.TagString = "A1730"
        scEDICommerceItem3.Text = "NRF Sizes"
        scEDICommerceItem4.Image = CType(resources.GetObject("ButtonBarItem93.Image"), System.Drawing.Image)
        scEDICommerceItem4.Key = "Orders Holding"
        scEDICommerceItem4.TagString = "MPC242"
        scEDICommerceItem4.Text = "Orders Holding"
        scEDICommerceItem5.Icon = CType(resources.GetObject("ButtonBarItem94.Icon"), System.Drawing.Icon)
        scEDICommerceItem5.Key = "Buyer Items"
        scEDICommerceItem5.TagString = "UTL1200"
        scEDICommerceItem5.Text = "Buyer Items"
        scEDICommerceItem6.Icon = CType(resources.GetObject("ButtonBarItem95.Icon"), System.Drawing.Icon)
        scEDICommerceItem6.Key = "UPC Codes"
        scEDICommerceItem6.TagString = "A1750"
        scEDICommerceItem6.Text = "UPC Codes"
        scEDICommerceGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scEDICommerceItem1, scEDICommerceItem2, scEDICommerceItem3, scEDICommerceItem4, scEDICommerceItem5, scEDICommerceItem6})
        scEDICommerceGroup.ItemsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        scEDICommerceGroup.StateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        scEDICommerceGroup.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        scEDICommerceGroup.Text = "Commerce"
        Me.ButtonBarEDI.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {scEDICommerceGroup})
        Me.ButtonBarEDI.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarEDI.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarEDI.HeaderGroupVisible = False
        Me.ButtonBarEDI.ItemAppearance = Janus.Windows.ButtonBar.ItemAppearance.TextImageBelow
        Me.ButtonBarEDI.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarEDI.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarEDI.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarEDI.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarEDI.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarEDI.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBarEDI.KeepSelection = False
        Me.ButtonBarEDI.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarEDI.Name = "ButtonBarEDI"
        Me.ButtonBarEDI.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Near
        Me.ButtonBarEDI.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.ItemImageAndText
        Me.ButtonBarEDI.ShadowOnHover = True
        Me.ButtonBarEDI.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarEDI.TabIndex = 11
        Me.ButtonBarEDI.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarEDI.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.WinXP
        '
        'UiTabPage20
        '
        Me.UiTabPage20.Controls.Add(Me.ButtonBarEDI_prgm)
        Me.UiTabPage20.ImageIndex = 18
        Me.UiTabPage20.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage20.Name = "UiTabPage20"
        Me.UiTabPage20.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage20.TabStop = True
        Me.UiTabPage20.Text = "Programs"
        Me.UiTabPage20.Visible = False
        '
        'ButtonBarEDI_prgm
        '
        Me.ButtonBarEDI_prgm.AllowDragGroups = False
        Me.ButtonBarEDI_prgm.AllowDrop = True
        Me.ButtonBarEDI_prgm.Alpha = 255
        Me.ButtonBarEDI_prgm.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI_prgm.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.OffBar
        Me.ButtonBarEDI_prgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarEDI_prgm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarEDI_prgm.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarEDI_prgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarEDI_prgm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarEDI_prgm.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.Radio
        scEDISetupItemA1700_1.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA1700_1.Key = "UCC LICENSE MAINTENANCE"
        scEDISetupItemA1700_1.TagString = "P=A1700.EDI.AMS2000;PARM=1"
        scEDISetupItemA1700_1.Text = "A1700{1}-UCC LICENSE MAINTENANCE"
        scEDISetupItemA1700_2.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA1700_2.Key = "NRMA/NRF COLOR MAINTENANCE"
        scEDISetupItemA1700_2.TagString = "P=A1700.EDI.AMS2000;PARM=2"
        scEDISetupItemA1700_2.Text = "A1700{2}-NRMA/NRF COLOR MAINTENANCE"
        scEDISetupItemA1700_3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA1700_3.Key = "NRMA/NRF SIZE MAINTENANCE"
        scEDISetupItemA1700_3.TagString = "P=A1700.EDI.AMS2000;PARM=3"
        scEDISetupItemA1700_3.Text = "A1700{3}-NRMA/NRF SIZE MAINTENANCE"
        scEDISetupItemA1700_4.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA1700_4.Key = "A1700(4)"
        scEDISetupItemA1700_4.TagString = "P=A1700.EDI.AMS2000;PARM=4"
        scEDISetupItemA1700_4.Text = "A1700{4}-STYLE/CLR XREF MAINTENANCE"
        scEDISetupItemA1700_5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA1700_5.Key = "UPC INQUIRY BY STYLE"
        scEDISetupItemA1700_5.TagString = "P=A1700.EDI.AMS2000;PARM=5"
        scEDISetupItemA1700_5.Text = "A1700{5}-UPC INQUIRY BY STYLE"
        scEDISetupItemA1700_6.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA1700_6.Key = "UPC LOOKUP VERIFICATION"
        scEDISetupItemA1700_6.TagString = "P=A1770.EDI.AMS2000"
        scEDISetupItemA1700_6.Text = "A1770-UPC LOOKUP VERIFICATION"
        scEDISetupItemA8110.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItemA8110.Key = "SETUP ""ED"" TABLE"
        scEDISetupItemA8110.TagString = "P=A8110.PUB.AMS2000"
        scEDISetupItemA8110.Text = "A8110-SETUP ""ED"" TABLE"
        scEDISetupItem5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItem5.Key = "STORE CROSS REFERENCE"
        scEDISetupItem5.TagString = "P=A1700.EDI.AMS2000;PARM=6"
        scEDISetupItem5.Text = "A1700{6}-STORE CROSS REFERENCE"
        scEDISetupItem6.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItem6.Key = "BUYER ITEM CROSS REFERENCE"
        scEDISetupItem6.TagString = "P=UTL1200.EDI.AMS2000"
        scEDISetupItem6.Text = "UTL1200-BUYER ITEM CROSS REFERENCE"
        scEDISetupItem7.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItem7.Key = "NAME AND ADDRESS MAINTENANCE"
        scEDISetupItem7.TagString = "P=A7100.PUB.AMS2000"
        scEDISetupItem7.Text = "A7100-NAME AND ADDRESS MAINTENANCE"
        scEDISetupItem8.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDISetupItem8.Key = "SHIPPING LABEL CODES SETUP"
        scEDISetupItem8.TagString = "P=SMC101.PROG.ADCS"
        scEDISetupItem8.Text = "SMC101-SHIPPING LABEL CODES SETUP"
        scEDIPurchaseGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scEDISetupItemA1700_1, scEDISetupItemA1700_2, scEDISetupItemA1700_3, scEDISetupItemA1700_4, scEDISetupItemA1700_5, scEDISetupItemA1700_6, scEDISetupItemA8110, scEDISetupItem5, scEDISetupItem6, scEDISetupItem7, scEDISetupItem8})
        scEDIPurchaseGroup.Key = "Setup"
        scEDIPurchaseGroup.Text = "Setup"
        scEDIPurchaseGroup.View = Janus.Windows.ButtonBar.ButtonBarView.List
        scEDIPurchaseOrderSetupItem1.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem1.Key = "PULL EDI FROM DiCentral"
        scEDIPurchaseOrderSetupItem1.TagString = "S=JOBIN.JOBEDI"
        scEDIPurchaseOrderSetupItem1.Text = "JOBIN-Pull E.D.I. "
        scEDIPurchaseOrderSetupItem2.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem2.Key = "POST EDI ORDERS"
        scEDIPurchaseOrderSetupItem2.TagString = "S=JOB027R.JOBEDI"
        scEDIPurchaseOrderSetupItem2.Text = "JOB027R-Post E.D.I. Orders"
        scEDIPurchaseOrderSetupItem3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem3.Key = "RELEASE ORDERS"
        scEDIPurchaseOrderSetupItem3.TagString = "P=A2000.PUB.AMS2000"
        scEDIPurchaseOrderSetupItem3.Text = "A2000-Release Orders On Hold"
        scEDIPurchaseOrderSetupItem4.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem4.Key = "MPC026"
        scEDIPurchaseOrderSetupItem4.TagString = "P=MPC026.EDI.AMS2000"
        scEDIPurchaseOrderSetupItem4.Text = "MPC026-E.D.I. Orders Recieved Report"
        scEDIPurchaseOrderSetupItem5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem5.Key = "MPC029"
        scEDIPurchaseOrderSetupItem5.TagString = "P=MPC029.EDI.AMS2000;PARM=1;INFO=""DALREREL"""
        scEDIPurchaseOrderSetupItem5.Text = "MPC029-E.D.I. Orders On Error Report"
        scEDIPurchaseOrderSetupItem6.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem6.Key = "ORDERS ON HOLD FILE REPORT"
        scEDIPurchaseOrderSetupItem6.TagString = "P=MPC242.EDI.AMS2000"
        scEDIPurchaseOrderSetupItem6.Text = "MPC242-Orders On Hold File Rreport"
        scEDIPurchaseOrderSetupItem7.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIPurchaseOrderSetupItem7.Key = "ORDERS ON HOLD FILE BY PO #"
        scEDIPurchaseOrderSetupItem7.TagString = "P=MPC243.EDI.AMS2000"
        scEDIPurchaseOrderSetupItem7.Text = "MPC243-Orders On Hold File By PO #"
        scEDIPurchaseOrderSetupGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scEDIPurchaseOrderSetupItem1, scEDIPurchaseOrderSetupItem2, scEDIPurchaseOrderSetupItem3, scEDIPurchaseOrderSetupItem4, scEDIPurchaseOrderSetupItem5, scEDIPurchaseOrderSetupItem6, scEDIPurchaseOrderSetupItem7})
        scEDIPurchaseOrderSetupGroup.Key = "Purchase Order (850)"
        scEDIPurchaseOrderSetupGroup.Text = "Purchase Order (850)"
        scEDIPurchaseOrderSetupGroup.View = Janus.Windows.ButtonBar.ButtonBarView.List
        scEDIShipNoticeSetupItem1.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIShipNoticeSetupItem1.Key = "ONLINE ASN(MPCED840 & MPCEO856)"
        scEDIShipNoticeSetupItem1.TagString = "S=JONL856.JOBEDI"
        scEDIShipNoticeSetupItem1.Text = "ONLINE ASN(MPCED840 & MPCEO856)"
        scEDIShipNoticeSetupItem2.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIShipNoticeSetupItem2.Key = "RECREATE ASN FILE"
        scEDIShipNoticeSetupItem2.TagString = "C=CRR856.SCRIPTS.AMS2000"
        scEDIShipNoticeSetupItem2.Text = "RECREATE ASN FILE"
        scEDIShipNoticeSetupItem3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIShipNoticeSetupItem3.Key = "TRANSMIT ASN FILE"
        scEDIShipNoticeSetupItem3.TagString = "S=JOBOT856.JOBEDI"
        scEDIShipNoticeSetupItem3.Text = "TRANSMIT ASN FILE"
        scEDIShipNoticeSetupItem4.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIShipNoticeSetupItem4.Key = "SHIPMENTS ON HOLD REPORT (SPC306)"
        scEDIShipNoticeSetupItem4.TagString = "S=SPC3068.JOB.ADCS"
        scEDIShipNoticeSetupItem4.Text = "SHIPMENTS ON HOLD REPORT (SPC306)"
        scEDIShipNoticeSetupItem5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIShipNoticeSetupItem5.Key = "VIEW / PRINT A JOB"
        scEDIShipNoticeSetupItem5.TagString = "C=CAJOB.SCRIPTS.AMS2000"
        scEDIShipNoticeSetupItem5.Text = "VIEW / PRINT A JOB"
        scEDIAdvancedShipNoticeGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scEDIShipNoticeSetupItem1, scEDIShipNoticeSetupItem2, scEDIShipNoticeSetupItem3, scEDIShipNoticeSetupItem4, scEDIShipNoticeSetupItem5})
        scEDIAdvancedShipNoticeGroup.Key = "SHIP NOTICE (856)"
        scEDIAdvancedShipNoticeGroup.Text = "Ship Notice (856)"
        scEDIAdvancedShipNoticeGroup.View = Janus.Windows.ButtonBar.ButtonBarView.List
        scEDIInvoiceSetupItem1.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem1.Key = "MISSING BUYER ITEMS"
        scEDIInvoiceSetupItem1.TagString = "P=UTL843ED.EDI.AMS2000"
        scEDIInvoiceSetupItem1.Text = "MISSING BUYER ITEMS"
        scEDIInvoiceSetupItem2.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem2.Key = "MISSING UPC(s)"
        scEDIInvoiceSetupItem2.TagString = "P=UTL843ED.EDI.AMS2000;PARM=3"
        scEDIInvoiceSetupItem2.Text = "MISSING UPC(s)"
        scEDIInvoiceSetupItem3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem3.Key = "MISSING RETAIL STORE(s)"
        scEDIInvoiceSetupItem3.TagString = "P=UTL843ED.EDI.AMS2000;PARM=1784"
        scEDIInvoiceSetupItem3.Text = "MISSING RETAIL STORE(s)"
        scEDIInvoiceSetupItem4.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem4.Key = "MISSING DEPARTMENT"
        scEDIInvoiceSetupItem4.TagString = "P=UTL843ED.EDI.AMS2000;PARM=4"
        scEDIInvoiceSetupItem4.Text = "MISSING DEPARTMENT"
        scEDIInvoiceSetupItem5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem5.Key = "CHECK FILE FOR ERRORS"
        scEDIInvoiceSetupItem5.TagString = "P=UTL842CK.EDI.AMS2000"
        scEDIInvoiceSetupItem5.Text = "CHECK FILE FOR ERRORS"
        scEDIInvoiceSetupItem6.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem6.Key = "REMOVE UNWANTED INVOICES FROM FILE"
        scEDIInvoiceSetupItem6.TagString = "P=UTL842CL.EDI.AMS2000"
        scEDIInvoiceSetupItem6.Text = "REMOVE UNWANTED INVOICES FROM FILE"
        ButtonBarItem125.Image = CType(resources.GetObject("ButtonBarItem125.Image"), System.Drawing.Image)
        ButtonBarItem125.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        ButtonBarItem125.Key = "RECREATE INVOICE FILE (MPCEO810)"
        ButtonBarItem125.TagString = "P=MPCEO810.EDI.AMS2000;PARM=1"
        ButtonBarItem125.Text = "RECREATE INVOICE FILE (MPCEO810)"
        scEDIInvoiceSetupItem11.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDIInvoiceSetupItem11.Key = "TRANSMIT INVOICE FILE"
        scEDIInvoiceSetupItem11.TagString = "S=JOBOT810.JOBEDI"
        scEDIInvoiceSetupItem11.Text = "TRANSMIT INVOICE FILE"
        scEDICatalogSetupItem6.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICatalogSetupItem6.Key = "VIEW / PRINT A JOB"
        scEDICatalogSetupItem6.TagString = "C=CAJOB.SCRIPTS.AMS2000"
        scEDICatalogSetupItem6.Text = "VIEW / PRINT A JOB"
        scEDIInvoiceGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scEDIInvoiceSetupItem1, scEDIInvoiceSetupItem2, scEDIInvoiceSetupItem3, scEDIInvoiceSetupItem4, scEDIInvoiceSetupItem5, scEDIInvoiceSetupItem6, ButtonBarItem125, scEDIInvoiceSetupItem11, scEDICatalogSetupItem6})
        scEDIInvoiceGroup.Key = "Invoice (810)"
        scEDIInvoiceGroup.Text = "Invoice (810)"
        scEDIInvoiceGroup.View = Janus.Windows.ButtonBar.ButtonBarView.List
        scEDICatalogSetupItem1.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICatalogSetupItem1.Key = "CREATE UPC-NRMA COLOR/SIZE REPORT"
        scEDICatalogSetupItem1.TagString = "P=UTL832.EDI.AMS2000"
        scEDICatalogSetupItem1.Text = "CREATE UPC-NRMA COLOR/SIZE REPORT"
        scEDICatalogSetupItem2.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICatalogSetupItem2.Key = "UPCs WITHOUT NRMA COLOR/SIZE REPORT"
        scEDICatalogSetupItem2.TagString = "P=UTL832.EDI.AMS2000;PARM=99"
        scEDICatalogSetupItem2.Text = "UPCs WITHOUT NRMA COLOR/SIZE REPORT"
        scEDICatalogSetupItem3.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICatalogSetupItem3.Key = "CREATE CATALOG FILE AS NEW (INIT)"
        scEDICatalogSetupItem3.TagString = "P=MPCED832.EDI.AMS2000;INFO=""INIT"""
        scEDICatalogSetupItem3.Text = "CREATE CATALOG FILE AS NEW (INIT)"
        scEDICatalogSetupItem4.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICatalogSetupItem4.Key = "CREATE CATALOG FILE"
        scEDICatalogSetupItem4.TagString = "C=CEDI832.SCRIPTS.AMS2000"
        scEDICatalogSetupItem4.Text = "CREATE CATALOG FILE"
        scEDICatalogSetupItem5.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
        scEDICatalogSetupItem5.Key = "VIEW / PRINT A JOB"
        scEDICatalogSetupItem5.TagString = "C=CAJOB.SCRIPTS.AMS2000"
        scEDICatalogSetupItem5.Text = "VIEW / PRINT A JOB"
        scEDICatalogSetupGroup.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scEDICatalogSetupItem1, scEDICatalogSetupItem2, scEDICatalogSetupItem3, scEDICatalogSetupItem4, scEDICatalogSetupItem5})
        scEDICatalogSetupGroup.Key = "Catalog (832)"
        scEDICatalogSetupGroup.Text = "Catalog (832)"
        scEDICatalogSetupGroup.View = Janus.Windows.ButtonBar.ButtonBarView.List
        Me.ButtonBarEDI_prgm.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {scEDIPurchaseGroup, scEDIPurchaseOrderSetupGroup, scEDIAdvancedShipNoticeGroup, scEDIInvoiceGroup, scEDICatalogSetupGroup})
        Me.ButtonBarEDI_prgm.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI_prgm.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarEDI_prgm.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI_prgm.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarEDI_prgm.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarEDI_prgm.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarEDI_prgm.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarEDI_prgm.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarEDI_prgm.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarEDI_prgm.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarEDI_prgm.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.ButtonBarEDI_prgm.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBarEDI_prgm.KeepSelection = False
        Me.ButtonBarEDI_prgm.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarEDI_prgm.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarEDI_prgm.Name = "ButtonBarEDI_prgm"
        Me.ButtonBarEDI_prgm.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Near
        Me.ButtonBarEDI_prgm.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.ItemImageAndText
        Me.ButtonBarEDI_prgm.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarEDI_prgm.TabIndex = 14
        Me.ButtonBarEDI_prgm.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarEDI_prgm.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.WinXP
        '
        'UiTabPage21
        '
        Me.UiTabPage21.Controls.Add(Me.ButtonBarEDI_rep)
        Me.UiTabPage21.ImageIndex = 19
        Me.UiTabPage21.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage21.Name = "UiTabPage21"
        Me.UiTabPage21.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage21.TabStop = True
        Me.UiTabPage21.Text = "Reports"
        Me.UiTabPage21.Visible = False
        '
        'ButtonBarEDI_rep
        '
        Me.ButtonBarEDI_rep.AllowDragGroups = False
        Me.ButtonBarEDI_rep.AllowDrop = True
        Me.ButtonBarEDI_rep.Alpha = 255
        Me.ButtonBarEDI_rep.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI_rep.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.OffBar
        Me.ButtonBarEDI_rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarEDI_rep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarEDI_rep.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarEDI_rep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarEDI_rep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarEDI_rep.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.Radio
        scReportsGroupOnline11.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        scReportsGroupOnline11.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        scReportsGroupOnline11.Image = CType(resources.GetObject("ButtonBarGroup18.Image"), System.Drawing.Image)
        scReportsGroupOnline11.Key = "Online Reports"
        scReportsGroupOnline11.Text = "Online Reports"
        scReportsGroupOnline11.View = Janus.Windows.ButtonBar.ButtonBarView.List
        scReportsGroupBatch11.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        scReportsGroupBatch11.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        scReportsGroupBatch11.Image = CType(resources.GetObject("ButtonBarGroup19.Image"), System.Drawing.Image)
        scReportsItemMPC242_2.Key = "MPC242"
        scReportsItemMPC242_2.TagString = "P=MPC242.EDI.AMS2000"
        scReportsItemMPC242_2.Text = "MPC242-ORDERS ON HOLD FILE"
        scReportsGroupBatch11.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {scReportsItemMPC242_2})
        scReportsGroupBatch11.Key = "Batch Reports"
        scReportsGroupBatch11.Text = "Batch Reports"
        scReportsGroupBatch11.View = Janus.Windows.ButtonBar.ButtonBarView.List
        Me.ButtonBarEDI_rep.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {scReportsGroupOnline11, scReportsGroupBatch11})
        Me.ButtonBarEDI_rep.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI_rep.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarEDI_rep.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarEDI_rep.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarEDI_rep.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarEDI_rep.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarEDI_rep.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarEDI_rep.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarEDI_rep.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarEDI_rep.ItemsStateStyles.SelectedFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.ButtonBarEDI_rep.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBarEDI_rep.KeepSelection = False
        Me.ButtonBarEDI_rep.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarEDI_rep.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarEDI_rep.Name = "ButtonBarEDI_rep"
        Me.ButtonBarEDI_rep.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.Near
        Me.ButtonBarEDI_rep.SelectionArea = Janus.Windows.ButtonBar.SelectionArea.ItemImageAndText
        Me.ButtonBarEDI_rep.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarEDI_rep.SmallImageList = Me.imlToolbarIcons
        Me.ButtonBarEDI_rep.TabIndex = 14
        Me.ButtonBarEDI_rep.ThemedAreas = Janus.Windows.ButtonBar.ThemedArea.None
        Me.ButtonBarEDI_rep.VisualStyle = Janus.Windows.ButtonBar.VisualStyle.WinXP
        '
        'uiPanelProduction
        '
        Me.uiPanelProduction.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.True
        Me.uiPanelProduction.Enabled = False
        Me.uiPanelProduction.ImageIndex = 23
        Me.uiPanelProduction.InnerContainer = Me.uiPanelProductionContainer
        Me.uiPanelProduction.LargeImage = CType(resources.GetObject("uiPanelProduction.LargeImage"), System.Drawing.Image)
        Me.uiPanelProduction.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelProduction.Name = "uiPanelProduction"
        Me.uiPanelProduction.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelProduction.TabIndex = 4
        Me.uiPanelProduction.Text = "Production"
        '
        'uiPanelProductionContainer
        '
        Me.uiPanelProductionContainer.Controls.Add(Me.UiTabProduction)
        Me.uiPanelProductionContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelProductionContainer.Name = "uiPanelProductionContainer"
        Me.uiPanelProductionContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelProductionContainer.TabIndex = 0
        '
        'UiTabProduction
        '
        Me.UiTabProduction.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTabProduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabProduction.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabProduction.ImageList = Me.imlToolbarIcons
        Me.UiTabProduction.Location = New System.Drawing.Point(0, 0)
        Me.UiTabProduction.Name = "UiTabProduction"
        Me.UiTabProduction.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabProduction.Size = New System.Drawing.Size(290, 509)
        Me.UiTabProduction.TabIndex = 1
        Me.UiTabProduction.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage5, Me.UiTabPage6, Me.UiTabPage13})
        Me.UiTabProduction.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Left
        Me.UiTabProduction.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        Me.UiTabProduction.VisualStyleManager = Me.VisualStyleManager1
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.ButtonBarProduction)
        Me.UiTabPage5.ImageIndex = 17
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPage5.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage5.TabStop = True
        Me.UiTabPage5.Text = "Views"
        '
        'ButtonBarProduction
        '
        Me.ButtonBarProduction.AllowDrop = True
        Me.ButtonBarProduction.Alpha = 255
        Me.ButtonBarProduction.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction.BorderStyle = Janus.Windows.ButtonBar.BorderStyle.OffBar
        Me.ButtonBarProduction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarProduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarProduction.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarProduction.GroupAppearance = Janus.Windows.ButtonBar.GroupAppearance.HeaderGroup
    End Sub

End Class
#End Region
