' Routes report and view requests from the main window's lists, button bars and menus to report
' windows, embedded user controls and ShowReflection calls, and keeps the command bars and status
' bar in step with the current program. Report entries carry a code before a dash; the handlers
' extract that code and SetupMCP picks a route from its first letter. setupToday, SetupTodayWip
' and SetupTasks each call their Check routine first, which adds a docked user control to
' uiPanelViewContainer once, and then select uiPanelView. Embedded XML resources can be copied
' beside the executable. The visual style command rebuilds the color scheme from a color picker
' that CreateVisualStyleColors fills.
#Region "Imports"
Imports System.Xml
Imports System.IO
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.UI
Imports C1.Win.C1FlexGrid
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms
Imports Janus.Windows.CalendarCombo
Imports Janus.Windows.Ribbon
Imports System.Configuration.Assemblies
Imports System.Reflection
Imports ZenvoMex.Profiler
Imports VelveTec.ReflectionKeyAssign
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
#End Region


    
Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form

#Region "Prints"
    ''' <summary>
    ''' Each selected item is handled the same way whichever list raised the event: the text before
    ''' the first dash, trimmed, is the report code. For "R100 - Sales", Split gives "R100 " and "
    ''' Sales", so SetupMCP gets "R100"; text with no dash is passed whole. sender is late-bound, so
    ''' the list is reached through its runtime members.
    ''' </summary>
    Private Sub ListView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim item As ListViewItem
        Dim parts() As String
        Dim reprt As String
        Application.DoEvents()
       
        For Each item In CType(sender.SelectedItems, ListView.SelectedListViewItemCollection)
            Select Case sender.name.ToString

                Case "ListViewProduct_rep"
                Case "ListViewBilling_rep"
                Case "ListViewCommerce_rep"
                Case "ListViewProduction_rep"
                Case "ListViewShipping_rep"
                Case Else

            End Select



            ' Pending window messages are processed before each item's report is opened.
            Application.DoEvents()
            reprt = item.Text
            parts = reprt.Split("-")

            SetupMCP(parts(0).Trim)

        Next

    End Sub



    ''' <summary>
    ''' Shared by all seven report button bars. The clicked item's text is cut at its first dash as
    ''' in ListView_SelectedIndexChanged, so "S20 - Stock" opens code "S20".
    ''' </summary>
    Private Sub ButtonBar_rep_ItemClick(ByVal sender As Object, ByVal e As Janus.Windows.ButtonBar.ItemEventArgs) Handles ButtonBarProducts_Rep.ItemClick, ButtonBarProduction_Rep.ItemClick, ButtonBarShipping_Rep.ItemClick, ButtonBarAccounting_Rep.ItemClick, ButtonBarBilling_Rep.ItemClick, ButtonBarCommerce_Rep.ItemClick, ButtonBarEDI_rep.ItemClick
        Dim parts() As String
        Dim reprt As String
        Application.DoEvents()
        reprt = e.Item.Text
        parts = reprt.Split("-")
        SetupMCP(parts(0).Trim)
    End Sub
    ''' <summary>
    ''' Opens the print queue through ShowReflection in "ADD" mode, using a fixed program string
    ''' rather than a report code.
    ''' </summary>
    Private Sub UiButtonLJPRNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.DoEvents()
        ShowReflection("P=LJPRNT.PUB.AMS2000", "Print Que", "ADD")
    End Sub

    ''' <summary>
    ''' Chooses how a report code is opened from its first character, case-sensitive. "R" and "S" go
    ''' to ShowReflection with the "REPORT" mode, "M" opens a window, and any other first letter,
    ''' lowercase included, does nothing. reprt must hold at least one character, because
    ''' Substring(0, 1) throws on an empty string.
    ''' </summary>
    Private Sub SetupMCP(ByVal reprt As String)
        Dim reportForm As frmReports
        Dim Report_Type As String

        Report_Type = reprt.Substring(0, 1)

        Select Case Report_Type
            Case "R"

                Application.DoEvents()
                ShowReflection("R=" & reprt, reprt, "REPORT")

            Case "S"

                ' An "S" code is sent with the "M=" prefix, so "S20" becomes "M=S20".
                ShowReflection("M=" & reprt, reprt, "REPORT")

            Case "M"
                ' Each "M" call builds its own frmReports window, and the code doubles as its
                ' caption.
                reportForm = New frmReports
                reportForm.Text = reprt
                reportForm.Show()
                ' Report is assigned after Show, so the window's Load has already run before MCP1
                ' holds the code.
                reportForm.MCP1.Report = reprt

        End Select

    End Sub
