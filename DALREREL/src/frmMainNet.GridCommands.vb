' Routes the main form's toolbar, menu, button-bar and grid-control events to view switches, help,
' program launches and grid layout commands. Button-bar items choose what fills the main panel.
' The grid path goes through CheckUCGridMain, which recreates the grid control if it is no longer
' in the view container, and then SetupUCGridMain, which shows it and disables every command
' except four. The grid's GridMainHasData and GridMainNoData events then turn commands back on:
' all of them, or only those same four. Grid context-menu clicks are sent by category to handlers
' that launch programs through ShowReflection, with a key built from the current row.
#Region "Imports"
Imports ZenvoMex.Profiler
Imports JanusComm
Imports SyleVio.SQLControl
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
#End Region

Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form


#Region "Selecting View (Card, Single, Table)"
    ''' <summary>
    ''' Each view has two paired commands, such as CommandCardView and CommandCardView1. All six are
    ''' unchecked first so that at most one pair ends up checked.
    ''' </summary>
    Private Sub CommandView_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles _
        CommandTableView.Click, CommandSingleCard.Click, CommandCardView.Click, _
        CommandCardView1.Click, CommandSingleCard1.Click, CommandTableView1.Click
        Application.DoEvents()

        CommandCardView.Checked = False
        CommandCardView1.Checked = False

        CommandSingleCard.Checked = False
        CommandSingleCard1.Checked = False

        CommandTableView.Checked = False
        CommandTableView1.Checked = False
        ' If the grid is hidden, the click leaves all six commands unchecked and the view
        ' unchanged.
        If UCGridMain1.GridEXMain.Visible Then
            ' Matches on the clicked command's caption through late binding, so a caption other
            ' than these three literals only clears the check marks.
            Select Case sender.text.ToString
                Case "Card View"
                    CommandCardView.Checked = True
                    CommandCardView1.Checked = True
                    UCGridMain1.GridEXMain.View = Janus.Windows.GridEX.View.CardView
                    ' Grouping applies only to table view, so the three group-by commands are
                    ' disabled for both card layouts and re-enabled in the Table View case.
                    CommandGroupBy.Enabled = False
                    CommandGroupBy1.Enabled = False
                    CommandGroupBy2.Enabled = False
                Case "Single Card"
                    CommandSingleCard.Checked = True
                    CommandSingleCard1.Checked = True
                    UCGridMain1.GridEXMain.View = Janus.Windows.GridEX.View.SingleCard
                    CommandGroupBy.Enabled = False
                    CommandGroupBy1.Enabled = False
                    CommandGroupBy2.Enabled = False
                Case "Table View"
                    CommandTableView.Checked = True
                    CommandTableView1.Checked = True
                    UCGridMain1.GridEXMain.View = Janus.Windows.GridEX.View.TableView
                    CommandGroupBy.Enabled = True
                    CommandGroupBy1.Enabled = True
                    CommandGroupBy2.Enabled = True
            End Select
        End If

    End Sub
#End Region

