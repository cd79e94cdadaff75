' Shows a pick list in a GridEX grid, or a calendar, inside a user control, and hands the picked
' value back either as text keyed into a host screen through the MoveReflectionCursor event or as
' a GridDoubleClick event. A caller sets WhatToList to a pipe-separated view name, row, column and
' field length, sets ProgramName, and then calls LoadPanelInfo. LoadPanelInfo fills the grid from
' a fixed in-memory list or from a stored procedure run through RBSSQL, or switches to the
' calendar for DATE. A grid double-click runs ReturnValues, which picks the columns, widths and
' padding by the pair of program name and view name and passes the text to SendToReflection.
' SendToReflection either prefixes a cursor-addressing sequence built by MoveCursor from the
' stored row and column, or sends the text unchanged. For TABLE views a command bar opens
' FormTable to add, edit or delete entries, and the grid reloads when that form reports an update.
Imports ZenvoMex.Profiler


Public Class UserControlInfoGrid
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Replaced by a new DataSet on each LoadPanelInfo call, then either filled by hand for the
    ''' fixed lists or swapped for the set returned by RBSSQL.dbget; only its first table is bound
    ''' to the grid.
    ''' </summary>
    Private tmpdts As New DataSet 'dataset to hold the info grid
    Private i As Integer

    ''' <summary>
    ''' Raw text last accepted by WhatToList; LoadPanelInfo also copies it into Me.Tag.
    ''' </summary>
    Private WhatList As String ' remoted variable and set by client to tell what to list.
    Private PROFILE As New ZenvoMex.Profiler
    ''' <summary>
    ''' Query helper that LoadPanelInfo configures field by field before dbget is called.
    ''' </summary>
    Private RBSSQL As New SyleVio.SQL
    ''' <summary>
    ''' Matched after Trim against literal program names in ReturnValues and in the calendar
    ''' handlers; it must be set before those run, because Trim is called on it directly.
    ''' </summary>
    Private PRGNAME As String


    ''' <summary>
    ''' Pieces of WhatToList split on "|"; What(0) holds the same text as WhichView.
    ''' </summary>
    Private What() As String 'unpacks remoted variable for individual values
    Private WhichView As String
    ''' <summary>
    ''' Row and Column are 1-based screen positions used by MoveCursor; FieldLength caps how many
    ''' characters SendToReflection passes in cursor mode.
    ''' </summary>
    Private Row As Int32
    Private Column As Int32
    Private FieldLength As Int32

    'make a property and pass these attributes that will make it easy to find the program that needs it
    '0ECALL ;Hsp;Tblhot;Str83;Int84;dec2590=TblV=130;Buf1=abc.c000;Dep=A1400.NET,not so sure it will make things easier!! just make the VB methods local
    <System.ComponentModel.Description(" Reflection sends VB command with a hotspot SESSION.RaiseControlEvent 2,'TABLE 34|7|45' the buffer is defined as which list and then coordinates in column and row")> _
    <System.ComponentModel.DefaultValue(" ")> _
    <System.ComponentModel.Category("Buffer")> _
    Public Property WhatToList() As String
        Get
            Return WhatList
        End Get
        Set(ByVal Value As String)
            ' Comparing with a single space is a string comparison, so Nothing, an empty string or
            ' a lone space is ignored, and the previous view, row, column and length stay in
            ' force. The value needs four pipe-separated parts, and the last three must convert to
            ' integers, or this setter throws. Example: "TABLE 34|7|45|4" gives WhichView "TABLE
            ' 34", Row 7, Column 45 and FieldLength 4.
            If Value > " " Then
                WhatList = Value
                What = Value.Split("|")
                WhichView = What(0)
                Row = What(1)
                Column = What(2)
                FieldLength = What(3)
            End If
        End Set
    End Property
    'Add to have program send what Name is of program so we can set up for that program based on name
    <System.ComponentModel.Description("Send the program name so that it can indicate what is sent back to reflection screen.")> _
    <System.ComponentModel.DefaultValue(" ")> _
    <System.ComponentModel.Category("Buffer")> _
    Public Property ProgramName() As String
        Get
            Return PRGNAME
        End Get
        Set(ByVal Value As String)
            ' Uses the same filter as WhatToList, so an empty or blank value leaves the earlier
            ' program name in place.
            If Value > " " Then
                PRGNAME = Value
            End If
        End Set
    End Property
    Public Enum AvailableViews
        GetBILLTO
        GetBulkCustLog
        GetCostSheets
        GetCustLog
        GetCustomerList
        GetCustomerNames
        GetCORPCustomers
        GetFabricList
        GetFabricLots
        GetFabricPOs
        GetMarker
        GetMarkerIns
        GetOrders
        GetPAYFROM
        GetSALESREP
        GetSHIPTO
        GetSIZES
        GetStatuses
        GetStyleClr
        GetVendorList
        GetWIP
    End Enum


    ''' <summary>
    ''' Carries the view name and the text to key into the host screen; in cursor mode the text
    ''' begins with the escape sequence built by MoveCursor.
    ''' </summary>
    Public Event MoveReflectionCursor(ByVal WhatView As String, ByVal WhereToMove As String)
    Public Event DockInfo()
    Public Event UnDockInfo()
    ''' <summary>
    ''' Raised for .NET callers instead of keying text; the handler receives the fixed-width string
    ''' built in ReturnValues.
    ''' </summary>
    Public Event GridDoubleClick(ByVal Gridvalues As String)

    Private Sub GridEXInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXInfo.DoubleClick
        ReturnValues()
    End Sub

    ''' <summary>
    ''' Builds the return string from the current grid row. The outer match is on program name
    ''' first, so the TXC200 program gets its value whatever the view. Otherwise What(0) chooses a
    ''' case and the program name inside it chooses the format. LSet pads with spaces or cuts to a
    ''' fixed width: LSet("AB", 4) gives "AB  ", and a ten-character style code at width 8 loses its
    ''' last two characters. Cases ending in Exit Sub stop here; the others fall through to the
    ''' prefix block at the end.
    ''' </summary>
    Public Sub ReturnValues()
        'Rather than keep redefining return values here, just send grid values to calling program
        'calling program then needs to have method in it to determine how to process that passed grid value.  
        'or this method needs to examine both calling program and table request at the same time and have a case statement for that pair
        ' in order words adding calling programs does not mean adding to this control
        Select Case PRGNAME.Trim
            'make sure to trim off the prog=
            'do email restrictions also now.
            Case "P=TXC200.PROG.ADCS"
                'this ask for po numbers
                SendToReflection(GridEXInfo.GetValue(2) + CurrentCatalog.Substring(2, 2))
            Case Else
                ' A case with Exit Sub after its inner Select returns even when no program
                ' matched. GetMarker, GetMarkerIns, ACCOUNT TYPES and STATUS return only from
                ' their matched branches, so any other program continues to the prefix block
                ' below.
                Select Case What(0)
                    Case "GetLaborCodes"
                        Select Case PRGNAME.Trim
                            Case "P=A1400.PUB.AMS2000"
                                ' True selects character mode: the text goes to
                                ' MoveReflectionCursor as it is, with no cursor addressing and no
                                ' FieldLength cut.
                                SendToReflection(LSet(GridEXInfo.GetValue("LaborCode"), 2), True)
                            Case "A1400.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                        End Select
                        Exit Sub
                    Case "GetWashingCodes"
                        Select Case PRGNAME.Trim
                            Case "P=A1400.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 2), True)
                            Case "A1400.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                        End Select
                        Exit Sub
                    Case "GetSendoutCodes"
                        Select Case PRGNAME.Trim
                            Case "P=A1400.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 2), True)
                            Case "A1400.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                        End Select
                        Exit Sub
                    Case "GetCostSheets"
                        Select Case PRGNAME.Trim
                            Case "A1400.NET"
                                ' Product ID padded to 8 and Color padded to 4 make a 12-character
                                ' key; for example "AB12" and "RED" give "AB12    RED ".
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Product ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case "P=A1400.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("Product ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4), True)
                        End Select
                        Exit Sub
                    Case "GetCustomerList"
                        Select Case PRGNAME.Trim
                            Case "P=A7100.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("Contact ID"), 6))
                            Case "P=A2300.PUB.AMS2000"
                                'for email ID
                                SendToReflection(LSet(GridEXInfo.GetValue("Contact ID"), 6))
                            ' Matches only when ProgramName is exactly ".NET" after trimming;
                            ' every other unlisted caller falls to Case Else, which here raises
                            ' the same event.
                            Case ".NET"
                                'for email ID
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Contact ID"), 6))
                            Case Else
                                'this is when the calling program is not defined yet or does not need to have a "return value"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Contact ID"), 6))
                        End Select
                        Exit Sub

                    Case "GetCustLog"
                        Select Case PRGNAME.Trim
                            Case "P=A8400.PUB.AMS2000"
                                ' Joins the first three columns as returned, with no padding, so
                                ' the string's layout depends on the data widths.
                                SendToReflection(GridEXInfo.GetValue(0) + GridEXInfo.GetValue(1) + GridEXInfo.GetValue(2))
                            Case "AINQ3.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 12))
                        End Select
                        Exit Sub
                    Case "GetMarker"
                        Select Case PRGNAME.Trim
                            ' Returns only for this program; any other program continues to the
                            ' prefix block, which keys column 0 in cursor mode.
                            Case "P=A3700.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("MARKER-NO"), 8))
                                Exit Sub
                        End Select
                    Case "GetMarkerIns"
                        Select Case PRGNAME.Trim
                            Case "P=A3700.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("MarkerIns"), 2))
                                Exit Sub
                        End Select
                    Case "GetStyleClr"
                        Select Case PRGNAME.Trim
                            Case "P=A5220.PUB.AMS2000"
                                ' Each cursor-mode SendToReflection call re-addresses the cursor
                                ' to the same Row and Column before its text, so the style, the
                                ' carriage return and the color are three separate keyed sends.
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 8))
                                SendToReflection(Chr(13))
                                SendToReflection(LSet(GridEXInfo.GetValue(1), 4))
                            Case "P=A5390.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 8))
                                SendToReflection(Chr(13))
                                SendToReflection(LSet(GridEXInfo.GetValue(1), 4))
                            Case "P=AINQ.PUB.AMS2000;PARM=2"
                                'this is for water etc tab
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 8) & LSet(GridEXInfo.GetValue(1), 4))
                                SendToReflection(Chr(13))
                            Case "P=I3080.PUB.AMS2000"
                                'this is for bar code up dates
                                SendToReflection(LSet(GridEXInfo.GetValue("Product ID"), 8) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & Chr(13) & vbTab & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case "A1100.NET"
                                'this is for size iso codes
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Product ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case "I3080.NET"
                                'this is for gtin codes can give the values here because they get resent in order to update
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Product ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4) & LSet(GridEXInfo.GetValue("Size ID"), 2))
                            Case Else

                                ' Any other program gets style and color as one 12-character
                                ' cursor-mode string, which FieldLength may shorten.
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 8) & LSet(GridEXInfo.GetValue(1), 4))

                        End Select
                        Exit Sub
                    Case "GetFabricList"
                        Select Case PRGNAME.Trim
                            Case "P=A6240.PUB.AMS2000"
                                'orders old program to go to 4 then style class
                                SendToReflection(LSet(GridEXInfo.GetValue("Material ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4))
                                SendToReflection(Chr(13))
                            Case "P=A6130.PUB.AMS2000"
                                ' These programs take Material ID padded to 20 rather than 8, so
                                ' the color starts at position 21.
                                SendToReflection(LSet(GridEXInfo.GetValue("Material ID"), 20) & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case "P=A3070.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("Material ID"), 20) & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case "P=A1400.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("Material ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4), True)
                            Case "A6150.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Material ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case "A6500.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Material ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4))
                            Case Else
                                SendToReflection(LSet(GridEXInfo.GetValue("Material ID"), 8) & LSet(GridEXInfo.GetValue("Color"), 4))
                        End Select
                        Exit Sub
                    ' "UOM" is also a fixed list built in LoadPanelInfo; only A6150 gets a value
                    ' back, and other callers get nothing.
                    Case "UOM"
                        Select Case PRGNAME.Trim
                            Case "P=A6150.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue("Code"), 2))
                        End Select
                        Exit Sub
                    Case "GetFabricLots"
                        Select Case PRGNAME.Trim
                            Case "P=A6130.PUB.AMS2000"
                                ' A fixed-width record of columns 0, 1 and 6 at widths 20, 15 and
                                ' 10, which is 45 characters in all.
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 20) & LSet(GridEXInfo.GetValue(1), 15) & LSet(GridEXInfo.GetValue(6), 10))
                            Case "P=A3070.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 20) & LSet(GridEXInfo.GetValue(1), 15) & LSet(GridEXInfo.GetValue(6), 10))
                            Case "P=A6510.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 20) & LSet(GridEXInfo.GetValue(1), 15) & LSet(GridEXInfo.GetValue(6), 10))
                        End Select
                        Exit Sub
                    Case "GetVendorList"
                        Select Case PRGNAME.Trim
                            ' This branch has no Exit Sub, so after the vendor number is sent,
                            ' control falls through to the prefix block, which keys column 0 again
                            ' in cursor mode.
                            Case "P=TELRENOR.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 6))
                                'you need the vendor number which is the first column
                            Case "TELRENOR.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 6))
                                Exit Sub
                                'you need the vendor number which is the first column
                            Case "A6150.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 6))
                                Exit Sub
                                'you need the vendor number which is the first column
                            Case "A6500.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 6))
                                Exit Sub
                                'you need the vendor number which is the first column
                        End Select
                        'Next is a purchase
                    Case "GetFabricPOs"
                        Select Case PRGNAME.Trim
                            ' This event branch exits before the generic block below.
                            Case "A6500.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(1), 6))
                                Exit Sub
                            Case "P=A6510.PUB.AMS2000"
                                ' OPEN TO RECV is appended as text with no padding, so its width
                                ' follows the value.
                                SendToReflection(LSet(GridEXInfo.GetValue(1), 6) + vbTab + vbTab + LSet(GridEXInfo.GetValue(2), 8) + LSet(GridEXInfo.GetValue(3), 4) + GridEXInfo.GetValue("OPEN TO RECV").ToString)
                                Exit Sub
                            ' Sends the 6-wide customer from column 0, a long run of tabs that
                            ' crosses the host form, then style (8) and color (4) from columns 2
                            ' and 3.
                            Case "P=A6500.PUB.AMS2000"
                                'first column in grid is customer
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 6) + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab + vbTab _
                                + vbTab + vbTab + vbTab + LSet(GridEXInfo.GetValue(2), 8) + LSet(GridEXInfo.GetValue(3), 4))
                                Exit Sub
                        End Select
                    Case "GetBulkCustLog"
                        Select Case PRGNAME.Trim
                            ' Column 0 and column 1 at width 6 and column 3 at width 10, separated
                            ' by tabs that step between host fields.
                            Case "P=A2000.PUB.AMS2000"
                                'need to put customer into AMS screen
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 6) + vbTab + vbTab + vbTab + vbTab + vbTab + LSet(GridEXInfo.GetValue(1), 6) + vbTab + LSet(GridEXInfo.GetValue(3), 10))
                        End Select
                        Exit Sub
                    Case "GetOrders"
                        'shipping calls orders to give multiple selection.
                        Select Case PRGNAME.Trim
                            ' Only AINQ3.NET gets an event; every other program gets column 1
                            ' keyed in cursor mode.
                            Case "AINQ3.NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue("Order ID"), 12))
                            Case Else
                                SendToReflection(GridEXInfo.GetValue(1))
                        End Select
                        Exit Sub

                    Case "GetWIP"
                        Select Case PRGNAME.Trim
                            ' Sends column 2, then a carriage return as a separate send at the
                            ' same Row and Column.
                            Case "P=A3510.PUB.AMS2000"
                                SendToReflection(GridEXInfo.GetValue(2))
                                SendToReflection(Chr(13))
                            ' Column 1 is split in two. Its first 8 characters follow the 5-wide
                            ' job, and after the tabs Mid takes characters 9 to 12. So a value
                            ' "ABCDEFGH1234" sends "ABCDEFGH" first and "1234" last.
                            Case "P=A3070.PUB.AMS2000"
                                'move job first and then with a tab move purchase order.
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 5) & LSet(GridEXInfo.GetValue(1), 8) & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab _
                                                    & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & LSet(Mid(GridEXInfo.GetValue(1), 9, 4), 4))
                            Case "P=A1170.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 5))
                            ' Column 2 is sent unpadded between two runs of Chr(9) tabs, and
                            ' column 1 ends the string at width 12.
                            Case "P=A3200.PUB.AMS2000"
                                'send the status then go to the ship track and then the last change van
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 5) + Chr(9) + Chr(9) + Chr(9) + Chr(9) + Chr(9) + GridEXInfo.GetValue(2) + Chr(9) + Chr(9) + Chr(9) + Chr(9) + Chr(9) + LSet(GridEXInfo.GetValue(1), 12))
                            Case "P=A3072.PUB.AMS2000"
                                'types the Job up in the selection screen for po's
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 5) & LSet(GridEXInfo.GetValue(1), 12) & Chr(13))
                            Case "P=B0000.ALLOC.AMS2000"
                                'types the Job up into allocation screen
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 5))
                        End Select
                        Exit Sub
                    Case "GetProductionImport"
                        Select Case PRGNAME.Trim
                            Case "P=I3080.PUB.AMS2000"
                                ' Cut, style and split fill the first 15 characters; tabs then
                                ' move to the color field, which is padded to 8.
                                SendToReflection(LSet(GridEXInfo.GetValue("Cut Number"), 5) & LSet(GridEXInfo.GetValue("Style"), 8) & LSet(GridEXInfo.GetValue("Split No"), 2) & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & LSet(GridEXInfo.GetValue("Color"), 8))
                            ' Today's month, day and year are each left-aligned in LSet fields of
                            ' 2, 2 and 4, so month 3 becomes "3 " rather than "03". Chr(10) and
                            ' tabs step between host fields, and CU1 to CU12 follow the color as
                            ' twelve 4-wide fields.
                            Case "P=I3200.PUB.AMS2000"
                                '95705060800byb
                                'this is for bar code up dates
                                SendToReflection(LSet(GridEXInfo.GetValue("Cut Number"), 5) & LSet(GridEXInfo.GetValue("TrustReceipt"), 6) & LSet(Today.Month.ToString, 2) & LSet(Today.Day.ToString, 2) & LSet(Today.Year.ToString, 4) & Chr(10) & vbTab & LSet(GridEXInfo.GetValue("Split No"), 2) & LSet(GridEXInfo.GetValue("Container"), 12) & LSet(GridEXInfo.GetValue("Vessel"), 12) & LSet(GridEXInfo.GetValue("BillOfLading"), 12) _
                                   & Chr(10) & Chr(10) & vbTab & LSet(GridEXInfo.GetValue("Style"), 8) & Chr(10) & Chr(10) & vbTab & LSet(GridEXInfo.GetValue("Total Cut"), 6) & "1" & LSet(GridEXInfo.GetValue("Color"), 4) & LSet(GridEXInfo.GetValue("CU1"), 4) & LSet(GridEXInfo.GetValue("CU2"), 4) & LSet(GridEXInfo.GetValue("CU3"), 4) & LSet(GridEXInfo.GetValue("CU4"), 4) _
                                   & LSet(GridEXInfo.GetValue("CU5"), 4) & LSet(GridEXInfo.GetValue("CU6"), 4) & LSet(GridEXInfo.GetValue("CU7"), 4) & LSet(GridEXInfo.GetValue("CU8"), 4) & LSet(GridEXInfo.GetValue("CU9"), 4) & LSet(GridEXInfo.GetValue("CU10"), 4) & LSet(GridEXInfo.GetValue("CU11"), 4) & LSet(GridEXInfo.GetValue("CU12"), 4))
                        End Select
                        Exit Sub
                    Case "GetProductionImportBOL"
                        Select Case PRGNAME.Trim
                            Case "P=I3080.PUB.AMS2000"
                                ' One record of nine fixed-width fields, 94 characters long.
                                SendToReflection(LSet(GridEXInfo.GetValue("Cartons"), 6) & LSet(GridEXInfo.GetValue("LetterOfCredit"), 10) & LSet(GridEXInfo.GetValue("Container"), 12) & LSet(GridEXInfo.GetValue("Vessel"), 12) & LSet(GridEXInfo.GetValue("EntryNo"), 12) _
                                          & LSet(GridEXInfo.GetValue("BillOfLading"), 12) & LSet(GridEXInfo.GetValue("BankCollect"), 12) & LSet(GridEXInfo.GetValue("TrustReceipt"), 12) & LSet(GridEXInfo.GetValue("Lot"), 6))
                        End Select
                        Exit Sub

                    Case "GetSIZES"
                        Select Case PRGNAME.Trim
                            Case "A1100.NET"
                                ' A1100.NET gets only the first character of column 0.
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 1))
                            Case "P=A1400.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 2), True)
                        End Select
                        Exit Sub
                    Case "ACCOUNT TYPES"
                        Select Case PRGNAME.Trim
                            ' Exits only for ".NET"; other programs continue to the prefix block.
                            Case ".NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                                Exit Sub
                        End Select
                    Case "STATUS"
                        Select Case PRGNAME.Trim
                            Case ".NET"
                                RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                                Exit Sub
                        End Select
                    Case "STYLE STATUS"
                        Select Case PRGNAME.Trim
                            Case "P=A1400.PUB.AMS2000"
                                SendToReflection(LSet(GridEXInfo.GetValue(0), 2), True)
                        End Select
                        Exit Sub

                End Select
                ' Reached by views that did not exit above, and decided by the first five
                ' characters of the view name. TABLE views are routed by the two characters after
                ' the space, so "TABLE 34" gives "34". A view name shorter than five characters
                ' throws here, and a TABLE name needs at least eight.
                Dim viewPrefix As String = What(0).Substring(0, 5).Trim
                Select Case viewPrefix
                    Case "TABLE"
                        Dim Tblnam As String = What(0).Substring(6, 2).Trim
                        Select Case Tblnam
                            Case "01"
                                Select Case PRGNAME.Trim
                                    Case "P=A2000.PUB.AMS2000"
                                        ' These programs get column 1 rather than column 0.
                                        SendToReflection(GridEXInfo.GetValue(1))
                                    Case "P=A2100.PUB.AMS2000"
                                        SendToReflection(GridEXInfo.GetValue(1))
                                    Case "P=A8400.PUB.AMS2000"
                                        SendToReflection(GridEXInfo.GetValue(1))
                                    Case "P=A7100.PUB.AMS2000"
                                        'for tables 1,2 give the AMS screen the code
                                        'for sold to anyone else gets from this datagrid by the calling screen behind the scenes
                                        SendToReflection(GridEXInfo.GetValue(0))
                                        'any call from .net can give the code values and the calling screen just takes off the first 2 extra characters
                                    Case ".NET"

                                        RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                                End Select

                            ' TELRENOR.NET gets column 1, and other ".NET" callers get column 0.
                            Case "03"
                                Select Case PRGNAME.Trim
                                    Case "TELRENOR.NET"
                                        RaiseEvent GridDoubleClick(GridEXInfo.GetValue(1))
                                    Case ".NET"
                                        RaiseEvent GridDoubleClick(GridEXInfo.GetValue(0))
                                    Case Else
                                        SendToReflection(GridEXInfo.GetValue(0))
                                End Select
                            Case "30"
                                'gives back 2 spaces before sending the info back.  so that the 1 character returned can be right justified for schedule maintenance
                                Select Case PRGNAME.Trim
                                    ' Both branches raise GridDoubleClick with column 0 unchanged,
                                    ' so host-screen programs also get the event here rather than
                                    ' keyed text.
                                    Case ".NET"
                                        RaiseEvent GridDoubleClick(GridEXInfo.GetValue(0))
                                    Case Else
                                        RaiseEvent GridDoubleClick(GridEXInfo.GetValue(0))
                                End Select
                            Case "68"
                                'if program is A1400 then sends 2 spaces before the record reflection.
                                Select Case PRGNAME.Trim
                                    Case "P=A1400.PUB.AMS2000"
                                        SendToReflection(LSet(GridEXInfo.GetValue(0), 2), True)
                                End Select
                            Case "96"
                                Select Case PRGNAME.Trim
                                    Case "A6150.NET"
                                        ' Mid takes only the second character of the code; for
                                        ' example " A" gives "A".
                                        RaiseEvent GridDoubleClick(Mid(GridEXInfo.GetValue(0), 2, 1))
                                        'internal season codes need to be 4 spaces.
                                    Case "P=A1400.PUB.AMS2000"
                                        SendToReflection(LSet(GridEXInfo.GetValue(0), 2), True)
                                    Case Else
                                        SendToReflection(Mid(GridEXInfo.GetValue(0), 2, 1))
                                End Select
                            Case "CL"
                                'A6150 needs 4 spaces
                                Select Case PRGNAME.Trim
                                    Case "A6150.NET"
                                        ' Padded to 4 for A6150.NET; other callers get the raw
                                        ' code keyed in cursor mode.
                                        RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 4))
                                    Case Else
                                        SendToReflection(GridEXInfo.GetValue(0))
                                        'any call from .net can give the code values and the calling screen just takes off the first 2 extra characters
                                End Select
                            Case "PL"
                                'purchased lines needs 2 spaces, because it returns the code.
                                Select Case PRGNAME.Trim
                                    Case "TELRENOR.NET"
                                        RaiseEvent GridDoubleClick(GridEXInfo.GetValue(0))
                                    Case Else
                                        SendToReflection(GridEXInfo.GetValue(0))
                                End Select
                            Case Else
                                Select Case PRGNAME.Trim
                                    Case "A6150.NET"
                                        RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                                    Case "P=A1400.PUB.AMS2000"
                                        'no-one uses this program and set up relies
                                        SendToReflection(GridEXInfo.GetValue(0), True)
                                    Case ".NET"
                                        RaiseEvent GridDoubleClick(LSet(GridEXInfo.GetValue(0), 2))
                                    Case Else
                                        SendToReflection(GridEXInfo.GetValue(0))
                                End Select
                        End Select
                    Case Else
                        ' For non-TABLE views, column 0 is keyed in cursor mode; the two listed
                        ' programs then also get a carriage return as a separate send.
                        SendToReflection(GridEXInfo.GetValue(0))
                        Select Case PRGNAME.Trim
                            Case "P=A1110.PUB.AMS2000"
                                SendToReflection(Chr(13))
                            Case "P=AINQ.PUB.AMS2000;PARM=5"
                                SendToReflection(Chr(13))
                        End Select
                End Select
        End Select


    End Sub
    ''' <summary>
    ''' The date is formatted as MMddyyyy, eight digits with zero-padded month and day. A1400 takes
    ''' it in character mode; every other program takes it in cursor mode at Row and Column.
    ''' </summary>
    Private Sub Calendar1_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOkDate.Click
        Select Case PRGNAME.Trim
            Case "P=A1400.PUB.AMS2000"
                SendToReflection(Format(Calendar1.CurrentDate, "MMddyyyy"), True)
            Case Else
                SendToReflection(Format(Calendar1.CurrentDate, "MMddyyyy"))
        End Select


    End Sub
    ''' <summary>
    ''' Double-clicking the calendar returns the date the same way as the OK button does.
    ''' </summary>
    Private Sub Calendar1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calendar1.DoubleClick
        Select Case PRGNAME.Trim
            Case "P=A1400.PUB.AMS2000"
                SendToReflection(Format(Calendar1.CurrentDate, "MMddyyyy"), True)
            Case Else
                SendToReflection(Format(Calendar1.CurrentDate, "MMddyyyy"))
        End Select

    End Sub
    ''' <summary>
    ''' Must run after WhatToList is set, since it reads WhichView and What(0). It resets the grid,
    ''' then fills tmpdts by one of three routes: the calendar for DATE, a hard-coded CODE/LITERAL
    ''' table for STYLE STATUS, UOM and ACCOUNT TYPES, or a stored procedure. Binding and column
    ''' changes happen only when at least one table came back. It is also the TableUpdated handler,
    ''' so a table edit reloads the same view.
    ''' </summary>
    Public Sub LoadPanelInfo()

        Me.Cursor = Cursors.WaitCursor
        UiCommandBar1.Visible = False
        Me.BringToFront()
        Me.Visible = True
        Calendar1.Visible = False
        GridEXInfo.Visible = True
        GridEXInfo.BringToFront()
        ' Drops the columns of the previous view so that RetrieveStructure rebuilds them from the
        ' new data.
        GridEXInfo.ClearStructure()
        Me.Tag = WhatList
        tmpdts = New DataSet
        ' RBSSQL is configured before the Select so that every branch has the new DataSet,
        ' connection and view name set on it.
        RBSSQL.flag = "SQL"
        RBSSQL._Dataset = tmpdts
        RBSSQL.ConnectionString = SQLConnection
        RBSSQL.SQLTable = WhichView
        Select Case WhichView
            Case "DATE"
                ' LoadPanelDate shows the calendar and restores the cursor itself, so this exit
                ' skips the grid setup below.
                LoadPanelDate()
                Exit Sub
            Case "STYLE STATUS"
                'check this a8200 does not have a unicode string!!!!!
                tmpdts.Tables.Add(WhichView)
                tmpdts.Tables(0).Columns.Add("CODE", System.Type.GetType("System.String"))
                tmpdts.Tables(0).Columns.Add("LITERAL", System.Type.GetType("System.String"))
                tmpdts.Tables(0).Rows.Add(New Object() {"I", "SOLD UP"})
                tmpdts.Tables(0).Rows.Add(New Object() {"W", "WITHDRAWN"})
                tmpdts.Tables(0).Rows.Add(New Object() {"R", "RESERVED"})
                tmpdts.Tables(0).Rows.Add(New Object() {"C", "CLOSED"})
                tmpdts.Tables(0).Rows.Add(New Object() {"F", "NO PICKING TICKETS"})
                tmpdts.Tables(0).Rows.Add(New Object() {"D", "CLEARS XREF"})
                tmpdts.Tables(0).Rows.Add(New Object() {"E", "EXCLUDE FROM EDI CATALOG"})
                RBSSQL._Dataset = tmpdts
                RBSSQL.SQLTable = WhichView
            Case "UOM"
                tmpdts.Tables.Add(WhichView)
                tmpdts.Tables(0).Columns.Add("CODE", System.Type.GetType("System.String"))
                tmpdts.Tables(0).Columns.Add("LITERAL", System.Type.GetType("System.String"))
                tmpdts.Tables(0).Rows.Add(New Object() {"YD", "YARDS"})
                tmpdts.Tables(0).Rows.Add(New Object() {"EA", "EACHES"})
                tmpdts.Tables(0).Rows.Add(New Object() {"MT", "METERS"})
                tmpdts.Tables(0).Rows.Add(New Object() {"DZ", "DOZEN"})
                tmpdts.Tables(0).Rows.Add(New Object() {"LY", "LINEAR YARD"})
                tmpdts.Tables(0).Rows.Add(New Object() {"LB", "POUND"})
                tmpdts.Tables(0).Rows.Add(New Object() {"GR", "GROSS"})
                tmpdts.Tables(0).Rows.Add(New Object() {"FT", "FEET"})
                RBSSQL._Dataset = tmpdts
                RBSSQL.SQLTable = WhichView
            Case "ACCOUNT TYPES"
                tmpdts.Tables.Add(WhichView)
                tmpdts.Tables(0).Columns.Add("CODE", System.Type.GetType("System.String"))
                tmpdts.Tables(0).Columns.Add("LITERAL", System.Type.GetType("System.String"))
                tmpdts.Tables(0).Rows.Add(New Object() {"M", "MILL"})
                tmpdts.Tables(0).Rows.Add(New Object() {"C", "CONTRACTOR"})
                tmpdts.Tables(0).Rows.Add(New Object() {"AG", "AGENT"})
                tmpdts.Tables(0).Rows.Add(New Object() {"PE", "PORT OF ENTRY"})
                tmpdts.Tables(0).Rows.Add(New Object() {"PS", "PORT OF SHIPMENT"})
                tmpdts.Tables(0).Rows.Add(New Object() {"VA", "VESSEL/AIRLINES"})
                tmpdts.Tables(0).Rows.Add(New Object() {"BY", "BUYERS"})
                RBSSQL._Dataset = tmpdts
                RBSSQL.SQLTable = WhichView
            Case Else
                'generic first, and we can take the space for calendar option.
                'once in the select statement take off the call and push into the ridbProc outside of here
                RBSSQL.SQLStatement = "EXEC [" & Replace(Trim(WhichView), "]", "]]") & "]"
                ' TABLE views call GetTABLE instead, passing the text after the first five
                ' characters, trimmed and with single quotes doubled, so "TABLE 34" runs EXEC
                ' GetTABLE '34'. Only these views show the command bar for add, edit and delete.
                ' What(0) must be at least five characters long here.
                If What(0).Substring(0, 5) = "TABLE" Then
                    RBSSQL.SQLStatement = "EXEC GetTABLE '" & Replace(Trim(WhichView.Substring(5)), "'", "''") & "'"
                    RBSSQL.SQLTable = WhichView
                    UiCommandBar1.Visible = True
                End If
                ' The DataSet returned by dbget replaces tmpdts, so the one assigned to
                ' RBSSQL._Dataset above is not the one bound below.
                tmpdts = RBSSQL.dbget(RBSSQL.SQLStatement, SQLConnection, CommandType.Text)
        End Select
        ' tmpdts now has what we want
        Dim tmpsize As Size
        ' With no tables the grid stays empty but is still shown, and the calendar and OK button
        ' are hidden.
        If tmpdts.Tables.Count > 0 Then
            GridEXInfo.SetDataBinding(tmpdts, tmpdts.Tables(0).TableName)
            GridEXInfo.RetrieveStructure()
            GridEXInfo.AutoSizeColumns()
            GridEXInfo.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 153, 204, 255)
            GridEXInfo.RootTable.HeaderFormatStyle.ForeColor = Color.MediumBlue
            GridEXInfo.RootTable.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            'below needs to go with the card format in V3,  It did not go with the card format in V1.
            GridEXInfo.CardColumnHeaderFormatStyle.BackColor = Color.AliceBlue
            ' RECORD-LOC and HOUSE are hidden only when the result set has them, so views without
            ' them are unaffected.
            If GridEXInfo.RootTable.Columns.Contains("RECORD-LOC") Then
                GridEXInfo.RootTable.Columns("RECORD-LOC").Visible = False
            End If
            If GridEXInfo.RootTable.Columns.Contains("HOUSE") Then
                GridEXInfo.RootTable.Columns("HOUSE").Visible = False
            End If
            ' These lines index columns by name without checking them. So these image views need a
            ' Picture column, and GetStyleClr and GetCostSheets also need a Sketch column. Their
            ' images are shown in 50 by 50 cells.
            If WhichView = "GetFabricList" Or WhichView = "GetStyleClr" Or WhichView = "GetCostSheets" Then
                tmpsize.Height = 50
                tmpsize.Width = 50
                GridEXInfo.RootTable.Columns("Picture").BoundImageSize = tmpsize
                GridEXInfo.RootTable.Columns("Picture").Width = 50
                'might not work on all tables.  set in the following 3 preferably in the tables from sql side.
                If WhichView <> "GetFabricList" Then
                    GridEXInfo.RootTable.Columns("Sketch").BoundImageSize = tmpsize
                    GridEXInfo.RootTable.Columns("Sketch").Width = 50
                End If
            End If
            ' GetProductionImport results must contain CUT_STYLE_CLR and Picture, which are hidden
            ' here.
            If WhichView = "GetProductionImport" Then
                'saves space on the issue tracker screen
                GridEXInfo.RootTable.Columns("CUT_STYLE_CLR").Visible = False
                GridEXInfo.RootTable.Columns("Picture").Visible = False
            End If
            ' Name is shown in bold, and Phone uses the mask (###)-###-####, so a numeric
            ' 5551234567 displays as (555)-123-4567.
            If What(0) = "GetCustomerList" Then
                GridEXInfo.RootTable.Columns("Name").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridEXInfo.RootTable.Columns("Phone").FormatString = "(###)-###-####"
            End If
            If What(0) = "GetFabricList" Then
                ' Freezes the first two columns and turns the Color filter into a drop-down.
                GridEXInfo.FrozenColumns = 2
                GridEXInfo.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDown
            End If
            If What(0) = "GetFabricPOs" Then
                GridEXInfo.FrozenColumns = 1
            End If
        End If

        ' The calendar and OK button are hidden for every grid view; LoadPanelDate is the only
        ' place that shows them.
        GridEXInfo.Visible = True

        Calendar1.Visible = False
        BtnOkDate.Visible = False
        'change if date or selection grid is being used.
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Switches the panel to date entry, with the calendar opening on today and the OK button
    ''' visible. The chosen date is returned by the OK click and calendar double-click handlers, not
    ''' here.
    ''' </summary>
    Public Sub LoadPanelDate()
        Me.Cursor = Cursors.WaitCursor
        GridEXInfo.Visible = False
        BtnOkDate.Visible = True
        Calendar1.BringToFront()
        Calendar1.Visible = True
        Calendar1.CurrentDate = Today
        Calendar1.FirstMonth = Today
        UiCommandBar1.Visible = False
        Me.Cursor = Cursors.Default


    End Sub
    ''' <summary>
    ''' The single output path for keyed text. Boolean 0 is False and 1 is True, so the two branches
    ''' cover both values. False goes through MoveCursor with the first FieldLength characters; True
    ''' raises MoveReflectionCursor with the full text and no cursor addressing. Example: with
    ''' FieldLength 4, the text "AB12    RED " in cursor mode keys only "AB12"; a FieldLength of 0
    ''' sends only the cursor sequence.
    ''' </summary>
    Private Sub SendToReflection(ByVal WhatText As String, Optional ByVal CharacterMode As Boolean = 0)

        Dim NoCharacterMode As Boolean = 1
        If CharacterMode = 0 Then
            'the move is more complex because need coordinates and length to move to
            MoveCursor(Row, Column, Mid(WhatText, 1, FieldLength))
        ElseIf CharacterMode = NoCharacterMode Then
            'sends character that allows reflection selector to know what it is and just record reflection a character and run the process
            'keys to reflection screen NoCharacterMode is set in the application itself and should determine the lagnuage
            RaiseEvent MoveReflectionCursor(Me.WhichView, WhatText)
        End If
    End Sub

    ''' <summary>
    ''' Positions are 1-based in WhatToList but 0-based in the escape sequence, so 1 is subtracted
    ''' from each. Row 7, Column 45 and text "AB" give ESC followed by "&amp;a44c6RAB": the column
    ''' ends with c, the row ends with R, and the text follows.
    ''' </summary>
    Private Sub MoveCursor(ByVal cursorRow As Integer, ByVal col As Integer, ByVal textToWrite As String)
        Dim escChar As String = Chr(27)
        Dim sRow As String
        Dim sCol As String

        sRow = CStr(cursorRow - 1)
        sCol = CStr(col - 1)

        RaiseEvent MoveReflectionCursor(WhichView, escChar & "&a" & sCol & "c" & sRow & "R" & textToWrite)

    End Sub

    ''' <summary>
    ''' A new FormTable is created on each command click, and its TableUpdated event reloads this
    ''' panel. All three commands call ShowA8110 with the text after "TABLE " (for example "34"),
    ''' and Edit and Delete then pass column 0 of the current row as GetTableKey. Non-TABLE views do
    ''' nothing, and any exception is shown in a message box rather than rethrown.
    ''' </summary>
    Private Sub UiCommandManager1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick
        Dim FormTable As New FormTable
        AddHandler FormTable.TableUpdated, AddressOf LoadPanelInfo
        Try
            Select Case e.Command.Key
                Case "CommandNew"
                    Select Case What(0).Substring(0, 5)
                        Case "TABLE"
                            FormTable.ShowA8110(What(0).Substring(6))
                    End Select
                Case "CommandEdit"
                    Select Case What(0).Substring(0, 5)
                        Case "TABLE"
                            FormTable.ShowA8110(What(0).Substring(6))
                            FormTable.GetTableKey = GridEXInfo.GetValue(0)
                    End Select
                Case "CommandDelete"
                    If What(0).Substring(0, 5) = "TABLE" Then
                        FormTable.ShowA8110(What(0).Substring(6))
                        FormTable.GetTableKey = GridEXInfo.GetValue(0)
                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Command Clicked")
        End Try
    End Sub

    ''' <summary>
    ''' Grid styling applied once when the control loads; the control color uses the same ARGB value
    ''' as the header background set in LoadPanelInfo.
    ''' </summary>
    Private Sub UserControlInfoGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridEXInfo.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        GridEXInfo.FlatBorderColor = Color.MediumBlue
        GridEXInfo.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat

        GridEXInfo.ControlStyle.ControlColor = Color.FromArgb(255, 153, 204, 255)
        GridEXInfo.ControlStyle.ScrollBarColor = SystemColors.Desktop
        GridEXInfo.ControlStyle.ControlTextColor = Color.MediumBlue
    End Sub
End Class