#End Region

#Region "Views"

#Region "TOTAL Today "
    ''' <summary>
    ''' CheckToday must run first so that UCToday1 is in the container before the chart routine is
    ''' handed this form.
    ''' </summary>
    Private Sub setupToday()
        CheckToday()
        TODAY_MONTH_CHART_SHOW(Me)

        uiPanelGroupMain.SelectedPanel = uiPanelView

    End Sub
    ''' <summary>
    ''' Handles the chart-click events of UCToday1 and UCTodayWip1. Both parts are trimmed, so
    ''' catalog "C1 " and title " Sales" give "C1 - Sales".
    ''' </summary>
    Private Sub ViewChartHasBeenClick(ByVal Title As String)

        uiPanelView.Text = ZenvoMex.Profiler.CurrentCatalog.Trim & " - " & Title.Trim

    End Sub
    ''' <summary>
    ''' Creates UCToday1 only on first use. Contains returns False while UCToday1 is Nothing, which
    ''' triggers creation. The handler is attached only here, so repeated calls never subscribe it
    ''' twice.
    ''' </summary>
    Private Sub CheckToday()
        If uiPanelViewContainer.Contains(UCToday1) Then

        Else

            UCToday1 = New UCToday.UCToday

            ' The new control starts hidden, and adding it does not show it.
            UCToday1.Visible = False
            UCToday1.Dock = DockStyle.Fill

            uiPanelViewContainer.Controls.Add(UCToday1)
            AddHandler UCToday1.ViewCHartClicked, AddressOf ViewChartHasBeenClick
        End If
    End Sub
#End Region


#Region "Today WIP"
    Private Sub SetupTodayWip()
        CheckTodayWip()
        Today_Wip_Chart_Show(Me)
        uiPanelGroupMain.SelectedPanel = uiPanelView

    End Sub
    ''' <summary>
    ''' Same lazy creation as CheckToday, except that Visible keeps its default, so a newly created
    ''' UCTodayWip1 appears as soon as it is added.
    ''' </summary>
    Private Sub CheckTodayWip()
        If uiPanelViewContainer.Contains(UCTodayWip1) Then

        Else
            UCTodayWip1 = New UCTodayWIP.UCTodayWIP

            UCTodayWip1.Dock = DockStyle.Fill
            uiPanelViewContainer.Controls.Add(UCTodayWip1)
            AddHandler UCTodayWip1.ViewChartClicked, AddressOf ViewChartHasBeenClick
        End If
    End Sub
#End Region

#Region "Tasks"
    ''' <summary>
    ''' After CheckTasks, every other control in the container is hidden, which leaves the docked
    ''' tasks control as the only one showing. Controls are matched by Name, so another control
    ''' whose Name equals UCTasks1's would be left as it is.
    ''' </summary>
    Private Sub SetupTasks()
        CheckTasks()

        For Each ctrl As Control In uiPanelViewContainer.Controls
            If ctrl.Name <> UCTasks1.Name Then
                ctrl.Visible = False
            End If
        Next

        uiPanelView.Visible = True

        UCTasks1.Visible = True

        uiPanelView.Text = ZenvoMex.Profiler.FullName & " Tasks"
        uiPanelGroupMain.SelectedPanel = uiPanelView
    End Sub
    ''' <summary>
    ''' Lazy creation as in CheckToday. The control is added hidden, and SetupTasks makes it
    ''' visible.
    ''' </summary>
    Private Sub CheckTasks()
        If uiPanelViewContainer.Contains(UCTasks1) Then

        Else
            UCTasks1 = New UCTasks.UCTasks
            UCTasks1.Visible = False
            UCTasks1.Dock = DockStyle.Fill
            uiPanelViewContainer.Controls.Add(UCTasks1)
        End If
    End Sub
