' Turns context-menu command names into calls to ShowReflection, with one handler per screen area:
' fabric purchase orders, customers, orders, cuts, imports, contractors and the PT group. Each
' handler matches the command string and chooses a program path string, a GetHPProgramTitle code
' and an action verb such as ADD, UPDATE, DELETE or INQUIRE. For actions on an existing record it
' also builds a key from the current row of UCGridMain1.GridEXMain. Most keys are fixed-width:
' each cell is padded or cut to a set length with LSet and the pieces are joined, so changing one
' width or the field order moves the offset of every later field. A command that no Case matches
' does nothing.
Imports System.Data
Imports System.Reflection

Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.GridEX

Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region "MODULE "
    'Fabrics
    Private Sub FabricPOContextMenus(ByVal cmd As String)
        ' ADD passes no key. ADDF passes Material ID padded to 8 plus Color padded to 4, a
        ' 12-character key; for example "M1" and "RD" become "M1" plus six spaces, then "RD" plus
        ' two spaces.
        Select Case cmd
            Case "CommandNewPO"
                ShowReflection("P=A6500.PUB.AMS2000", GetHPProgramTitle("A6500"), "ADD")
            Case "CommandNewPOfor"
                ShowReflection("P=A6500.PUB.AMS2000", GetHPProgramTitle("A6500"), "ADDF", True, LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandEditPO"
                ' The key is 6+8+4 = 18 characters: purchase order, then material, then color.
                ShowReflection("P=A6500.PUB.AMS2000", GetHPProgramTitle("A6500"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Purchase Order"), 6) & LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandDeletePO"
                ' Delete passes only the 6-character purchase order, while edit also adds material
                ' and color.
                ShowReflection("P=A6500.PUB.AMS2000", GetHPProgramTitle("A6500"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Purchase Order"), 6))
            Case "CommandRecieve"
                ' Receiving uses program code A6510 rather than A6500. It appends Open To Recv
                ' padded to 8 after the 18-character PO key, giving 26 characters.
                ShowReflection("P=A6510.PUB.AMS2000", GetHPProgramTitle("A6510"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Purchase Order"), 6) & LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("Open To Recv"), 8))
            Case "CommandViewPO"
                ' Unlike the other keyed cases in this handler, the purchase order is passed
                ' without LSet, so its length follows the cell value.
                ShowReflection("P=A6500.PUB.AMS2000", GetHPProgramTitle("A6500"), "INQUIRE", True, UCGridMain1.GridEXMain.GetValue("Purchase Order"))
            Case "CommandViewReciever"
                ' Viewing the receiver opens the same program as receiving, but with INQUIRE and
                ' only the 6-character purchase order.
                ShowReflection("P=A6510.PUB.AMS2000", GetHPProgramTitle("A6510"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Purchase Order"), 6))
        End Select
    End Sub

    'Customers
    Private Sub CustomerContextMenu(ByVal cmd As String)
        ' All four customer actions use one program and differ only in verb; the keyed ones pass
        ' Contact ID padded to 6.
        Select Case cmd

            Case "CommandNewCustomer"
                ShowReflection("P=A7100.PUB.AMS2000", GetHPProgramTitle("A7100"), "ADD")
            Case "CommandEditCustomer"
                ShowReflection("P=A7100.PUB.AMS2000", GetHPProgramTitle("A7100"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Contact ID"), 6))
            Case "CommandDeleteCustomer"
                ShowReflection("P=A7100.PUB.AMS2000", GetHPProgramTitle("A7100"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Contact ID"), 6))
            Case "CommandViewCustomer"
                ShowReflection("P=A7100.PUB.AMS2000", GetHPProgramTitle("A7100"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Contact ID"), 6))
        End Select
    End Sub

    'Orders
    Private Sub OrderContextMenus(ByVal cmd As String)
        ' Orders switch between program codes A2000 and A2100 depending on the action, and most
        ' keys are Order ID padded to 12.
        Select Case cmd
            Case "CommandNewOrder"
                ShowReflection("P=A2000.PUB.AMS2000", GetHPProgramTitle("A2000"), "ADD")
            Case "CommandEnterOrder"
                ' ADDL on A2000 is keyed by the Contact ID of the selected row, passed without
                ' padding.
                ShowReflection("P=A2000.PUB.AMS2000", GetHPProgramTitle("A2000"), "ADDL", True, UCGridMain1.GridEXMain.GetValue("Contact ID"))
            Case "CommandEditOrder"
                ' Order ID is passed unpadded here, whereas the other order cases pad it to 12.
                ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATE", True, UCGridMain1.GridEXMain.GetValue("Order ID"))
            Case "CommandEditOrderDet"
                ' The key depends on which grid layout is loaded, read from the grid's Tag. Tag
                ' must not be Nothing, or ToString throws before any case is chosen. A2000, A2100
                ' and unknown tags send only the 12-character Order ID. A6240 and A3700 append
                ' Line padded to 3; for example order "123" and line "4" give a 15-character key.
                Select Case UCGridMain1.GridEXMain.Tag.ToString
                    Case "A2000"
                        ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATEL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))
                    Case "A2100"
                        ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATEL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))
                    Case "A6240"
                        ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATEL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12) & LSet(UCGridMain1.GridEXMain.GetValue("Line"), 3))
                    Case "A3700"
                        ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATEL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12) & LSet(UCGridMain1.GridEXMain.GetValue("Line"), 3))
                    ' The B0000 layout names its line column "Line #", so reading "Line" here
                    ' would not find it.
                    Case "B0000"
                        ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATEL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12) & LSet(UCGridMain1.GridEXMain.GetValue("Line #"), 3))
                    Case Else
                        ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "UPDATEL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))
                End Select


            ' ADDL on A2100 takes the padded Order ID, while the same verb on A2000 takes a
            ' contact.
            Case "CommandAddLine"
                ShowReflection("P=A2100.PUB.AMS2000", GetHPProgramTitle("A2100"), "ADDL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))

            Case "CommandViewOrder"
                ' The program string carries an extra ";PARM=3" suffix, and the title is looked up
                ' under "AINQ3" rather than the bare code.
                ShowReflection("P=AINQ.PUB.AMS2000;PARM=3", GetHPProgramTitle("AINQ3"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))
            Case "CommandReleaseOrder"
                ' Releasing reuses program A2000 with UPDATE, keyed by the 12-character Order ID.
                ShowReflection("P=A2000.PUB.AMS2000", GetHPProgramTitle("A2000"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))

        End Select
    End Sub

    'Cuts
    Private Sub CutContextMenus(ByVal cmd As String)
        ' Most cut keys are Cut Number 5, Style 8 and Color 4, which makes 17 characters. A5600
        ' uses the same fields in a different order.
        Select Case cmd

            Case "CommandA5230"
                ' A5230 is keyed by style and color only, 12 characters, with no cut number.
                ShowReflection("P=A5230.PUB.AMS2000", GetHPProgramTitle("A5230"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandNewCut"
                ShowReflection("P=A3070.PUB.AMS2000", GetHPProgramTitle("A3070"), "ADD")
            Case "CommandEditCut"
                ShowReflection("P=A3070.PUB.AMS2000", GetHPProgramTitle("A3070"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandDeleteCut"
                ShowReflection("P=A3070.PUB.AMS2000", GetHPProgramTitle("A3070"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandViewCut"
                ' Viewing a cut opens A3072 with UPDATE rather than INQUIRE, using the same
                ' 17-character key.
                ShowReflection("P=A3072.PUB.AMS2000", GetHPProgramTitle("A3072"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandA6240"
                ' GetValue(0) reads the first column by position, not by name, so reordering grid
                ' columns changes the key. Completion Date is formatted as 8 digits of year, month
                ' and day, so the key is 12+8+4+8 = 32 characters.
                ShowReflection("P=A6240.PUB.AMS2000", GetHPProgramTitle("A6240"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue(0), 12) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) & Format(UCGridMain1.GridEXMain.GetValue("Completion Date"), "yyyyMMdd"))
            Case "CommandA5600"
                ' The order here is style, color, then cut number, so field offsets differ from
                ' the other cut keys.
                ShowReflection("P=A5600.PUB.AMS2000", GetHPProgramTitle("A5600"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5))

            Case "CommandRecCut"
                ' The receiving key is the 17-character cut key, then Total Cut padded to 6, then
                ' CU1 through CU12 at 4 each: 17+6+48 = 71 characters. Every one of these columns
                ' must exist in the loaded grid.
                ShowReflection("P=A3200.PUB.AMS2000", GetHPProgramTitle("A3200"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("Total Cut"), 6) & LSet(UCGridMain1.GridEXMain.GetValue("CU1"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU2"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU3"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU4"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU5"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU6"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU7"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU8"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU9"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU10"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU11"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU12"), 4))
        End Select
    End Sub

    'Imports
    Private Sub ImportContextMenus(ByVal cmd As String)
        ' Import contracts use the same cut, style and color key layout as cuts, under program
        ' I3080.
        Select Case cmd
            Case "CommandNewContract"
                ShowReflection("P=I3080.PUB.AMS2000", GetHPProgramTitle("I3080"), "ADD")
            Case "CommandEditContract"
                ShowReflection("P=I3080.PUB.AMS2000", GetHPProgramTitle("I3080"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandDeleteContract"
                ShowReflection("P=I3080.PUB.AMS2000", GetHPProgramTitle("I3080"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4))
            Case "CommandViewContract"
                ' The view key drops color, leaving 13 characters.
                ShowReflection("P=I3080.PUB.AMS2000", GetHPProgramTitle("I3080"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8))
            Case "CommandRecImport"
                ' This uses the same 71-character layout as cut receiving, but with program I3200;
                ' the two are built separately, so a width change in one does not carry over to
                ' the other.
                ShowReflection("P=I3200.PUB.AMS2000", GetHPProgramTitle("I3200"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("Total Cut"), 6) & LSet(UCGridMain1.GridEXMain.GetValue("CU1"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU2"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU3"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU4"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU5"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU6"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU7"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU8"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU9"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU10"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU11"), 4) & LSet(UCGridMain1.GridEXMain.GetValue("CU12"), 4))
            Case "CommandImportCost"
                ' ADDI builds a 13-character cost key from cut number 5, Split No 2 and ReceiptNo
                ' 6.
                ShowReflection("P=I3580.PUB.AMS2000", GetHPProgramTitle("I3580"), "ADDI", True, LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) & LSet(UCGridMain1.GridEXMain.GetValue("Split No"), 2) & LSet(UCGridMain1.GridEXMain.GetValue("ReceiptNo"), 6))
        End Select
    End Sub

    ''' <summary>
    ''' All four contractor actions go through TELRENOR and differ only in verb; the keyed ones pass
    ''' Contractor ID padded to 6.
    ''' </summary>
    Private Sub ContractorContextMenus(ByVal cmd As String)
        Select Case cmd
            Case "CommandADDContractor"
                ShowReflection("P=TELRENOR.PUB.AMS2000", GetHPProgramTitle("TELRENOR"), "ADD")

            Case "CommandEDITContractor"
                ShowReflection("P=TELRENOR.PUB.AMS2000", GetHPProgramTitle("TELRENOR"), "UPDATE", True, LSet(UCGridMain1.GridEXMain.GetValue("Contractor ID"), 6))
            Case "CommandDELContractor"
                ShowReflection("P=TELRENOR.PUB.AMS2000", GetHPProgramTitle("TELRENOR"), "DELETE", True, LSet(UCGridMain1.GridEXMain.GetValue("Contractor ID"), 6))
            Case "CommandVIEWContractor"
                ShowReflection("P=TELRENOR.PUB.AMS2000", GetHPProgramTitle("TELRENOR"), "INQUIRE", True, LSet(UCGridMain1.GridEXMain.GetValue("Contractor ID"), 6))

        End Select
    End Sub

    ''' <summary>
    ''' PT actions use a path in the ALLOC group instead of PUB, and each sends a distinct
    ''' UPDATE-prefixed verb to B0000.
    ''' </summary>
    Private Sub PTContextMenus(ByVal cmd As String)
        Select Case cmd
            Case "CommandPTbycustlog"
                ' The customer-log and bill-to-log actions differ only in verb; both are keyed by
                ' the 12-character Order ID.
                ShowReflection("P=B0000.ALLOC.AMS2000", GetHPProgramTitle("B0000"), "UPDATECL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))
            Case "CommandPTbyBilltoLog"
                ShowReflection("P=B0000.ALLOC.AMS2000", GetHPProgramTitle("B0000"), "UPDATEBL", True, LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12))
            Case "CommandPTForceCutNo"
                ' CUT-NO is padded to 12 here, wider than the 5 used for Cut Number in the cut
                ' handlers.
                ShowReflection("P=B0000.ALLOC.AMS2000", GetHPProgramTitle("B0000"), "UPDATECN", True, LSet(UCGridMain1.GridEXMain.GetValue("CUT-NO"), 12))
            Case "CommandPTForceStyle"
                ' Product 8 and Color/Model 8 make a 16-character key.
                ShowReflection("P=B0000.ALLOC.AMS2000", GetHPProgramTitle("B0000"), "UPDATEFS", True, LSet(UCGridMain1.GridEXMain.GetValue("Product"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color/Model"), 8))
        End Select
    End Sub
#End Region
End Class
