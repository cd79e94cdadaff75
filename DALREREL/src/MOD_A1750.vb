' Sets up the UPC number grid and exports its rows as a twelve-column CSV file. The grid view
' routine either applies the default column setup and saves it as a layout file, or loads the view
' last recorded in settings. The export routine asks for a file name and writes the header. It
' then writes one line per grid record, choosing rows by the FromWhat value and the description
' column by an option check. Each line's selection code and description pair comes from
' GetSelectionCodeAndDescription, which queries options and a literal table for every row.
Imports SyleVio
Module MOD_A1750

    ''' <summary>
    ''' Chooses which rows the export writes: only the selected rows, only rows whose STATUS is N,
    ''' or every row.
    ''' </summary>
    Enum FromWhat
        SelectionOnly
        NewUPC
        AllUPC

    End Enum

    ''' <summary>
    ''' The trailing space keeps anything a caller appends separate from the procedure name.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetEDI_UPC_Numbers "
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Return "GetEDI_UPC_Numbers"
        End Get
    End Property

    ''' <summary>
    ''' Editing is turned on before either branch runs, then the layout is chosen from the
    ''' A1750LastView setting.
    ''' </summary>
    Sub A1750_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        Dim LastView As String
' A failed load jumps back here and re-reads the setting, so the loop ends only when a load
' succeeds or the setting reads blank or Default.
Retry:
        LastView = My.Settings.A1750LastView.Trim
        If LastView = "" Or LastView = "Default" Then
            LANRERO.Designer.JanusGrid.RedGrid(GridMain)
            ' Combo filter editors let the user pick filter values for these columns from a list.
            GridMain.RootTable.Columns("Product ID").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("SIZE BUCKET").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("NRF Size Code").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("NRF Color Code").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
            ' The default view is also saved to My Documents\DALREREL\ under the grid's Tag name, so
            ' GridMain.Tag must be set.
            SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            ' The module key A1750 together with the setting value identifies which saved view to
            ' load.
            If (Not LoadGridLayout("A1750", LastView, GridMain)) Then GoTo Retry
        End If
    End Sub
    ''' <summary>
    ''' Cancelling the dialog returns before any file is deleted or opened.
    ''' </summary>
    Sub GenerateInovisCSVfile(ByVal Condition As FromWhat, ByVal UPCGrid As Janus.Windows.GridEX.GridEX)
        Const CSVheader As String = "ACTION,ITEM_NUMBER,ITEM_NUMBER_TYPE,SELCODE,HIERARCHY.NODE_DESCRIPTION,PRODUCT,HIERARCHY.PRODUCT_DESCRIPTION,ITEM.DESCRIPTION,ITEM.NRF_COLOR_CODE,ITEM.COLOR_DESCRIPTION,ITEM.NRF_SIZE_CODE,ITEM.SIZE_DESCRIPTION"
        Dim SaveFiledialog As New SaveFileDialog
        SaveFiledialog.Title = "Inovis CSV File Name and Location"
        SaveFiledialog.AddExtension = True
        SaveFiledialog.Filter = "Comma Delimited File|*.csv"
        SaveFiledialog.DefaultExt = ".csv"
        If (SaveFiledialog.ShowDialog <> DialogResult.OK) Then Exit Sub
        ' The old file must be deleted first because it is then opened for Append, which would
        ' otherwise add to its old contents.
        If System.IO.File.Exists(SaveFiledialog.FileName) Then Kill(SaveFiledialog.FileName)
        ' File number 1 is used by every PrintLine below and is closed in the Finally block.
        FileOpen(1, SaveFiledialog.FileName, OpenMode.Append, OpenAccess.Default, OpenShare.Default)
        PrintLine(1, CSVheader)
        Dim ProgressbarFrom As New frmProgressBar
        ProgressbarFrom.Progress = 0
        ' The maximum is the full row count in every mode, but the loops set Progress to the
        ' zero-based index, so it tops out at RowCount minus one. The selection loop never updates
        ' it.
        ProgressbarFrom.ProgressMax = UPCGrid.RowCount
        ProgressbarFrom.Title = "Saving UPC Records to " & SaveFiledialog.FileName
        ProgressbarFrom.Show()
        Try
        Dim SQLconnection As New SQL
        ' The two option branches differ only in the description source: False writes LONG-DESCR
        ' and True writes ITEM-DESCR, each into both description fields.
        Select Case SQLconnection.CheckForAMS2Option(2217)
            Case False
                Select Case Condition
                    Case FromWhat.AllUPC
                        For ghCount = 0 To UPCGrid.RowCount - 1
                            ProgressbarFrom.Progress = ghCount
                            ' Moving the current row makes the following GetValue calls read this
                            ' row's cells.
                            UPCGrid.Row = ghCount
                            ' The fields line up with the header's twelve columns, and the helper
                            ' supplies two of them. LSet pads or truncates to a fixed width, so a
                            ' product ID "AB12" becomes "AB12" plus four spaces, and a description
                            ' longer than 20 characters is cut to 20.
                            PrintLine(1, "isrt," & UPCGrid.GetValue("UPC-NUMBER") & "," & "UP," & GetSelectionCodeAndDescription(UPCGrid.GetRow(ghCount)) & "," & LSet(UPCGrid.GetValue("Product ID"), 8) & "," & LSet(UPCGrid.GetValue("LONG-DESCR"), 20) & "," & LSet(UPCGrid.GetValue("LONG-DESCR"), 20) & "," & UPCGrid.GetValue("NRF Color Code") & "," & LSet(UPCGrid.GetValue("Color Description"), 10) & "," & UPCGrid.GetValue("NRF Size Code") & "," & UPCGrid.GetValue("Size Description"))
                        Next
                    Case FromWhat.NewUPC
                        For ghCount = 0 To UPCGrid.RowCount - 1
                            ProgressbarFrom.Progress = ghCount
                            UPCGrid.Row = ghCount
                            ' Only rows whose trimmed STATUS equals N are written, but skipped
                            ' rows still advance the progress bar.
                            If Trim(UPCGrid.GetValue("STATUS")) = "N" Then
                                PrintLine(1, "isrt," & UPCGrid.GetValue("UPC-NUMBER") & "," & "UP," & GetSelectionCodeAndDescription(UPCGrid.GetRow(ghCount)) & "," & LSet(UPCGrid.GetValue("Product ID"), 8) & "," & LSet(UPCGrid.GetValue("LONG-DESCR"), 20) & "," & LSet(UPCGrid.GetValue("LONG-DESCR"), 20) & "," & UPCGrid.GetValue("NRF Color Code") & "," & LSet(UPCGrid.GetValue("Color Description"), 10) & "," & UPCGrid.GetValue("NRF Size Code") & "," & UPCGrid.GetValue("Size Description"))
                            End If
                        Next
                    Case FromWhat.SelectionOnly
                        ' Selected rows are read straight from their cells, so the grid's current
                        ' row is not moved.
                        For Each ghSelItem As Janus.Windows.GridEX.GridEXSelectedItem In UPCGrid.SelectedItems
                            Dim row As Janus.Windows.GridEX.GridEXRow = ghSelItem.GetRow
                            PrintLine(1, "isrt," & row.Cells("UPC-NUMBER").Value & "," & "UP," & GetSelectionCodeAndDescription(row) & "," & LSet(row.Cells("Product ID").Value, 8) & "," & LSet(row.Cells("LONG-DESCR").Value, 20) & "," & LSet(row.Cells("LONG-DESCR").Value, 20) & "," & row.Cells("NRF Color Code").Value & "," & LSet(row.Cells("Color Description").Value, 10) & "," & row.Cells("NRF Size Code").Value & "," & row.Cells("Size Description").Value)
                        Next
                End Select
            Case True
                Select Case Condition
                    Case FromWhat.AllUPC
                        For ghCount = 0 To UPCGrid.RowCount - 1
                            ProgressbarFrom.Progress = ghCount
                            UPCGrid.Row = ghCount
                            ' Same line layout as the False branch, with ITEM-DESCR filling both
                            ' description fields.
                            PrintLine(1, "isrt," & UPCGrid.GetValue("UPC-NUMBER") & "," & "UP," & GetSelectionCodeAndDescription(UPCGrid.GetRow(ghCount)) & "," & LSet(UPCGrid.GetValue("Product ID"), 8) & "," & LSet(UPCGrid.GetValue("ITEM-DESCR"), 20) & "," & LSet(UPCGrid.GetValue("ITEM-DESCR"), 20) & "," & UPCGrid.GetValue("NRF Color Code") & "," & LSet(UPCGrid.GetValue("Color Description"), 10) & "," & UPCGrid.GetValue("NRF Size Code") & "," & UPCGrid.GetValue("Size Description"))
                        Next
                    Case FromWhat.NewUPC
                        For ghCount = 0 To UPCGrid.RowCount - 1
                            ProgressbarFrom.Progress = ghCount
                            UPCGrid.Row = ghCount
                            If Trim(UPCGrid.GetValue("STATUS")) = "N" Then
                                PrintLine(1, "isrt," & UPCGrid.GetValue("UPC-NUMBER") & "," & "UP," & GetSelectionCodeAndDescription(UPCGrid.GetRow(ghCount)) & "," & LSet(UPCGrid.GetValue("Product ID"), 8) & "," & LSet(UPCGrid.GetValue("ITEM-DESCR"), 20) & "," & LSet(UPCGrid.GetValue("ITEM-DESCR"), 20) & "," & UPCGrid.GetValue("NRF Color Code") & "," & LSet(UPCGrid.GetValue("Color Description"), 10) & "," & UPCGrid.GetValue("NRF Size Code") & "," & UPCGrid.GetValue("Size Description"))
                            End If
                        Next

                    Case FromWhat.SelectionOnly
                        For Each ghSelItem As Janus.Windows.GridEX.GridEXSelectedItem In UPCGrid.SelectedItems
                            Dim row As Janus.Windows.GridEX.GridEXRow = ghSelItem.GetRow
                            PrintLine(1, "isrt," & row.Cells("UPC-NUMBER").Value & "," & "UP," & GetSelectionCodeAndDescription(row) & "," & LSet(row.Cells("Product ID").Value, 8) & "," & LSet(row.Cells("ITEM-DESCR").Value, 20) & "," & LSet(row.Cells("ITEM-DESCR").Value, 20) & "," & row.Cells("NRF Color Code").Value & "," & LSet(row.Cells("Color Description").Value, 10) & "," & row.Cells("NRF Size Code").Value & "," & row.Cells("Size Description").Value)
                        Next
                End Select
        End Select
        Finally
            ' This runs even when a row throws, so the progress form closes and the file is
            ' released. Lines already written stay in the file.
            ProgressbarFrom.Close()
            FileClose(1)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the SELCODE and node description fields joined as "code,description". HOUSE is the
    ''' default source, and each later option check that returns True replaces it, so the last true
    ''' check wins. For example, with 1897 and 1900 both true, CATEGORY is used. The code is the
    ''' cell value as an integer in at least three digits, so 7 gives "007" and 123 stays "123". The
    ''' description is the literal looked up under EDSC plus the trimmed cell text, for example
    ''' EDSC7. A non-numeric cell makes CInt throw.
    ''' </summary>
    Private Function GetSelectionCodeAndDescription(ByVal UPCGrid As Janus.Windows.GridEX.GridEXRow) As String
        ' A new SQL object and up to six option checks are made for every exported row.
        Dim SQLconnection As New SQL
        Dim SelectionCode As String = Format(CInt(UPCGrid.Cells("HOUSE").Value), "00#")
        Dim SelectionCodeDescription As String = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("HOUSE").Value).Trim)
        If SQLconnection.CheckForAMS2Option(1896) = True Then
            SelectionCode = Format(CInt(UPCGrid.Cells("LEAD-TIME").Value), "00#")
            SelectionCodeDescription = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("LEAD-TIME").Value).Trim)
        End If
        If SQLconnection.CheckForAMS2Option(1897) = True Then
            SelectionCode = Format(CInt(UPCGrid.Cells("PROJ-SCALE").Value), "00#")
            SelectionCodeDescription = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("PROJ-SCALE").Value).Trim)
        End If
        If SQLconnection.CheckForAMS2Option(1898) = True Then
            SelectionCode = Format(CInt(UPCGrid.Cells("COOR-GRP").Value), "00#")
            SelectionCodeDescription = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("COOR-GRP").Value).Trim)
        End If
        If SQLconnection.CheckForAMS2Option(1899) = True Then
            SelectionCode = Format(CInt(UPCGrid.Cells("GROUP").Value), "00#")
            SelectionCodeDescription = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("GROUP").Value).Trim)
        End If
        If SQLconnection.CheckForAMS2Option(1900) = True Then
            SelectionCode = Format(CInt(UPCGrid.Cells("CATEGORY").Value), "00#")
            SelectionCodeDescription = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("CATEGORY").Value).Trim)
        End If
        ' DIVISION is checked last, so when its option is on it overrides every other source.
        If SQLconnection.CheckForAMS2Option(1901) = True Then
            SelectionCode = Format(CInt(UPCGrid.Cells("DIVISION").Value), "00#")
            SelectionCodeDescription = SQLconnection.GetAMS2_TABLE_LITERAL("EDSC" & CStr(UPCGrid.Cells("DIVISION").Value).Trim)
        End If
        Return SelectionCode & "," & SelectionCodeDescription
    End Function
End Module
