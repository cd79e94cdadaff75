Partial Class frmMainNet
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainNet))
        '
        'UiContextMenu1
        '
        UiContextMenu1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {CommandHouse1})
        UiContextMenu1.Key = "ContextMenu1"
        '
        'CommandHouse1
        '
        CommandHouse1.Key = "CommandHouse"
        CommandHouse1.Name = "CommandHouse1"
        '
        'LeftRebar1
        '
        LeftRebar1.CommandManager = UiCommandManager1
        LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        LeftRebar1.Location = New System.Drawing.Point(0, 0)
        LeftRebar1.Name = "LeftRebar1"
        LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        RightRebar1.CommandManager = UiCommandManager1
        RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        RightRebar1.Location = New System.Drawing.Point(0, 0)
        RightRebar1.Name = "RightRebar1"
        RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {UiCommandBarGrids, UiCommandBarGridTools})
        TopRebar1.CommandManager = UiCommandManager1
        TopRebar1.Controls.Add(UiCommandBarGrids)
        TopRebar1.Controls.Add(UiCommandBarGridTools)
        TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        TopRebar1.Location = New System.Drawing.Point(0, 0)
        TopRebar1.Name = "TopRebar1"
        TopRebar1.Size = New System.Drawing.Size(823, 52)
        '
        'CommandAcct1
        '
        CommandAcct1.Key = "CommandAcct"
        CommandAcct1.Name = "CommandAcct1"
        '
        'Separator7
        '
        Separator7.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Separator7.Key = "Separator"
        Separator7.Name = "Separator7"
        '
        'HelpDALREREL
        '
        HelpDALREREL.HelpNamespace = "C:\DALREREL\HELP\DALREREL.chm"
        '
        'EditBox1
        '
        EditBox1.BackColor = System.Drawing.SystemColors.Info
        EditBox1.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        EditBox1.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        EditBox1.ControlThemedAreas = Janus.Windows.GridEX.ControlThemedAreas.NoAreas
        EditBox1.FlatBorderColor = System.Drawing.Color.Gray
        EditBox1.Location = New System.Drawing.Point(52, 14)
        EditBox1.Multiline = True
        EditBox1.Name = "EditBox1"
        EditBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        EditBox1.Size = New System.Drawing.Size(226, 62)
        EditBox1.TabIndex = 3
        EditBox1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'frmMainNet
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(823, 658)
        Me.Controls.Add(uiPanelGroupMain)
        Me.Controls.Add(uiPanelGroup1)
        Me.Controls.Add(UiStatusBar1)
        Me.Controls.Add(TopRebar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainNet"
        Me.Text = "Apparel Management Solutions"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelGroup1.ResumeLayout(False)
        CType(Me.uiPanelAMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelAMS.ResumeLayout(False)
        Me.uiPanelAMSContainer.ResumeLayout(False)
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        CType(Me.ButtonBarAMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        CType(Me.ButtonBarDALRERELPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelProducts.ResumeLayout(False)
        Me.uiPanelProductsContainer.ResumeLayout(False)
        CType(Me.UiTabProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabProducts.ResumeLayout(False)
        Me.UiTabProductView.ResumeLayout(False)
        CType(Me.ButtonBarProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabProductPrograms.ResumeLayout(False)
        CType(Me.ButtonBarProduct_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage11.ResumeLayout(False)
        CType(Me.ButtonBarProducts_Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelCommerce, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelCommerce.ResumeLayout(False)
        Me.uiPanelCommerceContainer.ResumeLayout(False)
        CType(Me.UiTabOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabOrders.ResumeLayout(False)
        Me.UiTabPage3.ResumeLayout(False)
        CType(Me.ButtonBarCommerce, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        CType(Me.ButtonBarCommerce_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage12.ResumeLayout(False)
        CType(Me.ButtonBarCommerce_Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelEDI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelEDI.ResumeLayout(False)
        Me.uiPanelEDIContainer.ResumeLayout(False)
        CType(Me.UiTabEDI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabEDI.ResumeLayout(False)
        Me.UiTabPage19.ResumeLayout(False)
        CType(Me.ButtonBarEDI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage20.ResumeLayout(False)
        CType(Me.ButtonBarEDI_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage21.ResumeLayout(False)
        CType(Me.ButtonBarEDI_rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelProduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelProduction.ResumeLayout(False)
        Me.uiPanelProductionContainer.ResumeLayout(False)
        CType(Me.UiTabProduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabProduction.ResumeLayout(False)
        Me.UiTabPage5.ResumeLayout(False)
        CType(Me.ButtonBarProduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage6.ResumeLayout(False)
        CType(Me.ButtonBarProduction_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage13.ResumeLayout(False)
        CType(Me.ButtonBarProduction_Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelBilling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelBilling.ResumeLayout(False)
        Me.uiPanelBillingContainer.ResumeLayout(False)
        CType(Me.UiTabBilling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabBilling.ResumeLayout(False)
        Me.UiTabPage7.ResumeLayout(False)
        CType(Me.ButtonBarBilling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage8.ResumeLayout(False)
        CType(Me.ButtonBarBilling_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage14.ResumeLayout(False)
        CType(Me.ButtonBarBilling_Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelShipping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelShipping.ResumeLayout(False)
        Me.uiPanelShippingContainer.ResumeLayout(False)
        CType(Me.UiTabShipping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabShipping.ResumeLayout(False)
        Me.UiTabPage9.ResumeLayout(False)
        CType(Me.ButtonBarShipping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage10.ResumeLayout(False)
        CType(Me.ButtonBarShipping_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage15.ResumeLayout(False)
        CType(Me.ButtonBarShipping_Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelAccounting.ResumeLayout(False)
        Me.uiPanelAccountingContainer.ResumeLayout(False)
        CType(Me.UiTabAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabAccounting.ResumeLayout(False)
        Me.UiTabPage16.ResumeLayout(False)
        CType(Me.ButtonBarAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage17.ResumeLayout(False)
        CType(Me.ButtonBarAccounting_prgm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage18.ResumeLayout(False)
        CType(Me.ButtonBarAccounting_Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelGroupMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelGroupMain.ResumeLayout(False)
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelView.ResumeLayout(False)
        Me.uiPanelViewContainer.ResumeLayout(False)
        CType(Me.uiPanelProgram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelProgram.ResumeLayout(False)
        CType(Me.uiPanelReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelReport.ResumeLayout(False)
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel2.ResumeLayout(False)
        CType(Me.uiPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel3.ResumeLayout(False)
        CType(Me.uiPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel4.ResumeLayout(False)
        CType(Me.uiPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel6.ResumeLayout(False)
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMain.ResumeLayout(False)
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBarGridTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBarGrids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