#Region "Command Manager (Installs/UI/Print/Filter/Open/Save Views)"
    ''' <summary>
    ''' Works in two passes. The first Select handles commands that need no grid, and most of them
    ''' leave with Exit Sub. Any other key falls through and is handled only while the grid control
    ''' is still inside uiPanelViewContainer.
    ''' </summary>
    Private Sub UiCommandManager1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick
        Application.DoEvents()
        Select Case e.Command.Key
            ' There is no Exit Sub here, so after login the key reaches the second Select, which
            ' has no case for it.
            Case "CommandLogin"
                Dim loginForm As New ZenvoMex.LoginFormDALREREL
                loginForm.ChooseLogin(True)
                SetupNavigator()
            Case "CommandAcct"

                Dim accountList As New ZenvoMex.frmAccountList
                ' SetupNavigator is subscribed to the dialog's AccountChanged event, so the
                ' navigator is rebuilt each time the modal list raises it.
                AddHandler accountList.AccountChanged, AddressOf SetupNavigator
                accountList.ShowDialog(Me)
                Exit Sub
            Case "CommandAMS"
                uiPanelGroup1.SelectedPanel = uiPanelAMS
                Exit Sub
            Case "CommandExit"
                CloseDALREREL()
                Exit Sub
            Case "CommandHelpAbout"
                Dim aboutForm As New SplashForm
                aboutForm.Label1.Visible = False
                aboutForm.ShowAbout(Me)
                Exit Sub
            Case "CommandHelpAMS2"
                ' The help path is built from the executable's folder, so a startup path of X
                ' gives X\AMS2.CHM.
                HelpDALREREL.HelpNamespace = Application.StartupPath & "\AMS2.CHM"
                Help.ShowHelp(Me, HelpDALREREL.HelpNamespace)
                Exit Sub
            Case "CommandSupport"
                ' Starts the browser from a fixed install path and passes it the support page as
                ' its argument.
                System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://support.example/_private/support_1.htm")
                Exit Sub
            Case "CommandHelpDALREREL"
                HelpDALREREL.HelpNamespace = Application.StartupPath & "\DALREREL.CHM"
                Help.ShowHelp(Me, HelpDALREREL.HelpNamespace)
                Exit Sub
            ' This empty case and CommandUpdates stop these keys here, so they never reach the
            ' grid commands below.
            Case "CommandOperations"
                Exit Sub
            Case "CommandConsole"
                ' Console and session commands pass a command string instead of a P= program name,
                ' all in ADD mode.
                ShowReflection("C=SHOWME", "Console", "ADD")
                Exit Sub
            Case "CommandShowSessions"
                ShowReflection("C=SHOWJOB JOB=@S", "Show HP Sessions", "ADD")
                Exit Sub
            Case "CommandPrintQue"
                Dim reportQueue As New LJPRNT.Form1
                reportQueue.Show()
                Exit Sub
            Case "CommandShowJob"
                ShowReflection("C=SHOWJOB JOB=@J", "Show Jobs", "ADD")
                Exit Sub
            Case "CommandUpdates"
                Exit Sub
        End Select
        ' Everything below uses UCGridMain1, so a click is ignored when the control has been
        ' removed from the panel.
        If Not uiPanelViewContainer.Contains(UCGridMain1) Then Exit Sub
        ' Keys are trimmed in this Select but not in the first one.
        Select Case e.Command.Key.Trim
            Case "CommandNew"
                ' The grid's Tag holds the current program id. A Tag of A6150, for example,
                ' launches "P=A6150.PUB.AMS2000" with the title GetHPProgramTitle returns for that
                ' Tag.
                ShowReflection("P=" & UCGridMain1.GridEXMain.Tag.ToString.Trim & ".PUB.AMS2000", GetHPProgramTitle(UCGridMain1.GridEXMain.Tag), "ADD")
            Case "CommandDelete"
            Case "CommandSearch"
                ' The command is a toggle, and its checked state after the click decides whether
                ' the filter row is shown. GridMainHasData sets the check mark back from
                ' FilterMode.
                If e.Command.Checked = Janus.Windows.UI.InheritableBoolean.True Then
                    UCGridMain1.GridEXMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
                Else
                    UCGridMain1.GridEXMain.FilterMode = Janus.Windows.GridEX.FilterMode.None
                End If
            Case "CommandPrintPreview"
                ' PrintDocument margins are in hundredths of an inch: 20 at the bottom, 15 at the
                ' top and none at the sides, on a landscape page.
                UCGridMain1.GridEXPrintDocument1.DefaultPageSettings.Margins.Bottom = 20
                UCGridMain1.GridEXPrintDocument1.DefaultPageSettings.Margins.Left = 0
                UCGridMain1.GridEXPrintDocument1.DefaultPageSettings.Margins.Top = 15
                UCGridMain1.GridEXPrintDocument1.DefaultPageSettings.Margins.Right = 0
                UCGridMain1.GridEXPrintDocument1.DefaultPageSettings.Landscape = True
                ' Sizes the preview dialog to the main form's current bounds so that it covers the
                ' form.
                UCGridMain1.PrintPreviewDialog1.SetBounds(Me.Bounds.Left, Me.Bounds.Top, Me.Bounds.Width, Me.Bounds.Height)
                UCGridMain1.PrintPreviewDialog1.ShowDialog(Me)
            Case "CommandPrint"
                ' Mono's preview leaves its controller on the document: print to the printer again.
                UCGridMain1.GridEXPrintDocument1.PrintController = New StandardPrintController
                UCGridMain1.GridEXPrintDocument1.Print()
            Case "CommandEdit"
            Case "CommandGroupBy"
                ' Repeats the table-view rule from CommandView_Click, so grouping is never opened
                ' on a card layout.
                If UCGridMain1.GridEXMain.View <> Janus.Windows.GridEX.View.TableView Then
                    Exit Sub
                End If
                Dim fGroup As New frmGroupBy
                fGroup.GroupGrid(UCGridMain1.GridEXMain)
            Case "CommandSort"
                If Not UCGridMain1.GridEXMain.Visible And UCGridMain1.Visible Then Exit Sub
                Dim Sort As New frmSort
                Sort.SortGrid(UCGridMain1.GridEXMain)
            Case "CommandShowGroupby"
                If e.Command.Checked = Janus.Windows.UI.InheritableBoolean.True Then
                    UCGridMain1.GridEXMain.GroupByBoxVisible = True
                Else
                    UCGridMain1.GridEXMain.GroupByBoxVisible = False
                End If
            ' Format and Summary both open the same summary form on the grid.
            Case "CommandFormat"
                'Format
                Dim Format As New frmSummaryNet
                Format.ShowSummary(UCGridMain1.GridEXMain)
            Case "CommandShowFields"
                Dim fShowFields As New frmShowFieldsNet
                fShowFields.ShowFields(UCGridMain1.GridEXMain)
            Case "CommandSummary"
                Dim SUM As New frmSummaryNet
                SUM.ShowSummary(UCGridMain1.GridEXMain)
            Case "CommandCollapse"
                UCGridMain1.GridEXMain.CollapseGroups()
            Case "CommandExpand"
                UCGridMain1.GridEXMain.ExpandGroups()
            Case "CommandOpenView"
                ' Opening a layout also records its file name under the grid's Tag through
                ' SaveLayoutName. Both current-view captions then show the full path, and
                ' SetupForm runs after that.
                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                    If OpenFileDialog1.FileName Is Nothing Then Exit Sub
                    LoadGridLayout(UCGridMain1.GridEXMain.Tag, OpenFileDialog1.FileName, UCGridMain1.GridEXMain)
                    SaveLayoutName(UCGridMain1.GridEXMain.Tag.ToString, OpenFileDialog1.FileName)
                    CommandCurrentV.Text = OpenFileDialog1.FileName
                    CommandCurrentV1.Text = OpenFileDialog1.FileName
                    SetupForm()
                End If
            Case "CommandSaveView"
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName Is Nothing Then Exit Sub
                    ' Unlike opening, saving does not call SaveLayoutName, so the name stored for
                    ' the Tag stays the same.
                    SaveGridLayout(SaveFileDialog1.FileName, UCGridMain1.GridEXMain)
                    CommandCurrentV.Text = SaveFileDialog1.FileName
                    CommandCurrentV1.Text = SaveFileDialog1.FileName
                    SetupForm()
                End If
            Case "CommandDefaultView"
                ' Stores the literal "Default" as the layout name for the Tag, then rebuilds the
                ' grid and refills it with its existing GetWhat value.
                CheckUCGridMain()
                If UCGridMain1.Visible Then
                    SaveLayoutName(UCGridMain1.GridEXMain.Tag.ToString, "Default")
                    SetupUCGridMain()
                    ' SetupUCGridMain has just disabled all but four commands. The GridMainHasData
                    ' and GridMainNoData handlers are what turn them back on.
                    UCGridMain1.FillView(UCGridMain1.GetWhat)
                    SetupMainMenu(UCGridMain1.GetWhat, UCGridMain1.GetWhat)
                End If
                ' The captions are set to Default even when the grid is not visible.
                CommandCurrentV.Text = "Default"
                CommandCurrentV1.Text = "Default"
        End Select
    End Sub
#End Region

#Region "Quick Launch Reflections"
    Private Sub txtQuickLaunch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Launches only on Enter with text that compares above a single space, so empty text or a
        ' lone space is ignored. Typing a6170, for example, launches "P=a6170.PUB.AMS2000".
        If e.KeyChar = ChrW(Keys.Enter) And sender.Text > " " Then
            Application.DoEvents()
            ShowReflection("P=" + sender.text.trim + ".PUB.AMS2000", GetHPProgramTitle(sender.Text.Trim), "ADD")
            ' Clears the box after launching so the next entry starts empty.
            sender.Text = ""
        End If
    End Sub
#End Region

#Region "Buttons Bar - Grid Views"

    ''' <summary>
    ''' The item's TagString chooses the view. A6170 and the three Today keys get their own setups,
    ''' and any other tag is treated as a program id for the shared grid.
    ''' </summary>
    Private Sub MainButtonBar_ItemClick(ByVal sender As Object, ByVal e As Janus.Windows.ButtonBar.ItemEventArgs) Handles ButtonBarProducts.ItemClick, ButtonBarAMS.ItemClick, ButtonBarProduction.ItemClick, ButtonBarShipping.ItemClick, ButtonBarCommerce.ItemClick, ButtonBarAccounting.ItemClick, ButtonBarEDI.ItemClick, ButtonBarBilling.ItemClick
        Application.DoEvents()
        Select Case e.Item.TagString
            Case "A6170"
                CheckUCA6170()
                SetupUCA6170()
                uiPanelView.Image = e.Item.Image
                uiPanelView.CaptionFormatStyle.ForeColor = Color.FromArgb(105, 104, 71)
                uiPanelView.CaptionFormatStyle.FontSize = 18
                ' Only this case selects the panel here. The default case selects it through
                ' SetupUCGridMain.
                uiPanelGroupMain.SelectedPanel = uiPanelView
                uiPanelView.Text = CurrentCatalog.Trim & " - Material Inventory"
                UiStatusBar1.Panels.Item(0).Text = "Material Inventory  "
                UiStatusBar1.Panels.Item(1).Text = CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim
                ' The header is filled after the panel caption and status bar are set.
                UCA6170s.FillupA6170Header()

            Case "TODAY"
                setupToday()
                ' Both Today views pass a single space as the first menu argument. Today Tasks
                ' does not call SetupMainMenu at all.
                SetupMainMenu(" ", "Today")
                uiPanelView.Image = e.Item.Image
                uiPanelView.CaptionFormatStyle.ForeColor = Color.White
                uiPanelView.CaptionFormatStyle.FontSize = 18
                uiPanelView.Text = CurrentCatalog.Trim & " - Today's Orders"
                UiStatusBar1.Panels.Item(0).Text = "Today Orders "
                UiStatusBar1.Panels.Item(1).Text = CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim
            Case "TODAY WIP"
                SetupTodayWip()
                SetupMainMenu(" ", "Today")
                uiPanelView.Image = e.Item.Image
                uiPanelView.CaptionFormatStyle.ForeColor = Color.White
                uiPanelView.CaptionFormatStyle.FontSize = 18
                uiPanelView.Text = CurrentCatalog.Trim & " - Today's Work In Process"
                UiStatusBar1.Panels.Item(0).Text = "Today Work In Process"
                UiStatusBar1.Panels.Item(1).Text = CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim

            Case "Today Tasks"
                SetupTasks()
                uiPanelView.Image = e.Item.Image
                uiPanelView.CaptionFormatStyle.ForeColor = Color.White
                uiPanelView.CaptionFormatStyle.FontSize = 18
                ' FullName is trimmed in the caption but not in the status bar text.
                uiPanelView.Text = FullName.Trim & " - Tasks"
                UiStatusBar1.Panels.Item(0).Text = FullName & " Tasks"
                UiStatusBar1.Panels.Item(1).Text = CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim
            Case Else
                CheckUCGridMain()
                SetupUCGridMain()
                uiPanelView.Image = e.Item.Image
                ' The caption color follows the back color of the grid's group-by box.
                uiPanelView.CaptionFormatStyle.ForeColor = UCGridMain1.GridEXMain.GroupByBoxFormatStyle.BackColor
                uiPanelView.CaptionFormatStyle.FontSize = 18
                ' For a tag of " X123 ", FillView receives "X123", and the caption becomes
                ' CurrentCatalog, " - " and the grid's ProgramDescription.
                UCGridMain1.FillView(e.Item.TagString.Trim)
                ' Called after FillView so that it receives the GetWhat and ProgramDescription
                ' values the grid holds after filling.
                SetupMainMenu(UCGridMain1.GetWhat, UCGridMain1.ProgramDescription)
                uiPanelView.Text = CurrentCatalog.Trim & " - " & UCGridMain1.ProgramDescription
        End Select
    End Sub
    ''' <summary>
    ''' Shows the grid docked to fill the view panel and resets the command bar to a minimal state
    ''' before data arrives.
    ''' </summary>
    Private Sub SetupUCGridMain()
        If UCGridMain1.Dock <> DockStyle.Fill Then UCGridMain1.Dock = DockStyle.Fill
        UCGridMain1.Visible = True
        UCGridMain1.GridEXMain.Visible = True
        UCGridMain1.BringToFront()
        uiPanelView.Visible = True
        uiPanelGroupMain.SelectedPanel = uiPanelView
        ' The loop runs by index over every command, including view and print commands, so nothing
        ' grid-related can be used until GridMainHasData enables it again.
        For ip As Integer = 0 To UiCommandManager1.Commands.Count - 1
            UiCommandManager1.Commands.Item(ip).Enabled = False
        Next
        ' These four keys are the same set that GridMainNoData enables. Changing one list without
        ' the other leaves a command stuck off.
        UiCommandManager1.Commands.Item("CommandQuickLaunch").Enabled = True
        UiCommandManager1.Commands.Item("CommandAcct").Enabled = True
        UiCommandManager1.Commands.Item("CommandLaunchLable").Enabled = True
        UiCommandManager1.Commands.Item("CommandPrintQue").Enabled = True
    End Sub
#End Region

#Region "Main Grid Setup and Context Menus"
    ''' <summary>
    ''' Recreates the grid control after it has been removed from uiPanelViewContainer, so later
    ''' code can assume UCGridMain1 is in the container. The field uses Handles clauses, so
    ''' assigning a new instance moves the event handlers to it.
    ''' </summary>
    Private Sub CheckUCGridMain()
        If Not uiPanelViewContainer.Contains(UCGridMain1) Then
            UCGridMain1 = New UCGridMain
            uiPanelViewContainer.Controls.Add(UCGridMain1)
        End If
    End Sub
    Private Sub UCGridMain1_GridMainDblClick() Handles UCGridMain1.GridMainDblClick
        Application.DoEvents()
        If UCGridMain1.GetWhat > "" Then
        End If
    End Sub
    ''' <summary>
    ''' Sets the Search and Show Group By toggles from the grid's actual filter mode and group-by
    ''' box, then enables every command, which undoes SetupUCGridMain.
    ''' </summary>
    Private Sub UCGridMain1_GridMainHasData() Handles UCGridMain1.GridMainHasData
        If UCGridMain1.GridEXMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic Then
            UiCommandManager1.Commands("CommandSearch").Checked = Janus.Windows.UI.InheritableBoolean.True
        Else
            UiCommandManager1.Commands("CommandSearch").Checked = Janus.Windows.UI.InheritableBoolean.False
        End If
        If UCGridMain1.GridEXMain.GroupByBoxVisible Then
            UiCommandManager1.Commands("CommandShowGroupby").Checked = Janus.Windows.UI.InheritableBoolean.True
        Else
            UiCommandManager1.Commands("CommandShowGroupby").Checked = Janus.Windows.UI.InheritableBoolean.False
        End If
        For ip As Integer = 0 To UiCommandManager1.Commands.Count - 1
            UiCommandManager1.Commands.Item(ip).Enabled = True
        Next
    End Sub
    ''' <summary>
    ''' Enables only the four commands SetupUCGridMain leaves on. Nothing is disabled here, so
    ''' commands that are already on stay on.
    ''' </summary>
    Private Sub UCGridMain1_GridMainNoData() Handles UCGridMain1.GridMainNoData
        UiCommandManager1.Commands.Item("CommandQuickLaunch").Enabled = True
        UiCommandManager1.Commands.Item("CommandAcct").Enabled = True
        UiCommandManager1.Commands.Item("CommandLaunchLable").Enabled = True
        UiCommandManager1.Commands.Item("CommandPrintQue").Enabled = True
    End Sub
    ''' <summary>
    ''' The category picks the handler, and cmd is passed on unchanged. An unknown category does
    ''' nothing.
    ''' </summary>
    Private Sub UCGridMain1_GridMainConextMenuClick(ByVal cmd As String, ByVal Category As String) Handles UCGridMain1.GridMainConextMenuClick
        Select Case Category
            Case "Fabric"
                FabricContextMenus(cmd)
            Case "FabricPO"
                FabricPOContextMenus(cmd)
            Case "Customer"
                CustomerContextMenu(cmd)
            Case "Order"
                OrderContextMenus(cmd)
            Case "Cut"
                CutContextMenus(cmd)
            Case "Import"
                ImportContextMenus(cmd)
            Case "Contractor"
                ContractorContextMenus(cmd)
            Case "PT"
                PTContextMenus(cmd)
            Case "Invoice"
                InvoiceContextMenus(cmd)
            Case "RA"
                RAContextMenus(cmd)
            Case "Image"
                ImageContextMenus(cmd)
            Case "Cost"
                CostContextMenus(cmd)
            Case "Inovis"
                InovisContextMenus(cmd)
        End Select
    End Sub

    ''' <summary>
    ''' Each material command builds a 12-character key with LSet: the Material ID is padded or cut
    ''' to 8 characters and the Color to 4. An ID of FAB1 with the color RED gives "FAB1    RED ".
    ''' </summary>
    Private Sub FabricContextMenus(ByVal cmd As String)
        Select Case cmd
            Case "CommandNewMaterial"
                ' The record-specific modes pass True and the row key. New uses ADD with neither,
                ' because it does not refer to an existing row.
                ShowReflection("P=A6150.PUB.AMS2000", GetHPProgramTitle("A6150"), "ADD")
            Case "CommandEditMaterial"
                ShowReflection("P=A6150.PUB.AMS2000", GetHPProgramTitle("A6150"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandDeleteMaterial"
                ShowReflection("P=A6150.PUB.AMS2000", GetHPProgramTitle("A6150"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandViewMaterial"
                ShowReflection("P=A6150.PUB.AMS2000", GetHPProgramTitle("A6150"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandA6170"
                ' The last material command launches A6170 in UPDATE mode with the same
                ' 12-character key.
                ShowReflection("P=A6170.PUB.AMS2000", GetHPProgramTitle("A6170"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
        End Select
    End Sub
#End Region
End Class
