' Starts the application and sets up its main window. At load it prepares the per-user documents
' folder, the labels, help, quick-launch box, colour schemes and status bar, then starts a
' background worker whose empty work only moves the login into its completion event. After the
' login returns, SetupNavigator reads the user's options from SQL Server and enables or hides the
' navigator panels. For each granted group it calls a method that adds, shows or hides items on
' that group's main, program and report button bars. The field itm carries each new item, and
' lastindex and currentindex, kept by the panel-change events, serve the F11 and F12 keys.
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.UI.Dock
Imports System.ComponentModel
Imports Janus.Windows.UI.StatusBar
Imports Janus.Windows.UI
Imports Janus.Windows.ButtonBar

Partial Public Class frmMainNet

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The handler is attached before Run, so it already covers exceptions raised by the first
    ''' form's events once the message loop is running.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        ' .NET shows an exception that a handler leaves and goes on; Mono would close every window.
        AddHandler System.Windows.Forms.Application.ThreadException, Sub(sender, e) Call New ThreadExceptionDialog(e.Exception).ShowDialog()
        System.Windows.Forms.Application.Run(New frmMainNet)
    End Sub
#End Region

    Private Sub frmMainNet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The panel group stays closed through setup and login; SetupNavigator sets Closed
            ' back to False only after it has applied the user's options.
            uiPanelGroup1.Closed = True

            ' This makes sure the per-user DALREREL folder under My Documents exists before anything
            ' tries to use it.
            If System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL") = False Then

                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL")

            End If

            ' The same version string is also written to status bar panel 4 by SetupStatusBar.
            LabelVersion2.Text = My.Application.Info.Version.ToString
            labelCompany.Text = My.Application.Info.CompanyName

            'Setup DALREREL help file
            Me.KeyPreview = True

            'Setup DALREREL help file
            HelpDALREREL.SetHelpNavigator(Me, HelpNavigator.TableOfContents)
            ' With the help provider set on the form itself, F1 anywhere on the form opens the
            ' help file at its table of contents.
            HelpDALREREL.SetShowHelp(Me, True)

            'Setup Quick Launch text box
            AddHandler Me.UiCommandBarGrids.Commands.Item(21).GetTextBox().KeyPress, AddressOf Me.txtQuickLaunch_KeyPress
            ' This is the same quick-launch box reached through the command bar above; upper-case
            ' casing means the text read from it is always in upper case.
            Me.CommandQuickLaunch1.GetTextBox().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CommandQuickLaunch1.GetTextBox().CharacterCasing = System.Windows.Forms.CharacterCasing.Upper

            'Setup VisualStyles
            CreateVisualStyleColors()
            VisualStyleManager1.DefaultColorScheme = ""
            ' Emptying the list leaves exactly the four schemes added below, with Default added
            ' first and chosen as the default.
            Me.VisualStyleManager1.ColorSchemes.Clear()

            'Setup Base theme
            Dim scheme As New Janus.Windows.Common.JanusColorScheme("Default")
            scheme.VisualStyle = Janus.Windows.Common.VisualStyle.Office2003
            ' One colour is applied to four scheme properties, so controls, captions and
            ' highlights share it under the Office2003 style.
            scheme.ControlDarkColor = Color.FromArgb(&H80, &HA7, &HE1)
            scheme.ControlColor = Color.FromArgb(&H80, &HA7, &HE1)
            scheme.ActiveCaptionColor = Color.FromArgb(&H80, &HA7, &HE1)
            scheme.HighlightColor = Color.FromArgb(&H80, &HA7, &HE1)
            scheme.UseThemes = True
            VisualStyleManager1.ColorSchemes.Add(scheme)
            ' The default is chosen by name, which matches the name passed to the scheme's
            ' constructor above.
            VisualStyleManager1.DefaultColorScheme = "Default"

            'Setup theme options
            scheme = New Janus.Windows.Common.JanusColorScheme("Plum", Color.FromArgb(&HA8, &H98, &H90))
            VisualStyleManager1.ColorSchemes.Add(scheme)
            scheme = New Janus.Windows.Common.JanusColorScheme("Blue", Color.FromArgb(&H83, &H99, &HB1))
            VisualStyleManager1.ColorSchemes.Add(scheme)
            scheme = New Janus.Windows.Common.JanusColorScheme("Rose", Color.FromArgb(&HCF, &HAF, &HB7))
            VisualStyleManager1.ColorSchemes.Add(scheme)

            ' Profiler values are read here before the login and again from SetupNavigator after
            ' it, so the panels are refreshed with the logged-in user's details.
            SetupStatusBar()

            ' DoWork is empty, so this only moves the login and navigator setup into
            ' RunWorkerCompleted, which is raised after this Load handler has returned.
            BackgroundWorkerLoad.RunWorkerAsync()

        Catch ex As Exception
            ' The error is shown and the login still follows.
            MsgBox(ex.Message)
            ' Started here too so that a failure in the setup above still leads to the login.
            BackgroundWorkerLoad.RunWorkerAsync()
        End Try
    End Sub

    ''' <summary>
    ''' MyBase.OnLoad raises the Load event, so the colour schemes built in frmMainNet_Load exist
    ''' before the form is handed to the style manager.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        VisualStyleManager1.AddControl(Me, True)
    End Sub

    ''' <summary>
    ''' Left empty; only the worker's completion event is used.
    ''' </summary>
    Private Sub BackgroundWorkerLoad_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerLoad.DoWork

    End Sub

    ''' <summary>
    ''' Runs once the empty worker finishes: shows the login, then builds the navigator from the
    ''' options of whoever logged in.
    ''' </summary>
    Private Sub BackgroundWorkerLoad_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerLoad.RunWorkerCompleted
        Dim frmLogin As ZenvoMex.LoginFormDALREREL

        frmLogin = New ZenvoMex.LoginFormDALREREL
        ' Cancelling the login closes the main form through CloseDALREREL instead of leaving it
        ' open without a user.
        AddHandler frmLogin.LoginCancelled, AddressOf CloseDALREREL
        frmLogin.ChooseLogin(True)

        ' SetupNavigator reads the user ID, company and connection string from ZenvoMex.Profiler,
        ' so it must run after ChooseLogin has returned.
        SetupNavigator()

    End Sub

    ''' <summary>
    ''' The form receives these keys before its child controls because KeyPreview is set in the Load
    ''' handler.
    ''' </summary>
    Private Sub frmMainNet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+Shift+Tab is handled first and exits, so it never reaches the second Select below.
        If e.Control = True AndAlso e.Shift = True Then
            Select Case e.KeyValue
                Case Keys.Tab
                    CyclePanels()
                    Exit Sub
            End Select
        End If

        Select Case e.KeyValue
            ' Plain Tab matches an empty case and is left to normal focus handling.
            Case Keys.Tab
            Case Keys.F11
                ReturnToLastPanel()
            Case Keys.F12
                CyclePanels()
        End Select

    End Sub

    ''' <summary>
    ''' lastindex is the panel that was left at the last change. Example: moving from panel 0 to
    ''' panel 2 sets lastindex to 0; F11 then selects panel 0 and, through SelectedPanelChanging,
    ''' sets lastindex to 2, so repeated F11 presses toggle between the two panels.
    ''' </summary>
    Private Sub ReturnToLastPanel()
        uiPanelGroupMain.SelectedPanel = uiPanelGroupMain.Panels.Item(lastindex)
    End Sub

    ''' <summary>
    ''' Moves to the next panel and wraps around. Example: with three panels and panel 2 selected,
    ''' the index becomes 3, which is greater than 2, so it resets to 0 and the first panel is
    ''' selected.
    ''' </summary>
    Private Sub CyclePanels()
        currentindex = uiPanelGroupMain.Panels.IndexOf(uiPanelGroupMain.SelectedPanel)
        currentindex += 1
        If currentindex > uiPanelGroupMain.Panels.Count - 1 Then currentindex = 0
        uiPanelGroupMain.SelectedPanel = uiPanelGroupMain.Panels.Item(currentindex)
    End Sub

    ''' <summary>
    ''' Raised before the selection moves, so the index recorded is that of the panel being left,
    ''' which ReturnToLastPanel uses.
    ''' </summary>
    Private Sub uiPanelGroupMain_SelectedPanelChanging(ByVal sender As Object, ByVal e As Janus.Windows.UI.Dock.PanelActionCancelEventArgs) Handles uiPanelGroupMain.SelectedPanelChanging
        lastindex = uiPanelGroupMain.Panels.IndexOf(uiPanelGroupMain.SelectedPanel)
    End Sub

    ''' <summary>
    ''' Keeps currentindex in step with selections made by mouse as well as by key.
    ''' </summary>
    Private Sub uiPanelGroupMain_SelectedPanelChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Dock.PanelActionEventArgs) Handles uiPanelGroupMain.SelectedPanelChanged
        currentindex = uiPanelGroupMain.Panels.IndexOf(uiPanelGroupMain.SelectedPanel)
    End Sub

    Private Sub frmMainNet_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

    Private Sub CloseDALREREL()
        ' Posted, so the close comes after the modal login has ended (Mono ignores Close on a form
        ' that its open dialog keeps disabled).
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
    End Sub

    ''' <summary>
    ''' Panels 0 to 4 must exist on the status bar. The company code and name are each trimmed
    ''' before the dash, so padding in either value does not show around it.
    ''' </summary>
    Private Sub SetupStatusBar()
        UiStatusBar1.Panels(0).Text = "Apparel Manufacturing      "
        UiStatusBar1.Panels(1).Text = ZenvoMex.Profiler.CurrentCompany.Trim + "-" + ZenvoMex.Profiler.CompanyName.Trim
        UiStatusBar1.Panels(2).Text = "Welcome " & ZenvoMex.Profiler.FullName
        UiStatusBar1.Panels(3).Text = "SQL:" + ZenvoMex.Profiler.SQLServerName.Trim
        UiStatusBar1.Panels(4).Text = My.Application.Info.Version.ToString
    End Sub

    ''' <summary>
    ''' Each row of GetUserOptions names an option in column 2 and grants it with the boolean in
    ''' column 3. Names not listed below are ignored. For a group, the panel is enabled and shown
    ''' only when granted, and its item setup runs only then, so a denied group keeps whatever items
    ''' it already has.
    ''' </summary>
    Private Sub SetupNavigator()
        Dim dr As System.Data.SqlClient.SqlDataReader
        SetupStatusBar()

        uiPanelGroup1.Closed = True

        ' The user ID is inserted as it stands and the company is quoted with single quotes
        ' doubled. Example: a company code A'B becomes 'A''B' in the command text. The call is
        ' outside the Try, so a failure here leaves the method before the panel group is reopened.
        dr = SyleVio.SQL.GetDataReader("GetUserOptions " & ZenvoMex.Profiler.UserID & ",'" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        Try

            While dr.Read()
                Select Case dr.GetString(2).Trim
                    ' Unlike the other groups, this panel is only enabled or disabled and stays
                    ' visible; its two items are fixed positions 0 and 1 of the first group.
                    Case "Apparel Management Group"
                        uiPanelAMS.Enabled = dr.GetBoolean(3)
                    Case "Today Orders"
                        ButtonBarAMS.Groups(0).Items(0).Enabled = dr.GetBoolean(3)
                    Case "Today Wip"
                        ButtonBarAMS.Groups(0).Items(1).Enabled = dr.GetBoolean(3)

                    Case "Accounting Group"
                        uiPanelAccounting.Enabled = dr.GetBoolean(3)
                        uiPanelAccounting.Visible = dr.GetBoolean(3)
                        If dr.GetBoolean(3) Then
                            SetupAccountingGroup()
                        End If
                    Case "Products Group"
                        uiPanelProducts.Enabled = dr.GetBoolean(3)
                        uiPanelProducts.Visible = dr.GetBoolean(3)
                        If dr.GetBoolean(3) Then
                            SetupProductsGroup()
                        End If
                    Case "Commerce Group"
                        uiPanelCommerce.Enabled = dr.GetBoolean(3)
                        uiPanelCommerce.Visible = dr.GetBoolean(3)
                        If dr.GetBoolean(3) Then
                            SetupCommerceGroup()
                        End If
                    ' The EDI panel is only shown or hidden; no item setup is run for it.
                    Case "EDI Group"
                        uiPanelEDI.Enabled = dr.GetBoolean(3)
                        uiPanelEDI.Visible = dr.GetBoolean(3)

                    Case "Production Group"
                        uiPanelProduction.Enabled = dr.GetBoolean(3)
                        uiPanelProduction.Visible = dr.GetBoolean(3)
                        ' Production also runs SetupImportGroup, which fills the second group of
                        ' the production program bar that SetupProductionGroup does not touch.
                        If dr.GetBoolean(3) Then
                            SetupProductionGroup()
                            SetupImportGroup()
                        End If
                    Case "Billing Group"
                        uiPanelBilling.Enabled = dr.GetBoolean(3)
                        uiPanelBilling.Visible = dr.GetBoolean(3)
                        If dr.GetBoolean(3) Then
                            SetupBillingGroup()
                        End If
                    Case "Shipping Group"
                        uiPanelShipping.Enabled = dr.GetBoolean(3)
                        uiPanelShipping.Visible = dr.GetBoolean(3)
                        If dr.GetBoolean(3) Then
                            SetupShippingGroup()
                        End If
                End Select
            End While

        Catch ex As Exception
            ' A failure stops reading the remaining rows; the reader is still closed and the panel
            ' group is still reopened below.
            MsgBox(ex.Message)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try


        ' Reopened only now, so the user sees the panels after every granted group has been set
        ' up.
        uiPanelGroup1.Closed = False

    End Sub

    ''' <summary>
    ''' GetUserOptionGroup returns one row per option of a group: column 0 is the key, 1 the text, 2
    ''' the tag, 3 the grant flag. Columns 5, 4 and 6 choose the main, program and report bars.
    ''' Column 7 chooses between adding a new item and showing or hiding an existing one, and column
    ''' 8 picks the report group. Only the report bar is cleared, so the Contains checks keep repeat
    ''' calls from adding duplicates to the other two.
    ''' </summary>
    Private Sub SetupProductsGroup()
        Dim dr As System.Data.SqlClient.SqlDataReader

        ' The argument order differs from GetUserOptions: company first, then user ID, then the
        ' group name.
        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Products'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        ButtonBarProducts_Rep.Groups(0).Items.Clear()
        ButtonBarProducts_Rep.Groups(1).Items.Clear()
        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                ' The key keeps any padding from column 0, while the Else branches below look
                ' items up by the trimmed value.
                itm.Key = dr.GetString(0)
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(5) Then
                    If dr.GetBoolean(7) Then
                        ' In this group a new item reaches the main bar only when the option is
                        ' granted; the other groups add it regardless of column 3.
                        If Not ButtonBarProducts.Groups(0).Items.Contains(itm.Key) And dr.GetBoolean(3) Then
                            ButtonBarProducts.Groups(0).Items.Add(itm)
                        End If
                    Else
                        ' When column 7 is false, an item with this key is expected to be on the
                        ' bar already, and only its visibility follows the grant.
                        ButtonBarProducts.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)
                    End If
                End If
                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        ' The same itm object may be added here and to the main bar above when
                        ' both columns 4 and 5 are true.
                        If Not ButtonBarProduct_prgm.Groups(0).Items.Contains(itm.Key) And dr.GetBoolean(3) Then
                            ButtonBarProduct_prgm.Groups(0).Items.Add(itm)
                        End If
                        ' A denied option is taken off the program bar, so a grant removed between
                        ' calls drops the item added earlier.
                        If ButtonBarProduct_prgm.Groups(0).Items.Contains(itm.Key) And dr.GetBoolean(3) = False Then
                            ButtonBarProduct_prgm.Groups(0).Items.Remove(ButtonBarProduct_prgm.Groups(0).Items(itm.Key))

                        End If
                    Else
                        ButtonBarProduct_prgm.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)
                    End If
                End If
                If dr.GetBoolean(6) Then
                    ' The report bar gets an item of its own, so an item already on the main or program bar keeps its text.
                    itm = New ButtonBarItem With {.Key = itm.Key, .TagString = itm.TagString}
                    itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
                    itm.Text = dr.GetString(0).Trim & "-" & dr.GetString(1).Trim
                    If dr.GetBoolean(8) Then
                        ' The image index also selects the report group: 19 minus 19 gives group 0
                        ' when column 8 is true, and 20 minus 19 gives group 1 otherwise.
                        itm.SmallImageIndex = 19
                    Else
                        itm.SmallImageIndex = 20
                    End If
                    ' No Contains check is needed because both report groups were cleared at the
                    ' start of the method.
                    If dr.GetBoolean(3) Then ButtonBarProducts_Rep.Groups(itm.SmallImageIndex - 19).Items.Add(itm)

                End If

            End While

        Catch ex As Exception
            ' The key of the row being read is appended so the message shows which option failed.
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Same layout of columns as SetupProductsGroup, but items are added to the main and program
    ''' bars whether or not column 3 grants them, and the program bar never has items removed.
    ''' </summary>
    Private Sub SetupCommerceGroup()

        Dim dr As System.Data.SqlClient.SqlDataReader

        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Commerce'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        ' Cleared on every call, so the report bar holds only what this run of rows adds.
        ButtonBarCommerce_Rep.Groups(0).Items.Clear()
        ButtonBarCommerce_Rep.Groups(1).Items.Clear()

        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                itm.Key = dr.GetString(0)
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(5) Then
                    If dr.GetBoolean(7) Then
                        ' Added without checking column 3, so an ungranted option still gets a
                        ' button when column 7 is true.
                        If Not ButtonBarCommerce.Groups(0).Items.Contains(itm.Key) Then ButtonBarCommerce.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarCommerce.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)
                    End If
                End If
                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarCommerce_prgm.Groups(0).Items.Contains(itm.Key) Then ButtonBarCommerce_prgm.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarCommerce_prgm.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)
                    End If
                End If
                If dr.GetBoolean(6) Then
                    itm = New ButtonBarItem With {.Key = itm.Key, .TagString = itm.TagString}
                    itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
                    itm.Text = dr.GetString(0).Trim & "-" & dr.GetString(1).Trim
                    If dr.GetBoolean(8) Then
                        itm.SmallImageIndex = 19
                    Else
                        itm.SmallImageIndex = 20
                    End If
                    ' Group index is 0 when column 8 is true and 1 otherwise, from the image index
                    ' minus 19.
                    If dr.GetBoolean(3) Then ButtonBarCommerce_Rep.Groups(itm.SmallImageIndex - 19).Items.Add(itm)
                End If

            End While

        Catch ex As Exception
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Fills the production bars; SetupImportGroup runs right after it from SetupNavigator and adds
    ''' to the program bar's second group.
    ''' </summary>
    Private Sub SetupProductionGroup()
        Dim dr As System.Data.SqlClient.SqlDataReader

        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Production'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        ButtonBarProduction_Rep.Groups(0).Items.Clear()
        ButtonBarProduction_Rep.Groups(1).Items.Clear()
        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                ' Here the key is trimmed, so the Contains check and the lookups in the Else
                ' branches use the same value.
                itm.Key = dr.GetString(0).Trim
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(5) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarProduction.Groups(0).Items.Contains(itm.Key) Then ButtonBarProduction.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarProduction.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)
                    End If
                End If
                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarProduction_prgm.Groups(0).Items.Contains(itm.Key) Then ButtonBarProduction_prgm.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarProduction_prgm.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(6) Then
                    itm = New ButtonBarItem With {.Key = itm.Key, .TagString = itm.TagString}
                    itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
                    itm.Text = dr.GetString(0).Trim & "-" & dr.GetString(1).Trim
                    If dr.GetBoolean(8) Then
                        itm.SmallImageIndex = 19
                    Else
                        itm.SmallImageIndex = 20
                    End If
                    ' Only granted options reach the report bar, placed in group 0 or 1 by column
                    ' 8.
                    If dr.GetBoolean(3) Then ButtonBarProduction_Rep.Groups(itm.SmallImageIndex - 19).Items.Add(itm)

                End If

            End While

        Catch ex As Exception
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Reads the Imports rows and uses only the program-bar flag in column 4; main and report bars
    ''' are not touched, and nothing is cleared before the rows are read.
    ''' </summary>
    Private Sub SetupImportGroup()

        Dim dr As System.Data.SqlClient.SqlDataReader

        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Imports'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                itm.Key = dr.GetString(0)
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        ' Goes into the second group of the production program bar, next to the
                        ' production items in the first group.
                        If Not ButtonBarProduction_prgm.Groups(1).Items.Contains(itm.Key) Then ButtonBarProduction_prgm.Groups(1).Items.Add(itm)
                    Else
                        ButtonBarProduction_prgm.Groups(1).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If

            End While

        Catch ex As Exception
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Billing follows the same rules as Commerce: the report bar is rebuilt on each call, while
    ''' the main and program bars only gain items or change their visibility.
    ''' </summary>
    Private Sub SetupBillingGroup()
        Dim dr As System.Data.SqlClient.SqlDataReader

        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Billing'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        ButtonBarBilling_Rep.Groups(0).Items.Clear()
        ButtonBarBilling_Rep.Groups(1).Items.Clear()

        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                itm.Key = dr.GetString(0)
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(5) Then
                    If dr.GetBoolean(7) Then
                        ' Added whatever column 3 says; only the report bar below checks the
                        ' grant.
                        If Not ButtonBarBilling.Groups(0).Items.Contains(itm.Key) Then ButtonBarBilling.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarBilling.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarBilling_prgm.Groups(0).Items.Contains(itm.Key) Then ButtonBarBilling_prgm.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarBilling_prgm.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(6) Then
                    itm = New ButtonBarItem With {.Key = itm.Key, .TagString = itm.TagString}
                    itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
                    itm.Text = dr.GetString(0).Trim & "-" & dr.GetString(1).Trim
                    If dr.GetBoolean(8) Then
                        itm.SmallImageIndex = 19
                    Else
                        itm.SmallImageIndex = 20
                    End If
                    ' Group 0 when column 8 is true, otherwise group 1.
                    If dr.GetBoolean(3) Then ButtonBarBilling_Rep.Groups(itm.SmallImageIndex - 19).Items.Add(itm)
                End If

            End While

        Catch ex As Exception
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Shipping applies the same column rules as Commerce and Billing to its own three bars.
    ''' </summary>
    Private Sub SetupShippingGroup()
        Dim dr As System.Data.SqlClient.SqlDataReader

        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Shipping'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        ButtonBarShipping_Rep.Groups(0).Items.Clear()
        ButtonBarShipping_Rep.Groups(1).Items.Clear()

        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                itm.Key = dr.GetString(0)
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(5) Then
                    If dr.GetBoolean(7) Then
                        ' The Contains check keeps repeat calls from adding the same key twice,
                        ' since this bar is never cleared.
                        If Not ButtonBarShipping.Groups(0).Items.Contains(itm.Key) Then ButtonBarShipping.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarShipping.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarShipping_prgm.Groups(0).Items.Contains(itm.Key) Then ButtonBarShipping_prgm.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarShipping_prgm.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(6) Then
                    itm = New ButtonBarItem With {.Key = itm.Key, .TagString = itm.TagString}
                    itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
                    itm.Text = dr.GetString(0).Trim & "-" & dr.GetString(1).Trim
                    If dr.GetBoolean(8) Then
                        itm.SmallImageIndex = 19
                    Else
                        itm.SmallImageIndex = 20
                    End If
                    ' Placed in report group 0 or 1 by the image index minus 19, and only when
                    ' granted.
                    If dr.GetBoolean(3) Then ButtonBarShipping_Rep.Groups(itm.SmallImageIndex - 19).Items.Add(itm)
                End If


            End While

        Catch ex As Exception
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Accounting applies the same column rules as Commerce, Billing and Shipping to its own three
    ''' bars.
    ''' </summary>
    Private Sub SetupAccountingGroup()
        Dim dr As System.Data.SqlClient.SqlDataReader

        dr = SyleVio.SQL.GetDataReader("GetUserOptionGroup '" & ZenvoMex.Profiler.CurrentCompany.Trim.Replace("'", "''") & "'," & ZenvoMex.Profiler.UserID & ",'Accounting'", ZenvoMex.Profiler.SQLConnectionStringPUB)

        ButtonBarAccounting_Rep.Groups(0).Items.Clear()
        ButtonBarAccounting_Rep.Groups(1).Items.Clear()
        Try

            While dr.Read()
                itm = New ButtonBarItem
                itm.Text = dr.GetString(1)
                itm.TagString = dr.GetString(2)
                itm.Key = dr.GetString(0)
                itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Near

                If dr.GetBoolean(5) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarAccounting.Groups(0).Items.Contains(itm.Key) Then ButtonBarAccounting.Groups(0).Items.Add(itm)
                    Else
                        ' Only visibility changes for an item that is already on the bar when
                        ' column 7 is false.
                        ButtonBarAccounting.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(4) Then
                    If dr.GetBoolean(7) Then
                        If Not ButtonBarAccounting_prgm.Groups(0).Items.Contains(itm.Key) Then ButtonBarAccounting_prgm.Groups(0).Items.Add(itm)
                    Else
                        ButtonBarAccounting_prgm.Groups(0).Items(dr.GetString(0).Trim).Visible = dr.GetBoolean(3)

                    End If
                End If
                If dr.GetBoolean(6) Then
                    itm = New ButtonBarItem With {.Key = itm.Key, .TagString = itm.TagString}
                    itm.ImageAlignment = Janus.Windows.ButtonBar.Alignment.Far
                    itm.Text = dr.GetString(0).Trim & "-" & dr.GetString(1).Trim
                    If dr.GetBoolean(8) Then
                        itm.SmallImageIndex = 19
                    Else
                        itm.SmallImageIndex = 20
                    End If
                    ' Report group 0 when column 8 is true, group 1 otherwise, and only for
                    ' granted options.
                    If dr.GetBoolean(3) Then ButtonBarAccounting_Rep.Groups(itm.SmallImageIndex - 19).Items.Add(itm)
                End If


            End While

        Catch ex As Exception
            MsgBox(ex.Message & dr.GetString(0).Trim)
        Finally
            ' Closing the reader here covers both a full read and a read stopped by an exception.
            If Not dr Is Nothing Then dr.Close() : dr = Nothing
        End Try

    End Sub

End Class