#End Region


#Region "A8110"
    Private Sub SetupA8110()

        ' A new FormTable is built on every call, and nothing here keeps a reference to it.
        Dim tableForm As New InfoWin.FormTable
        tableForm.ShowA8110()
    End Sub
#End Region

    ''' <summary>
    ''' Unlike setupToday, SetupTodayWip and SetupTasks, this routine does not call its Check
    ''' routine, so CheckUCA6170 must have run first or UCA6170s is Nothing. BringToFront places the
    ''' control above the other filled controls in the container without hiding them.
    ''' </summary>
    Private Sub SetupUCA6170()

        If UCA6170s.Dock <> DockStyle.Fill Then
            UCA6170s.Dock = DockStyle.Fill
        End If

        UCA6170s.Visible = True
        UCA6170s.BringToFront()
        uiPanelView.Visible = True

        ' Every command is disabled, and then only CommandQuickLaunch is re-enabled. Reversing
        ' these two steps would leave it disabled as well.
        For Loopcount As Integer = 0 To UiCommandManager1.Commands.Count - 1
            UiCommandManager1.Commands(Loopcount).Enabled = Janus.Windows.UI.InheritableBoolean.False
        Next
        UiCommandManager1.Commands("CommandQuickLaunch").Enabled = Janus.Windows.UI.InheritableBoolean.True

    End Sub
    ''' <summary>
    ''' The control is added without Dock or Visible settings; SetupUCA6170 fills and shows it.
    ''' </summary>
    Private Sub CheckUCA6170()
        If uiPanelViewContainer.Contains(UCA6170s) Then

        Else
            UCA6170s = New UCA6170.UserControlA6170
            uiPanelViewContainer.Controls.Add(UCA6170s)
        End If
    End Sub
#End Region

