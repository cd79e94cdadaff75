' Routes the main form's context-menu commands and button-bar clicks to child windows. Most
' commands build a fixed-width key from the current row of UCGridMain1 with LSet and open a
' frmReflection through one of three ShowReflection overloads. Each overload sets the work mode,
' key and program string on the embedded ReflectionUserControl1, runs it, turns the selected
' panel's image into the window icon, and shows the form. Photo and sketch commands open a
' LANREROPhoto.FrmMain instead, and the Inovis commands hand the grid to CSV generation. The
' command-bar handlers switch panel and tab, and EliminateProgram disconnects and removes the
' control hosted in the selected main panel.
Imports A1750.MOD_A1750
Imports VelveTec
Imports LANREROPhoto
Imports LANREROPhoto.FrmMain

Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form
#Region " VISUAL BASIC WINDOWS FORM DESIGNER CODE "
#End Region

    '***************** INVOICE MENUS ************************************************************************
    Private Sub InvoiceContextMenus(ByVal cmd As String)
        ' Only CommandInvoice is handled; any other command string falls through and does nothing.
        Select Case cmd
            Case "CommandInvoice"
                ' The key is the Order ID padded or cut to 12 characters, then four spaces, then
                ' the Picking Ticket padded or cut to 6, so it is always 22 characters long; for
                ' example "ORD1" and "PT1" give "ORD1" plus 8 spaces, 4 spaces, then "PT1" plus 3
                ' spaces.
                ShowReflection("P=A8400.PUB.AMS2000", GetHPProgramTitle("A8400"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12) + "    " + LSet(UCGridMain1.GridEXMain.GetValue("Picking Ticket"), 6))
        End Select
    End Sub
    ''' <summary>
    ''' CommandNewRA opens the program without a key; edit, delete and inquire pass the row's
    ''' RTN-AUTHORIZE-NO padded or truncated to exactly 8 characters.
    ''' </summary>
    Private Sub RAContextMenus(ByVal cmd As String)
        Select Case cmd
            Case "CommandNewRA"
                ShowReflection("P=A8900.PUB.AMS2000", GetHPProgramTitle("A8900"), "ADD")
            Case "CommandEditRA"
                ShowReflection("P=A8900.PUB.AMS2000", GetHPProgramTitle("A8900"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("RTN-AUTHORIZE-NO"), 8))
            Case "CommandDeleteRA"
                ShowReflection("P=A8900.PUB.AMS2000", GetHPProgramTitle("A8900"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("RTN-AUTHORIZE-NO"), 8))
            Case "CommandViewRA"
                ShowReflection("P=A8900.PUB.AMS2000", GetHPProgramTitle("A8900"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("RTN-AUTHORIZE-NO"), 8))
        End Select
    End Sub

    '***************** PHOTO AND SKETCH MENUS ****************************************************************
    Private Sub ImageContextMenus(ByVal cmd As String)
        ' Dispatches first on the command and then on UCGridMain1.GetWhat, so the same command
        ' reads different grid columns depending on which grid content is loaded; an unmatched
        ' command or GetWhat value opens nothing.
        Select Case cmd
            Case "CommandUpdateImage"
                ' Each branch creates a new photo form and keeps no reference to it, so repeated
                ' clicks open separate windows.
                Select Case UCGridMain1.GetWhat
                    Case "A1100"
                        Dim obj As New LANREROPhoto.FrmMain
                        ' The key is the first column padded to 8 plus Color padded to 4, 12
                        ' characters in all; for example "AB12" and "RED" give "AB12    RED ".
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1100"
                        ' The form is shown first, and PictureType is assigned afterwards but
                        ' before ShowPicture is called.
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                    Case "A1400"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1400"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                    Case "A6150"
                        Dim obj As New LANREROPhoto.FrmMain
                        ' This grid supplies its key from the Material ID column instead of
                        ' Product ID.
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A6150"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                    ' For I3080 the first 8 characters come from the Style column, and
                    ' HPProgramName is set to "A1100" rather than to the grid's own value.
                    Case "I3080"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1100"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                End Select
            ' CommandPicture builds the same keys and program names as CommandUpdateImage, with
            ' PictureType "P".
            Case "CommandPicture"
                Select Case UCGridMain1.GetWhat
                    Case "A1100"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1100"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                    Case "A1400"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1400"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                    Case "A6150"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A6150"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                    Case "I3080"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1100"
                        obj.Show()
                        obj.PictureType = "P"
                        obj.ShowPicture()
                End Select
            ' Sketch requests use PictureType "S" and have cases for A1100, A1400 and I3080 only,
            ' so on the A6150 grid this command opens nothing.
            Case "CommandSketch"
                Select Case UCGridMain1.GetWhat
                    Case "A1100"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1100"
                        obj.Show()
                        obj.PictureType = "S"
                        obj.ShowPicture()
                    Case "A1400"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1400"
                        obj.Show()
                        obj.PictureType = "S"
                        obj.ShowPicture()
                    Case "I3080"
                        Dim obj As New LANREROPhoto.FrmMain
                        obj.HPMainFieldValue = LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)
                        obj.HPProgramName = "A1100"
                        obj.Show()
                        obj.PictureType = "S"
                        obj.ShowPicture()
                End Select
        End Select
    End Sub
    '***************** STYLES AND COST SHEETS ****************************************************************
    Private Sub CostContextMenus(ByVal cmd As String)
        ' Style commands go to the A1100 program string and cost-sheet commands to the A1400 one;
        ' ADD variants pass no key, and the rest pass a 12-character key built from the current
        ' row.
        Select Case cmd
            Case "CommandNewStyle"
                ShowReflection("P=A1100.PUB.AMS2000", GetHPProgramTitle("A1100"), "ADD")
            Case "CommandEditStyle"
                ShowReflection("P=A1100.PUB.AMS2000", GetHPProgramTitle("A1100"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandViewStyle"
                ShowReflection("P=A1100.PUB.AMS2000", GetHPProgramTitle("A1100"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandDeleteStyle"
                ShowReflection("P=A1100.PUB.AMS2000", GetHPProgramTitle("A1100"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))

            Case "CommandEditCostSheet"
                ShowReflection("P=A1400.PUB.AMS2000", GetHPProgramTitle("A1400"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandNewCostSheet"
                ShowReflection("P=A1400.PUB.AMS2000", GetHPProgramTitle("A1400"), "ADD")
            Case "CommandPrintCostSheet"
                ' Print, view and copy replace the grid's Color with the literal "STD " padded to
                ' 4, so product "AB12" gives "AB12    STD " whatever colour row is selected.
                ShowReflection("P=A1400.PUB.AMS2000", GetHPProgramTitle("A1400"), "PRINT", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet("STD ", 4))
            Case "CommandViewCostSheet"
                ShowReflection("P=A1400.PUB.AMS2000", GetHPProgramTitle("A1400"), "VIEW", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet("STD ", 4))
            Case "CommandCopyCostSheet"
                ShowReflection("P=A1400.PUB.AMS2000", GetHPProgramTitle("A1400"), "COPY", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet("STD ", 4))
            Case "CommandInquireCostSheet"
                ' Inquire, unlike print, view and copy, keeps the row's own Color in the key.
                ShowReflection("P=A1400.PUB.AMS2000", GetHPProgramTitle("A1400"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
        End Select
    End Sub
    '***************** INOVIS MENUS ************************************************************************
    Private Sub InovisContextMenus(ByVal cmd As String)
        ' Each command passes the whole GridEXMain grid and differs only in the FromWhat value
        ' that selects which rows or UPCs the CSV covers.
        Select Case cmd
            Case "CommandInovisGenerateCSVselection"
                GenerateInovisCSVfile(FromWhat.SelectionOnly, UCGridMain1.GridEXMain)
            Case "CommandInovisMakeCSVAllNew"
                GenerateInovisCSVfile(FromWhat.NewUPC, UCGridMain1.GridEXMain)
            Case "CommandInovisMakeCSVAllStyles"
                GenerateInovisCSVfile(FromWhat.AllUPC, UCGridMain1.GridEXMain)
        End Select
    End Sub

    '***************** CLICK IN BUTTONBAR PRODUCTS PROGRAM ****************************************************************
    '  input: NAME OF THE APPLICATION FROM TAG PROPERTY 
    '  output : NONE has to open the respective program (action) 
    Private Sub ButtonBar_prgm_ItemClick(ByVal sender As Object, ByVal e As Janus.Windows.ButtonBar.ItemEventArgs) Handles ButtonBarProduct_prgm.ItemClick, ButtonBarCommerce_prgm.ItemClick, ButtonBarProduction_prgm.ItemClick, ButtonBarBilling_prgm.ItemClick, ButtonBarShipping_prgm.ItemClick, ButtonBarAccounting_prgm.ItemClick, ButtonBarDALRERELPrograms.ItemClick, ButtonBarEDI_prgm.ItemClick
        ' Lets pending window messages run before the chosen program is opened.
        System.Windows.Forms.Application.DoEvents()

        ' The item's TagString decides the target; three tags open .NET forms directly, and every
        ' other tag is treated as a program string for ShowReflection.
        Select Case e.Item.TagString
            Case "P=A8110.NET"
                SetupA8110()
            Case "P=TELRENOR.NET"
                ' A new TELRENOR form is created and shown on each click, with no reference kept.
                Dim frm As New TELRENOR.VBFORM

                frm.Show()
            Case "P=TMA3485.NET"
                Dim obj2 As New TMA3485.VBFORM
                obj2.Show()
            Case Else
                ' The item is disabled before anything opens, and it stays disabled here even when
                ' its Key is blank and nothing is launched.
                e.Item.Enabled = False
                ' A non-blank trimmed Key compares greater than the empty string, so only items
                ' with a key launch a program.
                If e.Item.Key.Trim > "" Then
                    ' The item itself is passed so the child control holds a reference to the
                    ' button that started it; the work mode is always ADD from the button bar.
                    ShowReflection(e.Item.TagString, e.Item.Text, "ADD", e.Item)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each command handler selects a panel in uiPanelGroup1 and then a tab inside it; the "1"
    ''' handlers pick tab index 1 and the "2" handlers tab index 2.
    ''' </summary>
    Private Sub CommandProducts1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandProducts1.Click
        uiPanelGroup1.SelectedPanel = uiPanelProducts
        UiTabProducts.SelectedIndex = 1
    End Sub
    Private Sub CommandProducts2_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandProducts2.Click
        uiPanelGroup1.SelectedPanel = uiPanelProducts
        UiTabProducts.SelectedIndex = 2
    End Sub
    Private Sub CommandOrder1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandOrder1.Click
        uiPanelGroup1.SelectedPanel = uiPanelCommerce
        UiTabOrders.SelectedIndex = 1
    End Sub
    Private Sub CommandOrder2_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandOrder2.Click
        uiPanelGroup1.SelectedPanel = uiPanelCommerce
        UiTabOrders.SelectedIndex = 2
    End Sub
    Private Sub CommandEDI1_click(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandEdi1.Click
        uiPanelGroup1.SelectedPanel = uiPanelEDI
        UiTabEDI.SelectedIndex = 1
    End Sub
    Private Sub CommandEDI2_click(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandEdi2.Click
        uiPanelGroup1.SelectedPanel = uiPanelEDI
        UiTabEDI.SelectedIndex = 2
    End Sub
    Private Sub CommandProduction1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandProduction1.Click
        uiPanelGroup1.SelectedPanel = uiPanelProduction
        UiTabProduction.SelectedIndex = 1
    End Sub
    Private Sub CommandProduction2_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandProduction2.Click
        uiPanelGroup1.SelectedPanel = uiPanelProduction
        UiTabProduction.SelectedIndex = 2
    End Sub
    Private Sub CommandBilling1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandBilling1.Click
        uiPanelGroup1.SelectedPanel = uiPanelBilling
        UiTabBilling.SelectedIndex = 1
    End Sub
    Private Sub CommandBilling2_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandBilling2.Click
        uiPanelGroup1.SelectedPanel = uiPanelBilling
        UiTabBilling.SelectedIndex = 2
    End Sub
    Private Sub CommandShipping1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandShipping1.Click
        uiPanelGroup1.SelectedPanel = uiPanelShipping
        UiTabShipping.SelectedIndex = 1
    End Sub
    Private Sub CommandShipping2_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandShipping2.Click
        uiPanelGroup1.SelectedPanel = uiPanelShipping
        UiTabShipping.SelectedIndex = 2
    End Sub
    Private Sub CommandAccounting1_click(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandAccounting1.Click
        uiPanelGroup1.SelectedPanel = uiPanelAccounting
        UiTabAccounting.SelectedIndex = 1
    End Sub
    Private Sub CommandAccounting2_click(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandAccounting2.Click
        uiPanelGroup1.SelectedPanel = uiPanelAccounting
        UiTabAccounting.SelectedIndex = 2
    End Sub
    '***************** SHOWING A CHILD FORM FROM PARENT FOR REFLECTION CONNECTION ************************************************
    '   the icon of the selected panel is taken from the imagelist control, converted in an image object and afterwards
    '   converted in an icon shape in purpose of assigning this to the child form.
    Private Sub ShowReflection(ByVal PRG As String, ByVal TITLE As String, ByVal WorkMode As String)
        ' Pending messages are processed before the child form is built.
        System.Windows.Forms.Application.DoEvents()

        Dim reflectionForm As New frmReflection
        ' The window title is the program title followed by a hyphen and the current catalog name.
        reflectionForm.Text = TITLE + "-" + ZenvoMex.Profiler.CurrentCatalog
        reflectionForm.ReflectionUserControl1.HPWorkMode = WorkMode
        ' With no key to send, this overload sets the main field to a single space.
        reflectionForm.ReflectionUserControl1.HPMainFieldValue = " "
        reflectionForm.ReflectionUserControl1.HPProgramName = PRG
        ' Work mode, main field and program string are all assigned before ReflectionRunProgram,
        ' so the run sees them; moving these assignments after the call would leave them unset
        ' when it runs.
        reflectionForm.ReflectionUserControl1.ReflectionRunProgram()
        ' Only this overload brings the control to the front and docks it to fill the form; the
        ' other two set visibility alone.
        reflectionForm.ReflectionUserControl1.BringToFront()
        reflectionForm.ReflectionUserControl1.Dock = DockStyle.Fill
        reflectionForm.ReflectionUserControl1.Visible = True

        ' The icon comes from the image at the selected panel's ImageIndex in ImageList_ProgList;
        ' an index outside that list, or no selected panel, throws before the form is shown.
        Dim imgIndex As Short = CShort(uiPanelGroup1.SelectedPanel.ImageIndex)
        Dim bmp As New System.Drawing.Bitmap(ImageList_ProgList.Images(imgIndex))
        ' The image is copied into a bitmap and converted through a Windows icon handle, because
        ' the form's Icon property needs an Icon, not an Image.
        Dim ico As System.Drawing.Icon = System.Drawing.Icon.FromHandle(bmp.GetHicon())
        reflectionForm.Icon = ico

        ' Show is non-modal, so this method returns while the child window stays open.
        reflectionForm.Show()
    End Sub

    '***************** SHOWING A CHILD FORM FROM PARENT FOR REFLECTION CONNECTION (FROM A BUTTONBAR ITEM)
    Private Sub ShowReflection(ByVal PRG As String, ByVal TITLE As String, ByVal WorkMode As String, ByVal butnbar As Janus.Windows.ButtonBar.ButtonBarItem)
        '   the icon of the selected panel is taken from the imagelist control, converted in an image object and afterwards
        '   converted in an icon shape in purpose of assigning this to the child form.
        System.Windows.Forms.Application.DoEvents()

        Dim reflectionForm As New frmReflection
        reflectionForm.Text = TITLE + "-" + ZenvoMex.Profiler.CurrentCatalog
        ' The button-bar item is given to the control before it runs; this overload leaves
        ' HPMainFieldValue unassigned.
        reflectionForm.ReflectionUserControl1.JButnBarItem = butnbar
        reflectionForm.ReflectionUserControl1.HPWorkMode = WorkMode
        reflectionForm.ReflectionUserControl1.HPProgramName = PRG
        ' As in the other overloads, all properties are set before ReflectionRunProgram is called.
        reflectionForm.ReflectionUserControl1.ReflectionRunProgram()
        reflectionForm.ReflectionUserControl1.Visible = True

        Dim imgIndex As Short = CShort(uiPanelGroup1.SelectedPanel.ImageIndex)
        Dim bmp As New System.Drawing.Bitmap(ImageList_ProgList.Images(imgIndex))
        Dim ico As System.Drawing.Icon = System.Drawing.Icon.FromHandle(bmp.GetHicon())
        reflectionForm.Icon = ico

        reflectionForm.Show()
    End Sub

    '***************** SHOWING A CHILD FORM FROM PARENT FOR REFLECTION CONNECTION (PASSING A PARAMETER TO THE CHILD) ***********
    Private Sub ShowReflection(ByVal PRG As String, ByVal TITLE As String, ByVal WorkMode As String, ByVal SendValue As Boolean, ByVal Value As String)
        '   the icon of the selected panel is taken from the imagelist control, converted in an image object and afterwards
        '   converted in an icon shape in purpose of assigning this to the child form.
        System.Windows.Forms.Application.DoEvents()

        Dim reflectionForm As New frmReflection
        reflectionForm.Text = TITLE + "-" + ZenvoMex.Profiler.CurrentCatalog
        reflectionForm.ReflectionUserControl1.HPWorkMode = WorkMode
        ' The caller's key, typically an LSet-padded string from the grid, becomes the control's
        ' main field before the program runs.
        reflectionForm.ReflectionUserControl1.HPMainFieldValue = Value
        reflectionForm.ReflectionUserControl1.HPProgramName = PRG
        reflectionForm.ReflectionUserControl1.ReflectionRunProgram()
        reflectionForm.ReflectionUserControl1.Visible = True

        Dim imgIndex As Short = CShort(uiPanelGroup1.SelectedPanel.ImageIndex)
        Dim bmp As New System.Drawing.Bitmap(ImageList_ProgList.Images(imgIndex))
        Dim ico As System.Drawing.Icon = System.Drawing.Icon.FromHandle(bmp.GetHicon())
        reflectionForm.Icon = ico

        reflectionForm.Show()
    End Sub

    ''' <summary>
    ''' Closes the reflection program hosted in the selected panel of uiPanelGroupMain.
    ''' </summary>
    Protected Sub EliminateProgram()
        Dim pPanel As Janus.Windows.UI.Dock.UIPanel = CType(uiPanelGroupMain.SelectedPanel, Janus.Windows.UI.Dock.UIPanel)
        ' The panel's first inner control is expected to be a ReflectionUserControl; any other
        ' control type makes the CType throw before anything is removed.
        Dim reflectionControl As ReflectionUserControl = _
        CType(pPanel.InnerContainer.Controls(0), ReflectionUserControl)
        ' The control is disconnected first, while it is still hosted and not yet disposed.
        reflectionControl.ReflectionDisconnect()
        ' The control reference was taken before this removal, because SelectedPanel refers to a
        ' different panel once this one is gone.
        uiPanelGroupMain.Panels.Remove(uiPanelGroupMain.SelectedPanel)
        ' Disposal comes last, after the panel holding the control has left the group.
        reflectionControl.Dispose()
    End Sub
End Class
