Partial Class frmMainNet
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainNet))
        Dim ButtonBarGroup20 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem134 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem135 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem136 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem137 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem138 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem139 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem140 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarGroup21 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem141 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem142 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem143 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem144 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem145 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem146 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem147 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem148 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem149 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem150 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem151 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem152 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem153 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem154 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem155 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem156 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem157 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem158 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem159 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem160 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem161 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem162 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem163 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem164 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem165 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarGroup22 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem166 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem167 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem168 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem169 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem170 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem171 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem172 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem173 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem174 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem175 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem176 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem177 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem178 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem179 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem180 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarGroup23 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarGroup24 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem181 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarGroup25 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem182 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem183 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem184 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem185 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem186 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarGroup26 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem187 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem188 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem189 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem190 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem191 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem192 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem193 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem194 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem195 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem196 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem197 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem198 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem199 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem200 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarItem201 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Dim ButtonBarGroup27 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarGroup28 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem202 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        ButtonBarGroup20.Image = CType(resources.GetObject("ButtonBarGroup20.Image"), System.Drawing.Image)
        ButtonBarGroup20.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem134.Image = CType(resources.GetObject("ButtonBarItem134.Image"), System.Drawing.Image)
        ButtonBarItem134.Key = "A3510"
        ButtonBarItem134.TagString = "A3510"
        ButtonBarItem134.Text = "Contractors"
        ButtonBarItem135.Image = CType(resources.GetObject("ButtonBarItem135.Image"), System.Drawing.Image)
        ButtonBarItem135.Key = "A6240"
        ButtonBarItem135.TagString = "A6240"
        ButtonBarItem135.Text = "WIP Required"
        ButtonBarItem136.Image = CType(resources.GetObject("ButtonBarItem136.Image"), System.Drawing.Image)
        ButtonBarItem136.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem136.Key = "A3700"
        ButtonBarItem136.TagString = "A3700"
        ButtonBarItem136.Text = "WIP Allocated"
        ButtonBarItem137.Image = CType(resources.GetObject("ButtonBarItem137.Image"), System.Drawing.Image)
        ButtonBarItem137.Key = "A6130C"
        ButtonBarItem137.TagString = "A6130C"
        ButtonBarItem137.Text = "WIP Lots"
        ButtonBarItem138.Image = CType(resources.GetObject("ButtonBarItem138.Image"), System.Drawing.Image)
        ButtonBarItem138.Key = "A3070"
        ButtonBarItem138.TagString = "A3070"
        ButtonBarItem138.Text = "Production"
        ButtonBarItem139.Image = CType(resources.GetObject("ButtonBarItem139.Image"), System.Drawing.Image)
        ButtonBarItem139.Key = "I3080"
        ButtonBarItem139.TagString = "I3080"
        ButtonBarItem139.Text = "Import"
        ButtonBarItem140.Image = CType(resources.GetObject("ButtonBarItem140.Image"), System.Drawing.Image)
        ButtonBarItem140.Key = "I3580"
        ButtonBarItem140.TagString = "I3580"
        ButtonBarItem140.Text = "Import Receipts"
        ButtonBarGroup20.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem134, ButtonBarItem135, ButtonBarItem136, ButtonBarItem137, ButtonBarItem138, ButtonBarItem139, ButtonBarItem140})
        ButtonBarGroup20.ItemsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup20.StateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup20.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        ButtonBarGroup20.Text = "Manufacture"
        Me.ButtonBarProduction.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup20})
        Me.ButtonBarProduction.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarProduction.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarProduction.HeaderGroupVisible = False
        Me.ButtonBarProduction.ItemAppearance = CType(1, Janus.Windows.ButtonBar.ItemAppearance)
        Me.ButtonBarProduction.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarProduction.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduction.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarProduction.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduction.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarProduction.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarProduction.KeepSelection = False
        Me.ButtonBarProduction.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarProduction.Name = "ButtonBarProduction"
        Me.ButtonBarProduction.ScrollLocation = CType(0, Janus.Windows.ButtonBar.ScrollLocation)
        Me.ButtonBarProduction.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.ButtonBarProduction.ShadowOnHover = True
        Me.ButtonBarProduction.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarProduction.TabIndex = 11
        Me.ButtonBarProduction.ThemedAreas = CType(0, Janus.Windows.ButtonBar.ThemedArea)
        Me.ButtonBarProduction.VisualStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.UiTabPage6.Controls.Add(Me.ButtonBarProduction_prgm)
        Me.UiTabPage6.ImageIndex = 18
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage6.TabStop = True
        Me.UiTabPage6.Text = "Programs"
        Me.UiTabPage6.Visible = False
        Me.ButtonBarProduction_prgm.AllowDragGroups = False
        Me.ButtonBarProduction_prgm.AllowDrop = True
        Me.ButtonBarProduction_prgm.Alpha = 255
        Me.ButtonBarProduction_prgm.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction_prgm.BorderStyle = CType(2, Janus.Windows.ButtonBar.BorderStyle)
        Me.ButtonBarProduction_prgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarProduction_prgm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarProduction_prgm.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarProduction_prgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduction_prgm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarProduction_prgm.GroupAppearance = CType(2, Janus.Windows.ButtonBar.GroupAppearance)
        ButtonBarItem141.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem141.Key = "A8110"
        ButtonBarItem141.TagString = "P=A8110.NET"
        ButtonBarItem141.Text = "A8110 - Table Maintenance"
        ButtonBarItem142.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem142.Key = "A3740"
        ButtonBarItem142.TagString = "P=A3740.PUB.AMS2000"
        ButtonBarItem142.Text = "A3740-Aux Table Maintenance"
        ButtonBarItem143.Enabled = False
        ButtonBarItem143.Image = CType(resources.GetObject("ButtonBarItem143.Image"), System.Drawing.Image)
        ButtonBarItem143.Key = "Item4"
        ButtonBarItem144.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem144.Key = "A5220"
        ButtonBarItem144.TagString = "P=A5220.PUB.AMS2000"
        ButtonBarItem144.Text = "A5220-Allocation Preview"
        ButtonBarItem145.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem145.Key = "A5230"
        ButtonBarItem145.TagString = "P=A5230.PUB.AMS2000"
        ButtonBarItem145.Text = "A5230-Open To Ship Inquiry"
        ButtonBarItem146.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem146.Key = "A5410"
        ButtonBarItem146.TagString = "P=A5410.PUB.AMS2000"
        ButtonBarItem146.Text = "A5410-Product OTS Inquiry"
        ButtonBarItem147.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem147.Key = "A5390"
        ButtonBarItem147.TagString = "P=A5390.PUB.AMS2000"
        ButtonBarItem147.Text = "A5390-Open To Sell"
        ButtonBarItem148.Enabled = False
        ButtonBarItem148.Image = CType(resources.GetObject("ButtonBarItem148.Image"), System.Drawing.Image)
        ButtonBarItem148.Key = "Item1"
        ButtonBarItem149.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem149.Key = "TELRENOR"
        ButtonBarItem149.TagString = "P=TELRENOR.NET"
        ButtonBarItem149.Text = "TELRENOR-Contractor Master"
        ButtonBarItem149.ToolTipText = "To Enter Vendor/Mills and Contractors"
        ButtonBarItem150.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem150.Key = "A3510"
        ButtonBarItem150.TagString = "P=A3510.PUB.AMS2000"
        ButtonBarItem150.Text = "A3510-Contractor Inquiry"
        ButtonBarItem151.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem151.Key = "AINQ2"
        ButtonBarItem151.TagString = "P=AINQ.PUB.AMS2000;PARM=2"
        ButtonBarItem151.Text = "AINQ2-Contractor Inquiry"
        ButtonBarItem152.Enabled = False
        ButtonBarItem152.Image = CType(resources.GetObject("ButtonBarItem152.Image"), System.Drawing.Image)
        ButtonBarItem152.Key = "Item2"
        ButtonBarItem153.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem153.Key = "A6240"
        ButtonBarItem153.TagString = "P=A6240.PUB.AMS2000"
        ButtonBarItem153.Text = "A6240-WIP Entry"
        ButtonBarItem154.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem154.Key = "A3070"
        ButtonBarItem154.TagString = "P=A3070.PUB.AMS2000"
        ButtonBarItem154.Text = "A3070-Cut Entry"
        ButtonBarItem155.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem155.Key = "A5600"
        ButtonBarItem155.TagString = "P=A5600.PUB.AMS2000"
        ButtonBarItem155.Text = "A5600-Cut to Order Allocation"
        ButtonBarItem156.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem156.Key = "A9850"
        ButtonBarItem156.TagString = "P=A9850.PUB.AMS2000"
        ButtonBarItem156.Text = "A9850-Cut to Order Allocation Maintenance"
        ButtonBarItem157.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem157.Key = "A6130"
        ButtonBarItem157.TagString = "P=A6130.PUB.AMS2000"
        ButtonBarItem157.Text = "A6130-Material Quality Control"
        ButtonBarItem158.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem158.Key = "A3700"
        ButtonBarItem158.TagString = "P=A3700.PUB.AMS2000"
        ButtonBarItem158.Text = "A3700-Cut Preparation"
        ButtonBarItem159.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem159.Key = "A3100"
        ButtonBarItem159.TagString = "P=A3100.PUB.AMS2000"
        ButtonBarItem159.Text = "A3100-WIP Tracking"
        ButtonBarItem160.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem160.Key = "MPC351HP"
        ButtonBarItem160.TagString = "P=MPC351.PUB.AMS2000"
        ButtonBarItem160.Text = "MPC351HP-Cut Ticket"
        ButtonBarItem161.Enabled = False
        ButtonBarItem161.Image = CType(resources.GetObject("ButtonBarItem161.Image"), System.Drawing.Image)
        ButtonBarItem161.Key = "Item3"
        ButtonBarItem162.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem162.Key = "A1170"
        ButtonBarItem162.TagString = "P=A1170.PUB.AMS2000"
        ButtonBarItem162.Text = "A1170-Inventory Adjust"
        ButtonBarItem163.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem163.Key = "A3200"
        ButtonBarItem163.TagString = "P=A3200.PUB.AMS2000"
        ButtonBarItem163.Text = "A3200-WIP Recieving"
        ButtonBarItem164.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem164.Key = "A3072"
        ButtonBarItem164.TagString = "P=A3072.PUB.AMS2000"
        ButtonBarItem164.Text = "A3072-Cut Inquiry"
        ButtonBarItem165.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem165.Key = "AINQ1"
        ButtonBarItem165.TagString = "P=AINQ.PUB.AMS2000;PARM=1"
        ButtonBarItem165.Text = "AINQ1-Cut and Sold Inquiry"
        ButtonBarGroup21.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem141, ButtonBarItem142, ButtonBarItem143, ButtonBarItem144, ButtonBarItem145, ButtonBarItem146, ButtonBarItem147, ButtonBarItem148, ButtonBarItem149, ButtonBarItem150, ButtonBarItem151, ButtonBarItem152, ButtonBarItem153, ButtonBarItem154, ButtonBarItem155, ButtonBarItem156, ButtonBarItem157, ButtonBarItem158, ButtonBarItem159, ButtonBarItem160, ButtonBarItem161, ButtonBarItem162, ButtonBarItem163, ButtonBarItem164, ButtonBarItem165})
        ButtonBarGroup21.Key = "Domestic"
        ButtonBarGroup21.Text = "Domestic"
        ButtonBarGroup21.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        ButtonBarItem166.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem166.Key = "TELRENOR"
        ButtonBarItem166.TagString = "P=TELRENOR.NET"
        ButtonBarItem166.Text = "TELRENOR-Contractor Master"
        ButtonBarItem167.Enabled = False
        ButtonBarItem167.Image = CType(resources.GetObject("ButtonBarItem167.Image"), System.Drawing.Image)
        ButtonBarItem167.Key = "Item1"
        ButtonBarItem168.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem168.Key = "I3080"
        ButtonBarItem168.TagString = "P=I3080.PUB.AMS2000"
        ButtonBarItem168.Text = "I3080-Contract Entry"
        ButtonBarItem169.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem169.Key = "I3480"
        ButtonBarItem169.TagString = "P=I3480.PUB.AMS2000"
        ButtonBarItem169.Text = "I3480-Contract Note Entry"
        ButtonBarItem170.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem170.Key = "A5600"
        ButtonBarItem170.TagString = "P=A5600.PUB.AMS2000"
        ButtonBarItem170.Text = "A5600-Contract Allocate to Order"
        ButtonBarItem171.Enabled = False
        ButtonBarItem171.Image = CType(resources.GetObject("ButtonBarItem171.Image"), System.Drawing.Image)
        ButtonBarItem171.Key = "Item2"
        ButtonBarItem172.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem172.Key = "I3380"
        ButtonBarItem172.TagString = "P=I3380.PUB.AMS2000"
        ButtonBarItem172.Text = "I3380-Contract Projected Gross Margin"
        ButtonBarItem173.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem173.Key = "I3580"
        ButtonBarItem173.TagString = "P=I3580.PUB.AMS2000"
        ButtonBarItem173.Text = "I3580-Contract Actual Cost"
        ButtonBarItem174.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem174.Key = "I3680"
        ButtonBarItem174.TagString = "P=I3680.PUB.AMS2000"
        ButtonBarItem174.Text = "I3680-Contract Cost Table"
        ButtonBarItem175.Enabled = False
        ButtonBarItem175.Image = CType(resources.GetObject("ButtonBarItem175.Image"), System.Drawing.Image)
        ButtonBarItem175.Key = "Item3"
        ButtonBarItem176.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem176.Key = "I3485"
        ButtonBarItem176.TagString = "P=I3485.PUB.AMS2000"
        ButtonBarItem176.Text = "I3485-Contract Inquiry and Print"
        ButtonBarItem177.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem177.Key = "AG3485"
        ButtonBarItem177.TagString = "P=AG3485.PUB.AMS2000"
        ButtonBarItem177.Text = "AG3485-Agent Information"
        ButtonBarItem178.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem178.Key = "TMA3485"
        ButtonBarItem178.TagString = "P=TMA3485.NET"
        ButtonBarItem178.Text = "TMA3485-Contract Terms of Agreement"
        ButtonBarItem179.Enabled = False
        ButtonBarItem179.Image = CType(resources.GetObject("ButtonBarItem179.Image"), System.Drawing.Image)
        ButtonBarItem179.Key = "Item4"
        ButtonBarItem180.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem180.Key = "I3200"
        ButtonBarItem180.TagString = "P=I3200.PUB.AMS2000"
        ButtonBarItem180.Text = "I3200-Contract Recieving"
        ButtonBarGroup22.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem166, ButtonBarItem167, ButtonBarItem168, ButtonBarItem169, ButtonBarItem170, ButtonBarItem171, ButtonBarItem172, ButtonBarItem173, ButtonBarItem174, ButtonBarItem175, ButtonBarItem176, ButtonBarItem177, ButtonBarItem178, ButtonBarItem179, ButtonBarItem180})
        ButtonBarGroup22.Key = "Import"
        ButtonBarGroup22.Text = "Import"
        ButtonBarGroup22.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        Me.ButtonBarProduction_prgm.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup21, ButtonBarGroup22})
        Me.ButtonBarProduction_prgm.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction_prgm.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarProduction_prgm.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction_prgm.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarProduction_prgm.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarProduction_prgm.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduction_prgm.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduction_prgm.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarProduction_prgm.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduction_prgm.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarProduction_prgm.ItemsStateStyles.SelectedFormatStyle.FontBold = CType(2, Janus.Windows.ButtonBar.TriState)
        Me.ButtonBarProduction_prgm.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarProduction_prgm.KeepSelection = False
        Me.ButtonBarProduction_prgm.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarProduction_prgm.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarProduction_prgm.Name = "ButtonBarProduction_prgm"
        Me.ButtonBarProduction_prgm.ScrollLocation = CType(0, Janus.Windows.ButtonBar.ScrollLocation)
        Me.ButtonBarProduction_prgm.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.ButtonBarProduction_prgm.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarProduction_prgm.TabIndex = 13
        Me.ButtonBarProduction_prgm.ThemedAreas = CType(0, Janus.Windows.ButtonBar.ThemedArea)
        Me.ButtonBarProduction_prgm.VisualStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.UiTabPage13.Controls.Add(Me.ButtonBarProduction_Rep)
        Me.UiTabPage13.ImageIndex = 19
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage13.TabStop = True
        Me.UiTabPage13.Text = "Reports"
        Me.ButtonBarProduction_Rep.AllowDragGroups = False
        Me.ButtonBarProduction_Rep.AllowDrop = True
        Me.ButtonBarProduction_Rep.Alpha = 255
        Me.ButtonBarProduction_Rep.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction_Rep.BorderStyle = CType(2, Janus.Windows.ButtonBar.BorderStyle)
        Me.ButtonBarProduction_Rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarProduction_Rep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarProduction_Rep.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarProduction_Rep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduction_Rep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarProduction_Rep.GroupAppearance = CType(1, Janus.Windows.ButtonBar.GroupAppearance)
        ButtonBarGroup23.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup23.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        ButtonBarGroup23.Image = CType(resources.GetObject("ButtonBarGroup23.Image"), System.Drawing.Image)
        ButtonBarGroup23.Key = "Online Reports"
        ButtonBarGroup23.Text = "Online Reports"
        ButtonBarGroup23.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        ButtonBarGroup24.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup24.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        ButtonBarGroup24.Image = CType(resources.GetObject("ButtonBarGroup24.Image"), System.Drawing.Image)
        ButtonBarItem181.Key = "MPC242"
        ButtonBarItem181.TagString = "P=MPC242.EDI.AMS2000"
        ButtonBarItem181.Text = "MPC242-ORDERS ON HOLD FILE"
        ButtonBarGroup24.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem181})
        ButtonBarGroup24.Key = "Batch Reports"
        ButtonBarGroup24.Text = "Batch Reports"
        ButtonBarGroup24.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        Me.ButtonBarProduction_Rep.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup23, ButtonBarGroup24})
        Me.ButtonBarProduction_Rep.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction_Rep.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarProduction_Rep.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarProduction_Rep.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarProduction_Rep.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarProduction_Rep.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduction_Rep.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarProduction_Rep.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarProduction_Rep.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarProduction_Rep.ItemsStateStyles.SelectedFormatStyle.FontBold = CType(2, Janus.Windows.ButtonBar.TriState)
        Me.ButtonBarProduction_Rep.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarProduction_Rep.KeepSelection = False
        Me.ButtonBarProduction_Rep.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarProduction_Rep.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarProduction_Rep.Name = "ButtonBarProduction_Rep"
        Me.ButtonBarProduction_Rep.ScrollLocation = CType(0, Janus.Windows.ButtonBar.ScrollLocation)
        Me.ButtonBarProduction_Rep.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.ButtonBarProduction_Rep.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarProduction_Rep.SmallImageList = Me.imlToolbarIcons
        Me.ButtonBarProduction_Rep.TabIndex = 15
        Me.ButtonBarProduction_Rep.ThemedAreas = CType(0, Janus.Windows.ButtonBar.ThemedArea)
        Me.ButtonBarProduction_Rep.VisualStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.uiPanelBilling.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelBilling.Enabled = False
        Me.uiPanelBilling.ImageIndex = 19
        Me.uiPanelBilling.InnerContainer = Me.uiPanelBillingContainer
        Me.uiPanelBilling.LargeImage = CType(resources.GetObject("uiPanelBilling.LargeImage"), System.Drawing.Image)
        Me.uiPanelBilling.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelBilling.Name = "uiPanelBilling"
        Me.uiPanelBilling.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelBilling.TabIndex = 4
        Me.uiPanelBilling.Text = "Billing"
        Me.uiPanelBillingContainer.Controls.Add(Me.UiTabBilling)
        Me.uiPanelBillingContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelBillingContainer.Name = "uiPanelBillingContainer"
        Me.uiPanelBillingContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelBillingContainer.TabIndex = 0
        Me.UiTabBilling.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTabBilling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabBilling.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabBilling.ImageList = Me.imlToolbarIcons
        Me.UiTabBilling.Location = New System.Drawing.Point(0, 0)
        Me.UiTabBilling.Name = "UiTabBilling"
        Me.UiTabBilling.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabBilling.Size = New System.Drawing.Size(290, 509)
        Me.UiTabBilling.TabIndex = 1
        Me.UiTabBilling.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage7, Me.UiTabPage8, Me.UiTabPage14})
        Me.UiTabBilling.TabStripAlignment = CType(3, Janus.Windows.UI.Tab.TabStripAlignment)
        Me.UiTabBilling.VisualStyle = CType(1, Janus.Windows.UI.Tab.TabVisualStyle)
        Me.UiTabBilling.VisualStyleManager = Me.VisualStyleManager1
        Me.UiTabPage7.Controls.Add(Me.ButtonBarBilling)
        Me.UiTabPage7.ImageIndex = 17
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPage7.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage7.TabStop = True
        Me.UiTabPage7.Text = "Views"
        Me.ButtonBarBilling.AllowDrop = True
        Me.ButtonBarBilling.Alpha = 255
        Me.ButtonBarBilling.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling.BorderStyle = CType(2, Janus.Windows.ButtonBar.BorderStyle)
        Me.ButtonBarBilling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarBilling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarBilling.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarBilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarBilling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarBilling.GroupAppearance = CType(2, Janus.Windows.ButtonBar.GroupAppearance)
        ButtonBarGroup25.Image = CType(resources.GetObject("ButtonBarGroup25.Image"), System.Drawing.Image)
        ButtonBarGroup25.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem182.Image = CType(resources.GetObject("ButtonBarItem182.Image"), System.Drawing.Image)
        ButtonBarItem182.Key = "B0000"
        ButtonBarItem182.TagString = "B0000"
        ButtonBarItem182.Text = "Not Allocated"
        ButtonBarItem183.Image = CType(resources.GetObject("ButtonBarItem183.Image"), System.Drawing.Image)
        ButtonBarItem183.Key = "A5220"
        ButtonBarItem183.TagString = "A5220"
        ButtonBarItem183.Text = "Allocation"
        ButtonBarItem184.Image = CType(resources.GetObject("ButtonBarItem184.Image"), System.Drawing.Image)
        ButtonBarItem184.Key = "AINQ6"
        ButtonBarItem184.TagString = "AINQ6"
        ButtonBarItem184.Text = "Invoice"
        ButtonBarItem185.Image = CType(resources.GetObject("ButtonBarItem185.Image"), System.Drawing.Image)
        ButtonBarItem185.Key = "A8900"
        ButtonBarItem185.TagString = "A8900"
        ButtonBarItem185.Text = "Return Authorizations"
        ButtonBarItem186.Image = CType(resources.GetObject("ButtonBarItem186.Image"), System.Drawing.Image)
        ButtonBarItem186.Key = "AINQ7"
        ButtonBarItem186.TagString = "AINQ7"
        ButtonBarItem186.Text = "Credit Memo"
        ButtonBarGroup25.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem182, ButtonBarItem183, ButtonBarItem184, ButtonBarItem185, ButtonBarItem186})
        ButtonBarGroup25.ItemsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup25.StateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup25.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        ButtonBarGroup25.Text = "Billing"
        Me.ButtonBarBilling.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup25})
        Me.ButtonBarBilling.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarBilling.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarBilling.HeaderGroupVisible = False
        Me.ButtonBarBilling.ItemAppearance = CType(1, Janus.Windows.ButtonBar.ItemAppearance)
        Me.ButtonBarBilling.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarBilling.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarBilling.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarBilling.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarBilling.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarBilling.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarBilling.KeepSelection = False
        Me.ButtonBarBilling.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarBilling.Name = "ButtonBarBilling"
        Me.ButtonBarBilling.ScrollLocation = CType(0, Janus.Windows.ButtonBar.ScrollLocation)
        Me.ButtonBarBilling.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.ButtonBarBilling.ShadowOnHover = True
        Me.ButtonBarBilling.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarBilling.TabIndex = 11
        Me.ButtonBarBilling.ThemedAreas = CType(0, Janus.Windows.ButtonBar.ThemedArea)
        Me.ButtonBarBilling.VisualStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.UiTabPage8.Controls.Add(Me.ButtonBarBilling_prgm)
        Me.UiTabPage8.ImageIndex = 18
        Me.UiTabPage8.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage8.Name = "UiTabPage8"
        Me.UiTabPage8.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage8.TabStop = True
        Me.UiTabPage8.Text = "Programs"
        Me.UiTabPage8.Visible = False
        Me.ButtonBarBilling_prgm.AllowDragGroups = False
        Me.ButtonBarBilling_prgm.AllowDrop = True
        Me.ButtonBarBilling_prgm.Alpha = 255
        Me.ButtonBarBilling_prgm.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling_prgm.BorderStyle = CType(2, Janus.Windows.ButtonBar.BorderStyle)
        Me.ButtonBarBilling_prgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarBilling_prgm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarBilling_prgm.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarBilling_prgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarBilling_prgm.ForeColor = System.Drawing.SystemColors.ControlText
        ButtonBarItem187.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem187.Key = "A8110"
        ButtonBarItem187.TagString = "P=A8110.NET"
        ButtonBarItem187.Text = "A8110 - Table Maintenance"
        ButtonBarItem188.Enabled = False
        ButtonBarItem188.Image = CType(resources.GetObject("ButtonBarItem188.Image"), System.Drawing.Image)
        ButtonBarItem188.Key = "Item1"
        ButtonBarItem189.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem189.Key = "B0000"
        ButtonBarItem189.TagString = "P=B0000.ALLOC.AMS2000"
        ButtonBarItem189.Text = "B0000-Automatic Allocation"
        ButtonBarItem190.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem190.Key = "A9830"
        ButtonBarItem190.TagString = "P=A9830.PUB.AMS2000"
        ButtonBarItem190.Text = "A9830-Picking Ticket Allocation"
        ButtonBarItem191.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem191.Key = "A8300"
        ButtonBarItem191.TagString = "P=A8300.PUB.AMS2000"
        ButtonBarItem191.Text = "A8300-Pack and Hold"
        ButtonBarItem192.Enabled = False
        ButtonBarItem192.Image = CType(resources.GetObject("ButtonBarItem192.Image"), System.Drawing.Image)
        ButtonBarItem192.Key = "Item2"
        ButtonBarItem193.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem193.Key = "A8400"
        ButtonBarItem193.TagString = "P=A8400.PUB.AMS2000"
        ButtonBarItem193.Text = "A8400-Invoicing"
        ButtonBarItem194.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem194.Key = "A8430"
        ButtonBarItem194.TagString = "P=A8430.PUB.AMS2000"
        ButtonBarItem194.Text = "A8430-Invoice Print"
        ButtonBarItem195.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem195.Key = "AINQ6"
        ButtonBarItem195.TagString = "P=AINQ.PUB.AMS2000;PARM=6"
        ButtonBarItem195.Text = "AINQ6-Invoice Inquiry"
        ButtonBarItem196.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem196.Key = "JEINV"
        ButtonBarItem196.TagString = "P=JEINV.PUB.AMS2000"
        ButtonBarItem196.Text = "JEINV-Email Invoices"
        ButtonBarItem197.Enabled = False
        ButtonBarItem197.Image = CType(resources.GetObject("ButtonBarItem197.Image"), System.Drawing.Image)
        ButtonBarItem197.Key = "Item3"
        ButtonBarItem198.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem198.Key = "A8900"
        ButtonBarItem198.TagString = "P=A8900.PUB.AMS2000"
        ButtonBarItem198.Text = "A8900-Return Authorizations"
        ButtonBarItem199.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem199.Key = "A8040"
        ButtonBarItem199.TagString = "P=A8040.PUB.AMS2000"
        ButtonBarItem199.Text = "A8040-Credit Memo"
        ButtonBarItem200.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem200.Key = "AINQ7"
        ButtonBarItem200.TagString = "P=AINQ.PUB.AMS2000;PARM=7"
        ButtonBarItem200.Text = "AINQ7-Credit Memo Inqury"
        ButtonBarItem201.ImageAlignment = CType(1, Janus.Windows.ButtonBar.Alignment)
        ButtonBarItem201.Key = "MPCM52"
        ButtonBarItem201.TagString = "P=MPCM52.PUB.AMS2000"
        ButtonBarItem201.Text = "MPCM52-Reason Code Maintenance"
        ButtonBarGroup26.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem187, ButtonBarItem188, ButtonBarItem189, ButtonBarItem190, ButtonBarItem191, ButtonBarItem192, ButtonBarItem193, ButtonBarItem194, ButtonBarItem195, ButtonBarItem196, ButtonBarItem197, ButtonBarItem198, ButtonBarItem199, ButtonBarItem200, ButtonBarItem201})
        ButtonBarGroup26.Key = "Group1"
        ButtonBarGroup26.Text = "New Group"
        ButtonBarGroup26.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        Me.ButtonBarBilling_prgm.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup26})
        Me.ButtonBarBilling_prgm.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling_prgm.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.ButtonBarBilling_prgm.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarBilling_prgm.HeaderGroupVisible = False
        Me.ButtonBarBilling_prgm.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarBilling_prgm.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarBilling_prgm.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarBilling_prgm.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarBilling_prgm.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarBilling_prgm.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarBilling_prgm.ItemsStateStyles.SelectedFormatStyle.FontBold = CType(2, Janus.Windows.ButtonBar.TriState)
        Me.ButtonBarBilling_prgm.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarBilling_prgm.KeepSelection = False
        Me.ButtonBarBilling_prgm.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarBilling_prgm.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarBilling_prgm.Name = "ButtonBarBilling_prgm"
        Me.ButtonBarBilling_prgm.ScrollLocation = CType(0, Janus.Windows.ButtonBar.ScrollLocation)
        Me.ButtonBarBilling_prgm.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.ButtonBarBilling_prgm.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarBilling_prgm.TabIndex = 13
        Me.ButtonBarBilling_prgm.ThemedAreas = CType(0, Janus.Windows.ButtonBar.ThemedArea)
        Me.ButtonBarBilling_prgm.VisualStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.UiTabPage14.Controls.Add(Me.ButtonBarBilling_Rep)
        Me.UiTabPage14.ImageIndex = 19
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage14.TabStop = True
        Me.UiTabPage14.Text = "Reports"
        Me.ButtonBarBilling_Rep.AllowDragGroups = False
        Me.ButtonBarBilling_Rep.AllowDrop = True
        Me.ButtonBarBilling_Rep.Alpha = 255
        Me.ButtonBarBilling_Rep.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling_Rep.BorderStyle = CType(2, Janus.Windows.ButtonBar.BorderStyle)
        Me.ButtonBarBilling_Rep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarBilling_Rep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBarBilling_Rep.FlatBorderColor = System.Drawing.Color.White
        Me.ButtonBarBilling_Rep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarBilling_Rep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBarBilling_Rep.GroupAppearance = CType(1, Janus.Windows.ButtonBar.GroupAppearance)
        ButtonBarGroup27.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup27.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        ButtonBarGroup27.Image = CType(resources.GetObject("ButtonBarGroup27.Image"), System.Drawing.Image)
        ButtonBarGroup27.Key = "Online Reports"
        ButtonBarGroup27.Text = "Online Reports"
        ButtonBarGroup27.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        ButtonBarGroup28.BackgroundFormatStyle.BackColor = System.Drawing.Color.White
        ButtonBarGroup28.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.White
        ButtonBarGroup28.Image = CType(resources.GetObject("ButtonBarGroup28.Image"), System.Drawing.Image)
        ButtonBarItem202.Key = "MPC242"
        ButtonBarItem202.TagString = "P=MPC242.EDI.AMS2000"
        ButtonBarItem202.Text = "MPC242-ORDERS ON HOLD FILE"
        ButtonBarGroup28.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem202})
        ButtonBarGroup28.Key = "Batch Reports"
        ButtonBarGroup28.Text = "Batch Reports"
        ButtonBarGroup28.View = CType(0, Janus.Windows.ButtonBar.ButtonBarView)
        Me.ButtonBarBilling_Rep.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup27, ButtonBarGroup28})
        Me.ButtonBarBilling_Rep.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling_Rep.GroupsStateStyles.FormatStyle.BackColor = System.Drawing.Color.White
        Me.ButtonBarBilling_Rep.GroupsStateStyles.HotFormatStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonBarBilling_Rep.ItemsStateStyles.FormatStyle.Blend = 0.2!
        Me.ButtonBarBilling_Rep.ItemsStateStyles.FormatStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBarBilling_Rep.ItemsStateStyles.HotFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarBilling_Rep.ItemsStateStyles.HotFormatStyle.Blend = 0.7!
        Me.ButtonBarBilling_Rep.ItemsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonBarBilling_Rep.ItemsStateStyles.SelectedFormatStyle.Blend = 0.75!
        Me.ButtonBarBilling_Rep.ItemsStateStyles.SelectedFormatStyle.FontBold = CType(2, Janus.Windows.ButtonBar.TriState)
        Me.ButtonBarBilling_Rep.ItemsStateStyles.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.ButtonBarBilling_Rep.KeepSelection = False
        Me.ButtonBarBilling_Rep.LargeImageSize = New System.Drawing.Size(16, 16)
        Me.ButtonBarBilling_Rep.Location = New System.Drawing.Point(0, 0)
        Me.ButtonBarBilling_Rep.Name = "ButtonBarBilling_Rep"
        Me.ButtonBarBilling_Rep.ScrollLocation = CType(0, Janus.Windows.ButtonBar.ScrollLocation)
        Me.ButtonBarBilling_Rep.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.ButtonBarBilling_Rep.Size = New System.Drawing.Size(288, 485)
        Me.ButtonBarBilling_Rep.SmallImageList = Me.imlToolbarIcons
        Me.ButtonBarBilling_Rep.TabIndex = 16
        Me.ButtonBarBilling_Rep.ThemedAreas = CType(0, Janus.Windows.ButtonBar.ThemedArea)
        Me.ButtonBarBilling_Rep.VisualStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.uiPanelShipping.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelShipping.Enabled = False
        Me.uiPanelShipping.ImageIndex = 9
        Me.uiPanelShipping.InnerContainer = Me.uiPanelShippingContainer
        Me.uiPanelShipping.LargeImage = CType(resources.GetObject("uiPanelShipping.LargeImage"), System.Drawing.Image)
        Me.uiPanelShipping.Location = New System.Drawing.Point(0, 0)
        Me.uiPanelShipping.Name = "uiPanelShipping"
        Me.uiPanelShipping.Size = New System.Drawing.Size(292, 533)
        Me.uiPanelShipping.TabIndex = 4
        Me.uiPanelShipping.Text = "Shipping"
        Me.uiPanelShippingContainer.Controls.Add(Me.UiTabShipping)
        Me.uiPanelShippingContainer.Location = New System.Drawing.Point(1, 24)
        Me.uiPanelShippingContainer.Name = "uiPanelShippingContainer"
        Me.uiPanelShippingContainer.Size = New System.Drawing.Size(290, 509)
        Me.uiPanelShippingContainer.TabIndex = 0
        Me.UiTabShipping.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UiTabShipping.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabShipping.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiTabShipping.ImageList = Me.imlToolbarIcons
        Me.UiTabShipping.Location = New System.Drawing.Point(0, 0)
        Me.UiTabShipping.Name = "UiTabShipping"
        Me.UiTabShipping.Size = New System.Drawing.Size(290, 509)
        Me.UiTabShipping.TabIndex = 1
        Me.UiTabShipping.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage9, Me.UiTabPage10, Me.UiTabPage15})
        Me.UiTabShipping.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabShipping.TabsStateStyles.HotFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(250, 224, 139)
        Me.UiTabShipping.TabStripAlignment = CType(3, Janus.Windows.UI.Tab.TabStripAlignment)
        Me.UiTabShipping.VisualStyle = CType(1, Janus.Windows.UI.Tab.TabVisualStyle)
        Me.UiTabShipping.VisualStyleManager = Me.VisualStyleManager1
        Me.UiTabPage9.Controls.Add(Me.ButtonBarShipping)
        Me.UiTabPage9.ImageIndex = 17
        Me.UiTabPage9.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage9.Name = "UiTabPage9"
        Me.UiTabPage9.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPage9.Size = New System.Drawing.Size(288, 485)
        Me.UiTabPage9.TabStop = True
        Me.UiTabPage9.Text = "Views"
        Me.ButtonBarShipping.AllowDrop = True
        Me.ButtonBarShipping.Alpha = 255
        Me.ButtonBarShipping.BackColor = System.Drawing.Color.White
        Me.ButtonBarShipping.BorderStyle = CType(2, Janus.Windows.ButtonBar.BorderStyle)
        Me.ButtonBarShipping.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBarShipping.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

#End Region

End Class