#Region "Setup Form"
    ''' <summary>
    ''' Keeps the view commands in step with the grid. Each view has two command instances: all six
    ''' are cleared, then the pair for the current GridEXMain.View is checked. As a result at most
    ''' one pair is checked, and any other view leaves none checked.
    ''' </summary>
    Private Sub SetupForm()
        Me.CommandCardView.Checked = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandCardView1.Checked = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandTableView.Checked = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandTableView1.Checked = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandSingleCard.Checked = Janus.Windows.UI.InheritableBoolean.False
        Me.CommandSingleCard1.Checked = Janus.Windows.UI.InheritableBoolean.False

        Select Case UCGridMain1.GridEXMain.View
            Case Janus.Windows.GridEX.View.CardView
                Me.CommandCardView.Checked = Janus.Windows.UI.InheritableBoolean.True
                Me.CommandCardView1.Checked = Janus.Windows.UI.InheritableBoolean.True

            Case Janus.Windows.GridEX.View.SingleCard
                Me.CommandSingleCard.Checked = Janus.Windows.UI.InheritableBoolean.True
                Me.CommandSingleCard1.Checked = Janus.Windows.UI.InheritableBoolean.True

            Case Janus.Windows.GridEX.View.TableView
                Me.CommandTableView.Checked = Janus.Windows.UI.InheritableBoolean.True
                Me.CommandTableView1.Checked = Janus.Windows.UI.InheritableBoolean.True

        End Select

    End Sub
#End Region

#Region "Program Level Logic"
    ''' <summary>
    ''' Fills the status bar and sets the New, Edit, Print, Print Preview, current-view and View
    ''' commands for the chosen program. Both inputs are trimmed first. A program name that ends up
    ''' empty compares below " " and takes the Else branch, while "  A1 " becomes "A1" and enables
    ''' everything.
    ''' </summary>
    Private Sub SetupMainMenu(ByVal Program As String, ByVal ProgramDescr As String)

        Program = Program.Trim
        ProgramDescr = ProgramDescr.Trim

        If Program > " " Then
            ' The status bar is written the same way in both branches; only the commands differ.
            UiStatusBar1.Panels(0).Text = ProgramDescr & " "
            UiStatusBar1.Panels(1).Text = ZenvoMex.Profiler.CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim

            CommandNew.Text = "New " & ProgramDescr
            CommandNew1.Text = "New " & ProgramDescr
            CommandNew2.Text = "New " & ProgramDescr


            CommandNew.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandNew1.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandNew2.Enabled = Janus.Windows.UI.InheritableBoolean.True

            CommandPrint.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandPrint1.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandPrint2.Enabled = Janus.Windows.UI.InheritableBoolean.True

            CommandPrintPreview.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandPrintPreview1.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandPrintPreview2.Enabled = Janus.Windows.UI.InheritableBoolean.True

            CommandEdit.Text = "Edit " & ProgramDescr
            CommandEdit1.Text = "Edit " & ProgramDescr

            CommandEdit.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandEdit1.Enabled = Janus.Windows.UI.InheritableBoolean.True

            CommandCurrentV.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandCurrentV1.Enabled = Janus.Windows.UI.InheritableBoolean.True

            ' GetSetting reads the registry section DALREREL, key Program, value LastView. A missing
            ' value gives "".
            CommandCurrentV.Text = GetSetting("DALREREL", Program, "LastView", "")
            CommandCurrentV1.Text = GetSetting("DALREREL", Program, "LastView", "")
            ' A stored value of a single space is shown as "Default".
            If CommandCurrentV1.Text = " " Then CommandCurrentV1.Text = "Default"
            If CommandCurrentV.Text = " " Then CommandCurrentV.Text = "Default"

            CommandView.Enabled = Janus.Windows.UI.InheritableBoolean.True
            CommandView1.Enabled = Janus.Windows.UI.InheritableBoolean.True

        Else
            ' With no program, the command captions are blanked to a single space and the commands
            ' are disabled, which undoes the branch above.
            UiStatusBar1.Panels(0).Text = ProgramDescr & " "
            UiStatusBar1.Panels(1).Text = ZenvoMex.Profiler.CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim

            CommandNew.Text = " "
            CommandNew1.Text = " "
            CommandNew2.Text = " "

            CommandNew.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandNew1.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandNew2.Enabled = Janus.Windows.UI.InheritableBoolean.False

            CommandEdit.Text = " "
            CommandEdit1.Text = " "

            CommandEdit.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandEdit1.Enabled = Janus.Windows.UI.InheritableBoolean.False

            CommandPrint.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandPrint1.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandPrint2.Enabled = Janus.Windows.UI.InheritableBoolean.False

            CommandPrintPreview.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandPrintPreview1.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandPrintPreview2.Enabled = Janus.Windows.UI.InheritableBoolean.False

            CommandCurrentV.Text = " "
            CommandCurrentV1.Text = " "

            CommandCurrentV.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandCurrentV1.Enabled = Janus.Windows.UI.InheritableBoolean.False

            CommandView.Enabled = Janus.Windows.UI.InheritableBoolean.False
            CommandView1.Enabled = Janus.Windows.UI.InheritableBoolean.False
        End If


    End Sub
#End Region


#Region "Multi Company "
    ''' <summary>
    ''' Menu handler for a company choice. sender is late-bound and must expose checked and index.
    ''' The menu index is zero-based and CurrentCompanyIndex is one-based, so the first item selects
    ''' company 1. The catalog is then copied from SQLCatalogName, and ShowReflection is called with
    ''' "Program".
    ''' </summary>
    Sub ChangeHouseClick(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.checked = True
        ZenvoMex.Profiler.CurrentCompanyIndex = sender.index + 1

        ZenvoMex.Profiler.CurrentCatalog = ZenvoMex.Profiler.SQLCatalogName
        ShowReflection("Program", "Program", "ADD")


    End Sub
#End Region



#Region "Write XML"
    ''' <summary>
    ''' Loads the named manifest resource of the entry assembly into a new XmlDocument. Any failure,
    ''' such as a missing resource name, is shown in a message box, and the empty document is
    ''' returned. Callers therefore test DocumentElement instead of catching exceptions.
    ''' </summary>
    Private Function GetXML(ByVal strIdentifier As String) As XmlDocument
        Dim currentXMLDoc As New XmlDocument
        Try
            Dim sRead As New IO.StreamReader(System.Reflection.Assembly.GetEntryAssembly.GetManifestResourceStream(strIdentifier))
            currentXMLDoc.Load(sRead.BaseStream)
            sRead.Close()
            sRead = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return currentXMLDoc
    End Function

    Private Sub SaveXMLFile(ByVal ProgramName As String)

        Dim Xml As XmlDocument

        ' A name of " A1 " looks up "DALREREL.A1.xml" and writes StartupPath\A1.xml, replacing any
        ' existing file.
        Xml = GetXML("DALREREL" & "." & ProgramName.Trim & ".xml") ' <- my resource: embed an XMLFile and set its build action to Embedded

        ' An empty document from a failed load has no DocumentElement, so no file is written.
        If Xml.DocumentElement IsNot Nothing Then
            Xml.Save(Application.StartupPath & "\" & ProgramName.Trim & ".xml")
        End If

    End Sub

#End Region

#Region "Visual Style Menu"
    ''' <summary>
    ''' Fills the visual-style color picker with twelve fixed entries in three columns, which makes
    ''' four rows of 16-by-16 swatches. Clearing the entries first keeps repeated calls from adding
    ''' duplicates.
    ''' </summary>
    Private Sub CreateVisualStyleColors()

        Dim colorPicker As Janus.Windows.EditControls.UIColorPicker = cmdVisualStyle1.GetUIColorPicker

        colorPicker.ShowMoreColorsButton = False

        colorPicker.AutomaticColor = Color.Empty

        ' Populate UIColorPicker with custom colors.
        colorPicker.Columns = 3
        colorPicker.ColorItemSize = New System.Drawing.Size(16, 16)
        colorPicker.AutomaticColor = Color.Empty

        colorPicker.ColorEntries.Clear()
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(200, 140, 140)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(200, 170, 140)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(200, 200, 140)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(170, 200, 140)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(140, 200, 140)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(140, 200, 170)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(140, 200, 200)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(140, 170, 200)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(140, 140, 200)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(170, 140, 200)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(200, 140, 200)))
        colorPicker.ColorEntries.Add(New Janus.Windows.EditControls.UIColorEntry(System.Drawing.Color.FromArgb(200, 200, 200)))

    End Sub

    ''' <summary>
    ''' Fires for any command control value, but only a change to cmdVisualStyle rebuilds the
    ''' schemes. Clearing first leaves exactly one scheme named "Default". An empty selected color
    ''' builds that scheme without a base color; otherwise the picked color is its base.
    ''' </summary>
    Private Sub UiCommandManager1_CommandControlValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandControlValueChanged
        If e.Command.Key = Me.cmdVisualStyle.Key Then
            ' Clear any custom color schemes added before.
            VisualStyleManager1.ColorSchemes.Clear()

            Dim defaultScheme As Janus.Windows.Common.JanusColorScheme
            ' Add a custom color scheme for the Office 2003 theme.

            Dim baseColor As System.Drawing.Color = Me.cmdVisualStyle1.GetUIColorPicker.SelectedColor

            If baseColor.IsEmpty Then
                defaultScheme = New Janus.Windows.Common.JanusColorScheme("Default")
            Else
                defaultScheme = New Janus.Windows.Common.JanusColorScheme("Default", baseColor)
            End If

            defaultScheme.VisualStyle = Janus.Windows.Common.VisualStyle.Office2003

            VisualStyleManager1.ColorSchemes.Add(defaultScheme)
        End If
    End Sub
#End Region
End Class
