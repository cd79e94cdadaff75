' Builds the key string that identifies the current row of the main grid for update and delete
' operations, choosing the key layout from the program name passed in. It reads cells through
' UCGridMain1.GridEXMain.GetValue on the current row, so the grid must already show that program's
' columns and have a row selected before the call. Composite keys are concatenated fixed-width
' fields made with LSet, while most single-field keys are trimmed cell values, so the shape of the
' result depends entirely on which Case branch the program name selects.
Imports Microsoft.Win32.Registry


Imports SyleVio.clsSQLcontrol
Imports DALREREL.basConstants


Partial Public Class frmMainNet

#Region "UPDATE_DELETE"

    ''' <summary>
    ''' Returns the row key for Program as a string; the caller gets a trimmed single value, a
    ''' padded composite record, or a single space when the program is not listed.
    ''' </summary>
    Private Function GetReflection_UPDATE_DELETE_GridValue(ByVal Program As String) As String
        'Return program keys values for DELETE/UPDATE opperation
        Dim strsub As String
        ' Program must equal one of the Case strings in full, including any suffix such as
        ' ";PARM=3", or it falls through to Case Else.
        Select Case Program

            ' LSet left-justifies each value to an exact width, padding with spaces or truncating,
            ' so fields line up by position: Product ID "AB12" and Color "RED" give "AB12    RED
            ' ", 12 characters, and a 10-character Product ID keeps only its first 8.
            Case "A1100.PUB.AMS2000"
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)

            ' Numeric arguments to GetValue pick a column by index rather than by caption, so the
            ' key follows column order and changes if the grid's columns are rearranged.
            Case "A1110.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A1120.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A1170.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A1400.PUB.AMS2000"
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Product ID"), 8) & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)

            Case "A1700.EDI.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A1900.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A2000.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue("Order ID"))

            Case "A2100.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue("Order ID"))

            Case "A2150.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A2300.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A2302.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A3070.PUB.AMS2000"
                ' Key is 5 + 8 + 4 = 17 characters: Cut Number, then Style, then Color, each
                ' padded or cut to its width.
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) _
                        & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) _
                        & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)

            Case "A3100.PUB.AMS2000"
                ' Index 0 reads the first column, unlike the many branches that take index 1.
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "A3700.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "A3072.PUB.AMS2000"
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) _
                        & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) _
                        & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)

            ' Longest layout: Cut Number 5, Style 8, Color 4, Total Cut 6, then CU1 through CU12
            ' at 4 each, for 5 + 8 + 4 + 6 + 48 = 71 characters, so every column in the row is
            ' part of the key.
            Case "A3200.PUB.AMS2000"
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Total Cut"), 6) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU1"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU2"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU3"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU4"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU5"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU6"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU7"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU8"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU9"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU10"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU11"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("CU12"), 4)

            Case "A3510.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A4150.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "A5001.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A5220.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "A5230.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A5390.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A5410.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A5600.PUB.AMS2000"
                ' Same three fields as A3070 but in the order Style, Color, Cut Number, so the
                ' 17-character strings of the two layouts are not interchangeable.
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Cut Number"), 5)

            Case "A6000.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A6130.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A6150.PUB.AMS2000"
                ' Material ID padded to 8 plus Color padded to 4, 12 characters, the same widths
                ' as the Product ID and Color key above.
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) _
                        & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)

            Case "A6170.PUB.AMS2000"
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) _
                        & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4)

            Case "A6240.PUB.AMS2000"
                ' First column by index padded to 12, then Style 8, Color 4 and Completion Date 8,
                ' giving 32 characters; the date is taken as whatever text the cell converts to.
                strSub = _
                    LSet(UCGridMain1.GridEXMain.GetValue(0), 12) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Style"), 8) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) _
                    & LSet(UCGridMain1.GridEXMain.GetValue("Completion Date"), 8)

            Case "A6500.PUB.AMS2000"
                ' Purchase Order is returned as the raw cell value, neither trimmed nor padded, so
                ' its length is whatever the cell holds.
                strSub = UCGridMain1.GridEXMain.GetValue("Purchase Order")

            Case "A6510.PUB.AMS2000"
                ' Purchase Order is left at its natural length and followed by two literal spaces,
                ' then Supplier ID 6, Material ID 8, Color 4 and Open To Recv 8, so only the
                ' trailing 26 characters have fixed positions.
                strSub = UCGridMain1.GridEXMain.GetValue("Purchase Order") + "  " _
                            + LSet(UCGridMain1.GridEXMain.GetValue("Supplier ID"), 6) _
                            + LSet(UCGridMain1.GridEXMain.GetValue("Material ID"), 8) _
                            + LSet(UCGridMain1.GridEXMain.GetValue("Color"), 4) _
                            + LSet(UCGridMain1.GridEXMain.GetValue("Open To Recv"), 8)

            Case "A6570.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A6580.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "TELRENOR.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "A7100.PUB.AMS2000"
                ' Contact ID is padded to 6 without trimming, so leading spaces in the cell stay
                ' part of the key.
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Contact ID"), 6)

            Case "A8040.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "A8110.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A8300.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A8320.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A8321.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A8322.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A8400.PUB.AMS2000"
                ' Order ID padded to 12, four literal spaces, then Picking Ticket padded to 6, 22
                ' characters in all.
                strSub = LSet(UCGridMain1.GridEXMain.GetValue("Order ID"), 12) _
                         & "    " & LSet(UCGridMain1.GridEXMain.GetValue("Picking Ticket"), 6)

            Case "A8430.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A8900.PUB.AMS2000"
                ' Column is found by its caption "RTN-AUTHORIZE-NO" and trimmed.
                strSub = Trim(UCGridMain1.GridEXMain.GetValue("RTN-AUTHORIZE-NO"))

            Case "A9830.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "A9850.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            ' The AINQ program is split by its ";PARM=n" suffix, and each variant gets its own
            ' branch even where the key is the same.
            Case "AINQ.PUB.AMS2000;PARM=1"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "AINQ.PUB.AMS2000;PARM=2"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "AINQ.PUB.AMS2000;PARM=3"
                ' Only this AINQ variant reads Order ID by caption and returns it untrimmed.
                strSub = UCGridMain1.GridEXMain.GetValue("Order ID")

            Case "AINQ.PUB.AMS2000;PARM=4"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "AINQ.PUB.AMS2000;PARM=5"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "AINQ.PUB.AMS2000;PARM=6"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "AINQ.PUB.AMS2000;PARM=7"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "MCP.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(0))

            Case "B0000.ALLOC.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3080.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3200.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3380.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3480.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3485.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "TMA3485.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "AG3485.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3580.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "I3680.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "JEINV.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "UTL1200.EDI.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "UTL832.EDI.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            ' These four branches assign nothing, so strsub keeps its default of Nothing and the
            ' function returns Nothing, not the single space of Case Else.
            Case "LJPRNT.PUB.AMS2000"

            Case "PARM868.PUB.AMS2000"

            Case "PARM866.PUB.AMS2000"

            Case "EASYTIME.PUB.SYS"

            Case "TXC200.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SMC112.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SMC114.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SMC101.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SMC120.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SPC103.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SMC600.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "PKC200.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "PKC201.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "PKC203.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "SPC204.PROG.ADCS"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "MPC351.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "MPCM52.PUB.AMS2000"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case "ARC000.AR2.AMS2"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))
            ' Short names such as "AP", "GL" and "PR" are matched the same way as full program
            ' names and take the second column, trimmed.
            Case "AP"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))
            Case "GL"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))
            Case "PR"
                strSub = Trim(UCGridMain1.GridEXMain.GetValue(1))

            Case Else

                ' Unlisted programs get a single space, so callers can tell them from the branches
                ' that return Nothing.
                strSub = " "

        End Select

        ' The result depends only on the Case branch taken; no branch checks whether the cell
        ' values are empty before building the key.
        Return strSub

    End Function

#End Region

End Class
