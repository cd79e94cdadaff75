''' <summary>
''' Shows the HP3000 spool files that are READY or OPEN in a grouped grid, and lets the user delete,
''' print, email or zip selected reports or turn them into PDFs. Every host action goes through the
''' active session of AxR1winCtrl1. LogIntoHP3000 connects and logs on if needed, then
''' RUN_HP3000_Program saves the LISTSPF screen output to LISTSPF.XML, which ReadListSpf parses into
''' the LISTSPF table of SPDDTS that the grid is bound to. For local conversion, GetSpoolFile
''' downloads a report, REG2PCL rewrites its carriage-control records as "&lt;id&gt;.pcl", and
''' PCL2PDF turns that into "&lt;id&gt;_&lt;name&gt;.pdf". These steps must run in that order
''' because each finds its input by a file name derived from the spool id. Most actions end by
''' logging in again and rereading the list.
''' </summary>
Public Class UCSPD
#Region "Variables and Properties"
    Private PROFILE As New ZenvoMex.Profiler
    Private WithEvents RBSODBC As New SyleVio.ODBC
    Private RBSODBCThread As System.Threading.Thread
    ''' <summary>
    ''' Holds the LISTSPF table bound to GridEXSPD. CreateSPDDTS creates it once, and each
    ''' ReadListSpf empties and refills it.
    ''' </summary>
    Private SPDDTS As New DataSet
    Private FTPReturnMessage As String

    Private VB() As String
    Private VIEWBUFF As String
    Private VFIELD As String
    Private VBCODE As String
    Private VLABEL As String
    Private ROW As Integer
    Private COL As Integer
    Private LEN As Integer
    ''' <summary>
    ''' Sent after each Transmit of a command text, to submit that command on the host.
    ''' </summary>
    Private CR As String = vbCr
#End Region

#Region "Main"

    ''' <summary>
    ''' Load returns before any host work is done. The worker's DoWork is empty, and its completion
    ''' handler, raised back on this thread, does the login and the first read.
    ''' </summary>
    Private Sub UCSPD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set visibility false to handle multple sessions
        AxR1winCtrl1.Visible = False 'Need to hide to manipulate data objects
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' A refresh is a login, which captures LISTSPF.XML again, followed by a reread; the same pair
    ''' ends most of the actions below.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Cursor = Cursors.WaitCursor
        LogIntoHP3000()
        ReadListSpf()
        Cursor = Cursors.Default

    End Sub

    Private Sub btnTrash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrash.Click

        If GridEXSPD.SelectedItems.Count = 0 Then
            MsgBox("No report was selected from the queue. Please select a report and try again.", MsgBoxStyle.Critical, "No Report Selected")
            Exit Sub
        End If

        If MsgBox("Are you sure you want to delete the reports selected?", MsgBoxStyle.YesNo, "Delete Reports") = MsgBoxResult.Yes Then
            Dim i As Integer
            Cursor = Cursors.WaitCursor
            ' Each selected report is deleted by its SPOOLID, leading character included, and the
            ' list is reread once after all deletions.
            For i = 0 To GridEXSPD.SelectedItems.Count - 1

                DeleteSpoolFile(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value)

            Next

            LogIntoHP3000()
            ReadListSpf()
            Cursor = Cursors.Default

        End If
    End Sub

    Private Sub btnPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDF.Click
        Dim i As Integer
        If GridEXSPD.SelectedItems.Count = 0 Then
            MsgBox("No report was selected from the queue. Please select a report and try again.", MsgBoxStyle.Critical, "No Report Selected")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        ' Yes converts and then deletes each report in turn, and No only converts. Both go through
        ' MCP2PCL, which opens each PDF in a viewer. Cancel leaves without refreshing the list.
        Select Case MsgBox("Do you want to delete the reports after converting to PDF?", MsgBoxStyle.YesNoCancel, "Delete Reports")

            Case MsgBoxResult.Yes

                For i = 0 To GridEXSPD.SelectedItems.Count - 1
                    MCP2PCL(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value, GridEXSPD.SelectedItems(i).GetRow().Cells("FILEDES").Value)
                    Application.DoEvents()
                    DeleteSpoolFile(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value)
                    Application.DoEvents()
                Next

            Case MsgBoxResult.No
                For i = 0 To GridEXSPD.SelectedItems.Count - 1
                    MCP2PCL(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value, GridEXSPD.SelectedItems(i).GetRow().Cells("FILEDES").Value)
                    Application.DoEvents()
                Next

            Case MsgBoxResult.Cancel
                Exit Sub
        End Select

        LogIntoHP3000()
        ReadListSpf()
        Cursor = Cursors.Default

    End Sub

    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click

        If GridEXSPD.SelectedItems.Count = 0 Then
            MsgBox("No report was selected from the queue. Please select a report and try again.", MsgBoxStyle.Critical, "No Report Selected")
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        ' send_email handles all the selected reports itself, so on Yes the deletions run only
        ' after the message has been sent or has failed.
        Select Case MsgBox("Do you want to delete the reports after emailing?", MsgBoxStyle.YesNoCancel, "Delete Reports")

            Case MsgBoxResult.Yes
                ' The reports are downloaded and sent before their host copies are deleted.
                send_email("", "Reports")
                Dim i As Integer
                For i = 0 To GridEXSPD.SelectedItems.Count - 1

                    DeleteSpoolFile(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value)
                    Application.DoEvents()

                Next

            Case MsgBoxResult.No
                send_email("", "Reports")
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select

        LogIntoHP3000()
        ReadListSpf()
        Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If GridEXSPD.SelectedItems.Count = 0 Then
            MsgBox("No report was selected from the queue. Please select a report and try again.", MsgBoxStyle.Critical, "No Report Selected")
            Exit Sub
        End If

        Dim hpp As New frmHPprinter
        Dim i As Integer
        ' Printing goes ahead only if frmHPprinter sets PrintIt. The session is logged in first,
        ' and the list is not reread afterwards.
        hpp.ShowDialog(Me)
        If hpp.PrintIt = True Then
            LogIntoHP3000()
            Cursor = Cursors.WaitCursor
            For i = 0 To GridEXSPD.SelectedItems.Count - 1
                PrintSpoolFile(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value, hpp.SelectedPrinter.Trim())
                Application.DoEvents()
            Next
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub btnZIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZIP.Click
        Dim PDFFILES() As String
        Dim FilePath As String
        Dim zip As C1.C1Zip.C1ZipFile
        If GridEXSPD.SelectedItems.Count = 0 Then
            MsgBox("No report was selected from the queue. Please select a report and try again.", MsgBoxStyle.Critical, "No Report Selected")
            Exit Sub
        Else
            Dim sfd As New SaveFileDialog()
            sfd.DefaultExt = ".zip"
            ' The zip path is asked for before any download, so cancelling here leaves both the
            ' host and the startup folder untouched.
            If sfd.ShowDialog(Me) = DialogResult.Cancel Then Exit Sub

            Cursor = Cursors.WaitCursor
            Select Case MsgBox("Do you want to delete the reports after zipping?", MsgBoxStyle.YesNoCancel, "Delete Reports")

                Case MsgBoxResult.Yes
                    Dim j As Integer
                    ' Each report is downloaded and converted locally without opening a viewer; on
                    ' Yes its host copy is deleted after its conversion.
                    For j = 0 To GridEXSPD.SelectedItems.Count - 1

                        GetSpoolFile(GridEXSPD.SelectedItems(j).GetRow().Cells("SPOOLID").Value)
                        Application.DoEvents()
                        REG2PCL(GridEXSPD.SelectedItems(j).GetRow().Cells("SPOOLID").Value, GridEXSPD.SelectedItems(j).GetRow().Cells("FILEDES").Value, False)
                        Application.DoEvents()
                        DeleteSpoolFile(GridEXSPD.SelectedItems(j).GetRow().Cells("SPOOLID").Value)

                        Application.DoEvents()
                    Next

                Case MsgBoxResult.No
                    Dim j As Integer
                    For j = 0 To GridEXSPD.SelectedItems.Count - 1

                        GetSpoolFile(GridEXSPD.SelectedItems(j).GetRow().Cells("SPOOLID").Value)
                        Application.DoEvents()
                        REG2PCL(GridEXSPD.SelectedItems(j).GetRow().Cells("SPOOLID").Value, GridEXSPD.SelectedItems(j).GetRow().Cells("FILEDES").Value, False)
                        Application.DoEvents()

                    Next


                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
            ' Every .pdf in the startup folder goes into the archive, not only the ones just made,
            ' and each file is deleted once it has been added.
            PDFFILES = System.IO.Directory.GetFiles(Application.StartupPath & "\", "*.pdf")
            zip = New C1.C1Zip.C1ZipFile
            zip.Create(sfd.FileName) ' the zip file
            For Each FilePath In PDFFILES
                zip.Entries.Add(FilePath) ' add as a file
                System.IO.File.Delete(FilePath) 'delete file

            Next

            LogIntoHP3000()
            ReadListSpf()
            Cursor = Cursors.Default

        End If
    End Sub

#End Region

#Region "Drag N Drop"

    ''' <summary>
    ''' Handles a grid row dropped on an action button, chosen by the button's Name. Only PDF and
    ''' Trash act; drops on Print, Email, Users and ZIP are accepted but do nothing.
    ''' </summary>
    Private Sub btn_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles btnEmail.DragDrop, btnPDF.DragDrop, btnPrint.DragDrop, btnTrash.DragDrop, btnUsers.DragDrop, _
    btnZIP.DragDrop
        If e.Data.GetDataPresent(GetType(DataRowView)) Then
            Dim mySelectedRow As DataRowView = CType(e.Data.GetData(GetType(DataRowView)), DataRowView)
            Dim SubItem As Integer = 0
            Select Case sender.name.ToString
                Case "btnPrint"
                Case "btnEmail"
                Case "btnPDF"
                    ' The spool file is downloaded before the optional host delete, so REG2PCL
                    ' still works from the local copy, and it opens the PDF because showit is
                    ' True.
                    GetSpoolFile(mySelectedRow("SPOOLID"))
                    If MsgBox("Do you want to delete the report after converting to PDF?", MsgBoxStyle.YesNo, "Delete Reports") = MsgBoxResult.Yes Then DeleteSpoolFile(mySelectedRow("SPOOLID"))
                    REG2PCL(mySelectedRow("SPOOLID"), mySelectedRow("FILEDES"), True)
                    LogIntoHP3000()
                    ReadListSpf()
                Case "btnTrash"
                    If MsgBox("Are you sure you want to delete the report selected?", MsgBoxStyle.YesNo, "Delete Reports") = MsgBoxResult.Yes Then
                        DeleteSpoolFile(mySelectedRow("SPOOLID"))
                        LogIntoHP3000()
                        ReadListSpf()
                    End If
                Case "btnUsers"
                Case "btnZIP"


            End Select
        End If

    End Sub

    ''' <summary>
    ''' Puts a label in the second cell of the grid's total row, next to the SPOOLID count set up in
    ''' ReadListSpf.
    ''' </summary>
    Private Sub GridEXSPD_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEXSPD.FormattingRow
        If e.Row.RowType = Janus.Windows.GridEX.RowType.TotalRow Then
            e.Row.Cells(1).Text = "Total Reports"
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag that carries the current row's bound DataRow, which the drop handlers below
    ''' test for as a DataRowView.
    ''' </summary>
    Private Sub GridEXSPD_RowDrag(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowDragEventArgs) Handles GridEXSPD.RowDrag
        sender.DoDragDrop(sender.GetRow.DataRow, DragDropEffects.Copy Or DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Allows the drop only when the dragged data is a DataRowView; otherwise the effect stays at
    ''' none and the button refuses the drop.
    ''' </summary>
    Private Sub btn_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles btnEmail.DragOver, btnPDF.DragOver, btnPrint.DragOver, btnTrash.DragOver, btnUsers.DragOver, _
    btnZIP.DragOver
        If e.Data.GetDataPresent(GetType(DataRowView)) Then
            e.Effect = DragDropEffects.Move Or DragDropEffects.Copy
        End If
    End Sub

#End Region

#Region "SPD Subs and Functions"
    ''' <summary>
    ''' Turns a spool file downloaded by GetSpoolFile into "&lt;id&gt;.pcl" in the startup folder
    ''' and hands it to PCL2PDF. Each record carries a three-digit carriage-control code at columns
    ''' 25-27, a length field at 34-37 and the print text from column 40. The loop works one record
    ''' ahead: the current record is in BADRECCODE and the next in TMPREC. It writes text plus LF/CR
    ''' pairs, form feeds or escape sequences, chosen by the code. FILENAME is the grid's SPOOLID,
    ''' and its first character is dropped for local file names.
    ''' </summary>
    Private Sub REG2PCL(ByVal FILENAME As String, ByVal SPOOLNAME As String, ByVal showit As Boolean)
        Dim p As Integer
        Dim LSTSZ As String
        Dim ECODE As String
        Dim INVOICE As Boolean
        Dim PICTIC As Boolean
        Dim POINTFIVE As Boolean
        Dim D3450 As Boolean
        Dim LINX As Integer
        Dim RECCODE, BADRECCODE As String
        Dim X, Z As Integer
        Dim UpHalf As Integer = 2
        Dim SKIP As Integer
        Dim TmpStrg As String
        Dim TST As String
        Dim TMPREC As String
        Dim MATSKIP() As Integer
        Dim PROC As Boolean
        Dim ENDOFPAGE As Boolean
        Dim LNS As Integer
        Dim F As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim RECPOS As String
        Dim DONE As Boolean
        Dim PTR As Integer
        Dim Initializer As String
        Dim SKIPIT, TOTP As Integer
        Dim DMC As Boolean
        Dim EXCEPTION As Integer = 0

        p = 0
        ReDim MATSKIP(4)
        ' Padding to eight characters lets the fixed-length prefix tests below run on short names;
        ' without it Substring(0, 6) would throw for a name such as "M37".
        SPOOLNAME = LSet(SPOOLNAME, 8)
        If SPOOLNAME.Substring(0, 6) = "PICTIC" Then PICTIC = True
        If SPOOLNAME.Substring(0, 5) = "M1450" Then D3450 = True
        If SPOOLNAME.Substring(0, 3) = "INV" Or SPOOLNAME.Substring(0, 4) = "M843" Or SPOOLNAME.Substring(0, 2) = "CR" Or SPOOLNAME.Substring(0, 5) = "M8001" Or SPOOLNAME.Substring(0, 5) = "M8000" Then INVOICE = True
        INVOICE = False


        SKIPIT = 1


        ' Default PCL setup, written after the Esc E at the top of the output. The names tested
        ' next get the second setup string instead.
        Initializer = "" & Chr(27) & "&l1o0s2a8d4h1l61f5.9016C" _
        & Chr(27) & "(s0ps0p13.2h0s4b4099T"

1520:
        If SPOOLNAME.Substring(0, 4).Trim = "M610" Or SPOOLNAME.Substring(0, 4).Trim = "M950" Or SPOOLNAME.Substring(0, 3).Trim = "M37" Or SPOOLNAME.Substring(0, 5).Trim = "M852X" Then
1530:
            Initializer = "" & Chr(27) & "&l1o0s3a8d4h1l61f5.9016C" _
            & Chr(27) & "(s0ps0p16.7h0s4b4099T"
1540:
        End If

        ' FileOpen in Append mode would add to an earlier .pcl file, so any existing one is
        ' removed first.
        If System.IO.File.Exists(Application.StartupPath & "\" & FILENAME.Substring(1).Trim() & ".pcl") Then System.IO.File.Delete(Application.StartupPath & "\" & FILENAME.Substring(1).Trim() & ".pcl")
        ' Only ReadLine is called on this parser, so each call returns one raw record. The file
        ' name is the spool id without its first character, so an id such as "#O57" gives "O57".
        F = New Microsoft.VisualBasic.FileIO.TextFieldParser(Application.StartupPath & "\" & FILENAME.Substring(1).Trim())
        F.TextFieldType = FileIO.FieldType.FixedWidth
        F.SetFieldWidths(-1) 'Splits each line into one field 
        ' File number 9 is the output for every Print below. Print adds no line ending of its own,
        ' so each record's LF and CR are written explicitly.
        FileOpen(9, Application.StartupPath & "\" & FILENAME.Substring(1).Trim() & ".pcl", OpenMode.Append)

        ' PTLAB reports get only Esc E here, so their output starts with it twice. All others get
        ' Esc E followed by the initializer chosen above.
        If SPOOLNAME.Substring(0, 5) <> "PTLAB" Then BADRECCODE = Initializer Else BADRECCODE = Chr(27) & "E"
        If BADRECCODE.Trim <> "" Then Print(9, Chr(27) & "E" & BADRECCODE)


        TOTP = 0

        ENDOFPAGE = False
        DONE = True

        POINTFIVE = True
        PROC = True

        Try
            ' The first record is read before the loop and becomes the first current record; a
            ' failed read here is ignored.
            BADRECCODE = F.ReadLine
        Catch ex As System.Exception
        End Try

        Try
            Do While Not F.EndOfData

                UpHalf = 0
                SKIP = 0
                Z = 0
                DMC = False

                ' PROC is True only on the first pass, so the record read above stays current. On
                ' every later pass, the lookahead from the previous pass becomes the current
                ' record.
                If Not PROC Then
                    BADRECCODE = TMPREC
                Else
                    PROC = False
                End If
                TMPREC = F.ReadLine 'HERE READS THE NEXT LINE

                If ENDOFPAGE Then
                    BADRECCODE = TMPREC
                End If


                p = p + 1

                ' PRINTS, OP and CL records are skipped outright. Because BADRECCODE is reassigned
                ' from TMPREC at the top of the next pass, a skip still moves on by one record.
                If BADRECCODE.Substring(0, 6).Trim() = "PRINTS" Then Continue Do

                REM HERE IS TEH PCL5 CODE
                If BADRECCODE.Substring(0, 2).Trim = "OP" Then Continue Do
                If BADRECCODE.Substring(0, 2).Trim = "CL" Then Continue Do

                REM Merge two lines to form a complete line
                If TMPREC.Substring(0, 2).Trim <> "WR" Then TMPREC = BADRECCODE + TMPREC

                ' RECCODE is columns 16-19 of the current record, and RECPOS is the same field of
                ' the lookahead. When the lookahead is not a WR record it has just been prefixed
                ' with the current record, so RECPOS equals RECCODE, and the merged text becomes
                ' the next pass's current record.
                RECCODE = BADRECCODE.Substring(16, 4)
                RECPOS = TMPREC.Substring(16, 4)
                ' TmpStrg is the current record's three-digit carriage-control code, such as
                ' "202", "200", "061" or "320", and is compared below as text.
                TmpStrg = BADRECCODE.Substring(25, 3)
                If TMPREC.Length > 27 Then REM WHERE IS THIS LINENEEDED?
                    ECODE = TMPREC.Substring(25, 3)
                End If
                REM CA 202 lineFEED counts
                REM CA 203 -1 FORMATFEED/PAGEEJECT
                For X = 1 To 3
                    ' Splits the code into MATSKIP(1) to MATSKIP(3); element 0 is never used. For
                    ' "202" this gives 2, 0 and 2.
                    MATSKIP(X) = Val(TmpStrg.Substring(X - 1, 1))
                Next X
2410:
                REM CONVERT TO DECIMAL FIRST
                If MATSKIP(1) = 2 Or MATSKIP(1) = 3 Then
2420:
                    ' For codes starting with 2 or 3, the last two digits are read as an octal
                    ' count: "202" gives 0*8+2 = 2, and "213" gives 1*8+3 = 11.
                    SKIP = MATSKIP(2) * 8 + MATSKIP(3)
2430:
                    ' LNS is set only for codes starting with 2 or 3 and otherwise keeps its value
                    ' from an earlier record. For example, "260" sets it to 0*64+6*8+0 = 48, the
                    ' value tested in the MATSKIP(1) = 0 branch.
                    LNS = (MATSKIP(3) * 8 * 8) + (MATSKIP(2) * 8) + MATSKIP(3)
2440:
                End If

                If MATSKIP(1) < 2 Or MATSKIP(1) > 3 Then SKIP = 0
                ' After the decrement, SKIP is the number of extra blank lines: "202" gives 1 and
                ' "201" gives 0. Any code not starting with 2 or 3 gives -1, which sends it to the
                ' SKIP < 0 branch.
                SKIP = SKIP - 1
                ' Odd record codes put the extra blank lines before the text, and even ones after
                ' it. Codes of 8 or more keep the UpHalf of 0 set at the top of the loop.
                Select Case Val(RECCODE)
                    Case 1, 3, 5, 7 : UpHalf = 1 'ODD

                    Case 0, 2, 4, 6 : UpHalf = 0 'EVEN

                End Select

                LINX = 0
                TST = ""

2560:
                ' Records longer than 39 characters after trimming carry text. The length field at
                ' 34-37 minus one gives LINX, so "0133" gives 132, and TST is everything from
                ' column 40.
                If BADRECCODE.Trim.Length > 39 Then
2570:
                    LSTSZ = BADRECCODE.Substring(34, 4)
2580:
                    LINX = Val(LSTSZ - 1)
2590:
                    TST = BADRECCODE.Substring(40)
                Else

                    ' On PICTIC reports the first short record is dropped once; POINTFIVE stays
                    ' False after that.
                    If POINTFIVE And PICTIC Then
                        POINTFIVE = False
                        Continue Do
                    End If
2600:
                End If

2620:
                ' On M1450 reports, when TST contains "*rB" past position 0, it is cut at the
                ' first Esc E past position 0. A match at position 0 leaves TST whole.
                If D3450 Then
2630:
                    PTR = TST.IndexOf("*rB")
2640:
                    If PTR > 0 Then
2650:
                        PTR = TST.IndexOf(Chr(27) & "E")
2660:
                        If PTR > 0 Then
2670:
                            TST = TST.Substring(0, PTR)
2680:
                        End If
2690:
                    End If
2700:
                End If

2730:
                ' A "202" record with no text, whose lookahead carries code "061", is dropped, so
                ' the blank line that "202" would add is not written just before a new page.
                If ECODE.Trim = "061" And TmpStrg.Trim = "202" Then
2750:
                    If TST.Trim = "" Then
2760:
                        Continue Do
                    End If
2780:
                End If
                '*************************************************

2810:
                ' On lines other than 132-character ones, code "200" first writes one extra LF/CR
                ' when the current and lookahead record codes are 0002 and 0003, in either order.
                ' Processing then goes on to the SKIP < 0 branch, since "200" gives SKIP -1.
                If TmpStrg.Trim = "200" And LINX <> 132 Then
2820:
                    If RECPOS.Trim = "0003" And RECCODE.Trim = "0002" Then
2830:
                        Print(9, Chr(10) & Chr(13))
2840:
                    End If
                    'I added your cariage return Chr(13) to the line feed
2860:
                    If RECPOS.Trim = "0002" And RECCODE.Trim = "0003" Then
2870:
                        Print(9, Chr(10) & Chr(13))
2880:
                    End If
                    'I added your cariage return Chr(13) to the line feed
2890:
                End If

2910:
                ' Code "061" starts a new page. DONE is True only until the first such record, so
                ' the first page gets no form feed (Chr(12)). Every later one begins with a form
                ' feed, followed by its text when there is any.
                If TmpStrg.Trim = "061" Then '************************* NEW PAGE
2920:
                    If DONE = True Then
2930:
                        DONE = False
2940:
                        If TST.Trim = "" Or LINX < 2 Then
2950:
                        Else
2960:
                            Print(9, (TST + Chr(10) & Chr(13)))
2970:
                        End If
2980:
                    Else
3000:
                        If LINX < 2 Or TST.Trim = "" Then
3010:
                            Print(9, Chr(12))
3020:
                        Else
3030:
                            Print(9, Chr(12) + TST + Chr(10) + Chr(13))
3040:
                        End If
3050:
                    End If
                Else '**************************************************************

3090:
                    ' Code "320" writes its text with no line ending, so the next record continues
                    ' on the same line.
                    If TmpStrg.Trim = "320" Then
3100:
                        Print(9, (TST))
3110:
                    Else
3140:
                        ' SKIP < 0 covers every code not starting with 2 or 3, plus zero-count
                        ' codes such as "200" and "300".
                        If SKIP < 0 Then
3150:
                            ' Codes beginning with 0 print the text and one LF/CR. When an earlier
                            ' "260" record has left LNS at 48, a second blank line is added.
                            If MATSKIP(1) = 0 Then
3160:
                                If LNS = 43 Then
3170:
                                    Print(9, TST & (Chr(27) & "&a-1R" & Chr(10) & Chr(13)))
                                    'Sometimes a file has a 2 or 3 in the first carraige control byte in a position that is incorrect.
3180:
                                    Continue Do
                                End If

3200:
                                Print(9, TST & Chr(10) & Chr(13))
3210:
                                If LNS = 48 Then
3220:
                                    Print(9, Chr(10) & Chr(13))
3230:
                                End If

3240:
                            Else '    print end of page and form feed


3290:
                                ' For zero-count codes starting with 2 or 3: a "200" record with
                                ' LINX below 1 gets Esc &a-1R after its text, a 132-long record
                                ' prints plainly, and any other gets Esc &a-1R before its text.
                                ' Each ends with LF/CR.
                                If TmpStrg.Trim = "200" And LINX < 1 Then
3300:
                                    Print(9, TST & (Chr(27) & "&a-1R" & Chr(10) & Chr(13)))
3310:
                                Else
3320:
                                    If (LINX = 132) Then
3330:
                                        Print(9, TST & Chr(10) & Chr(13))
3340:
                                    Else
                                        Print(9, Chr(27) & "&a-1R" & TST + Chr(10) & Chr(13))
3360:
                                    End If
                                    REM PRINT TEXT AND TRY WITHOUT LINE FEED AND PRINT A FEW LINES
3370:
                                End If

3380:
                            End If

3390:

                        Else REM CHECK IF NO PRINTIF SKIP COUNT = 0 AND NO TEXT

3420:
                            ' With SKIP of 0 or more and UpHalf = 1, the SKIP blank lines come
                            ' before the text; otherwise they come after. For example, code "203"
                            ' gives SKIP 2, so an odd RECCODE writes two LF/CR pairs and then the
                            ' text line.
                            If UpHalf = 1 Then
3430:

                                For SKIPLINE As Integer = 1 To SKIP

3440:
                                    Print(9, Chr(10) & Chr(13))
3450:

                                Next SKIPLINE
3460:

                                Print(9, TST & Chr(10) & Chr(13))
3470:

                            Else


3490:

                                Print(9, TST & Chr(10) & Chr(13))
3500:

                                For SKIPLINE As Integer = 1 To SKIP

3510:
                                    Print(9, Chr(10) & Chr(13))
3520:
                                Next SKIPLINE

3530:
                            End If


                        End If

                    End If

                End If

            Loop
3610:
            If Not ENDOFPAGE Then
3620:
                ENDOFPAGE = True
            End If
        Catch ex As System.Exception
            ' An error partway through the file is reported, both files are closed and the method
            ' ends. The raw download and the partial .pcl stay in place, and no PDF is made.
            MsgBox(ex.Message)
            FileClose(9)
            F.Close()
            Exit Sub
        End Try

        ' The raw download is deleted only after a full pass. The ".pcl" written here is the file
        ' that PCL2PDF reads.
        FileClose(9)
        F.Close()
        If System.IO.File.Exists(Application.StartupPath & "\" & FILENAME.Substring(1).Trim()) Then System.IO.File.Delete(Application.StartupPath & "\" & FILENAME.Substring(1).Trim())
        ' PCL2PDF receives the padded eight-character name, so its prefix test sees the same
        ' padding; Trim removes the padding from the PDF file name.
        PCL2PDF(FILENAME, SPOOLNAME, showit)
    End Sub

    ''' <summary>
    ''' Asks for a recipient and a note through frmEmail, then downloads and converts each selected
    ''' report and mails the PDFs in one message. The arguments passed in are replaced by the
    ''' dialog's EmailTo and Subject before use. Nothing is sent if the dialog is not confirmed or
    ''' the recipient is blank.
    ''' </summary>
    Public Sub send_email(ByVal EmailTo As String, ByVal myBody As String)
        Dim frmE As New frmEmail
        frmE.ShowDialog(Me)
        If frmE.EmailIt = True Then


            EmailTo = frmE.EmailTo
            myBody = frmE.Subject

            If EmailTo.Trim = "" Then Exit Sub
            Dim myMail As System.Net.Mail.MailMessage
            ' The sender is the profile's user address, and the SMTP host name comes from the
            ' profile's CompanyEmail value.
            myMail = New System.Net.Mail.MailMessage(ZenvoMex.Profiler.UserEmail, EmailTo)
            Dim smtp As New System.Net.Mail.SmtpClient(ZenvoMex.Profiler.CompanyEmail)
            myMail.IsBodyHtml = True

            myMail.Subject = "HP3000 Reports from " & ZenvoMex.Profiler.FullName & " "
            myMail.Body = "<font face=verdana color=red><h4> Note: " & myBody.Trim & " </h4><pre><font color=blue> was sent by " & ZenvoMex.Profiler.UserName.Trim & " via HP Report Queue. </pre></font>"
            ' The default credentials, as UseDefaultCredentials = True gives them (Mono does not
            ' implement that setter).
            smtp.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
            smtp.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.Network


            Dim myattach As System.Net.Mail.Attachment
            myMail.Attachments.Clear()
            Dim i As Integer
            ' For each report, the subject and body gain ":<SPOOLID>-<FILEDES>". The attachment
            ' path is the one PCL2PDF writes, "<id without first character>_<trimmed FILEDES>.pdf"
            ' in the startup folder. REG2PCL runs with showit False, so no viewer opens.
            For i = 0 To GridEXSPD.SelectedItems.Count - 1

                myMail.Subject += ":" & GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value & "-" & GridEXSPD.SelectedItems(i).GetRow().Cells("FILEDES").Value
                myMail.Body += vbLf & ":" & GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value & "-" & GridEXSPD.SelectedItems(i).GetRow().Cells("FILEDES").Value


                GetSpoolFile(GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value)
                REG2PCL((GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value), (GridEXSPD.SelectedItems(i).GetRow().Cells("FILEDES").Value), False)
                myattach = New System.Net.Mail.Attachment(Application.StartupPath & "\" & (GridEXSPD.SelectedItems(i).GetRow().Cells("SPOOLID").Value.Substring(1).Trim) & "_" & GridEXSPD.SelectedItems(i).GetRow().Cells("FILEDES").Value.ToString.Trim & ".pdf")
                myMail.Attachments.Add(myattach)
            Next

            Try


                ' A failed send is only reported in a message box; execution goes on to release
                ' the attachments.
                smtp.Send(myMail)

            Catch ex As System.Net.Mail.SmtpException
                MsgBox(ex.Message)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            ' Closes the attachments' files, so the PDFs can be made again or zipped.
            myMail.Attachments.Dispose()

            For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.pdf")
                ' FileIO.FileSystem.DeleteFile is what My.Computer.FileSystem.DeleteFile calls (Mono's
                ' My.Computer one deletes a directory instead).
                FileIO.FileSystem.DeleteFile(foundFile, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Converts "&lt;id&gt;.pcl" from the startup folder into "&lt;id&gt;_&lt;name&gt;.pdf" with
    ''' Pcl2pdfDevLib1. On success it deletes the .pcl and, if Showit is set, opens the PDF in
    ''' FrmWeb. SpoolID arrives with its leading character, which is stripped for both file names.
    ''' </summary>
    Private Sub PCL2PDF(ByVal SpoolID As String, ByVal SpoolName As String, ByVal Showit As Boolean)

        Pcl2pdfDevLib1.ResetDefaults()
        Pcl2pdfDevLib1.Compression = "SPEED"
        Pcl2pdfDevLib1.MultipleMaster = True
        Pcl2pdfDevLib1.DocInfoTitle = SpoolName
        Pcl2pdfDevLib1.Options = "-ra"
        ' M610, M372 and M373 reports are converted at legal size, and all others at letter size.
        If SpoolName.Substring(0, 4) = "M610" Or SpoolName.Substring(0, 4) = "M372" Or SpoolName.Substring(0, 4) = "M373" Then
            Pcl2pdfDevLib1.PageSize = "LEGAL"
        Else
            Pcl2pdfDevLib1.PageSize = "LETTER"
        End If


        Dim rc As Long = Pcl2pdfDevLib1.ConvertPcl2Pdf(Application.StartupPath & "\" & (SpoolID.Substring(1).Trim() & ".pcl"), Application.StartupPath & "\" & SpoolID.Substring(1).Trim & "_" & SpoolName.Trim & ".pdf")

        ' A nonzero return code counts as failure: it is shown and the .pcl is kept. A return of
        ' zero deletes the .pcl.
        If rc Then

            MsgBox("ConvertPcl2pdf returned " & Str(rc))

        Else
            System.IO.File.Delete(Application.StartupPath & "\" & SpoolID.Substring(1).Trim() & ".pcl")
            If Showit = True Then
                Dim myPDFView As New FrmWeb
                myPDFView.LoadPDF(SpoolID, SpoolName)

            End If
        End If

    End Sub

    Private Sub DeletePDF(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

    End Sub

    ''' <summary>
    ''' Makes sure the terminal session is connected and logged on, then refreshes the host captures
    ''' through RUN_HP3000_Program. The session is taken late-bound from AxR1winCtrl1, so its
    ''' members are resolved at run time.
    ''' </summary>
    Private Sub LogIntoHP3000()
        Application.DoEvents()


        Dim theSession As Object = AxR1winCtrl1.GetActiveSession

        ' Data communication processing is off while the script drives the session, and it is
        ' turned back on at the end of a normal run.
        theSession.ProcessDataComm = False
        theSession.clear(32)
        theSession.clearevents() 'this function only in ver 6

        ' Only a session that is not connected gets connected and sent HELLO. A connected one goes
        ' straight to RUN_HP3000_Program after a short wait.
        If theSession.Connected = False Then
            theSession.ConnectionType = "VT-MGR"
            theSession.ConnectionSettings = "Host " & ZenvoMex.Profiler.HPIPAddress
            Try
                theSession.Connect()
            Catch ex As Exception
                MsgBox("The HP3000 IP Address setup in your Profile is unaccessable or incorrect.", MsgBoxStyle.Critical, "HP3000 Connection Problem")
                MsgBox(ex.Message)
                Exit Sub
            End Try

            Application.DoEvents()
            theSession.waitforhosttrigger("00:00:02") 'This function just stops the parsing until a button is hit or 2 seconds passes

            Me.Tag = " "

            ' The > test passes for any non-blank logon. Without one, the method stops before any
            ' capture is made.
            If ZenvoMex.Profiler.HPLogon.Trim > "" Then
                theSession.Transmit("HELLO " & ZenvoMex.Profiler.HPLogon.Trim)
                theSession.Transmit(CR)
                theSession.waitforhosttrigger("00:00:02")
            Else
                MsgBox("An HP3000 user must be setup in the Profile.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Application.DoEvents()
            theSession.waitforhosttrigger("00:00:02") 'This function just stops the parsing until a button is hit or 2 seconds passes

            RUN_HP3000_Program()

        Else

            Application.DoEvents()
            theSession.waitforhosttrigger("00:00:02") 'This function just stops the parsing until a button is hit or 2 seconds passes
            RUN_HP3000_Program()
        End If

        theSession.ProcessDataComm = True
        theSession.CapsLockMode = True

        theSession = Nothing


    End Sub

    ''' <summary>
    ''' Captures the screen output of two host commands into files read later. The READY or OPEN
    ''' spool file list goes into LISTSPF.XML, which ReadListSpf parses, and the SHOWDEV NETLP
    ''' output goes into SHOWDEV.XML.
    ''' </summary>
    Private Sub RUN_HP3000_Program()
        PictureBoxStatus.Visible = True
        Application.DoEvents()
        ' Earlier captures are deleted first. If the session turns out not to be connected, no old
        ' list remains, and ReadListSpf reports the missing file instead of showing stale rows.
        If System.IO.File.Exists(Application.StartupPath & "\LISTSPF.XML") Then System.IO.File.Delete(Application.StartupPath & "\LISTSPF.XML")
        If System.IO.File.Exists(Application.StartupPath & "\SHOWDEV.XML") Then System.IO.File.Delete(Application.StartupPath & "\SHOWDEV.XML")

        Dim theSession As Object = AxR1winCtrl1.GetActiveSession
        theSession.DisplayMemoryBlocks = 120
        theSession.waitforhosttrigger()

        If theSession.Connected = False Then MsgBox("You are not connected, check your setup in Profile.", MsgBoxStyle.Exclamation) : Exit Sub

        theSession.Clear(64)
        theSession.Transmit("LISTSPF @;SELEQ=[(STATE=READY) OR(STATE=OPEN)];DETAIL")
        theSession.Transmit(CR)

        theSession.waitforhosttrigger()


        ' Each capture is saved after the wait that follows its command, with Clear(64) called
        ' before the first command and after each save.
        theSession.SaveDisplayMemory(Application.StartupPath & "\LISTSPF.XML", 1, 16384)
        theSession.Clear(64)

        theSession.waitforhosttrigger()

        theSession.Transmit("SHOWDEV NETLP")
        theSession.Transmit(CR)

        theSession.waitforhosttrigger()

        theSession.SaveDisplayMemory(Application.StartupPath & "\SHOWDEV.XML", 1, 16384)
        theSession.Clear(64)

        PictureBoxStatus.Visible = False
        theSession = Nothing


    End Sub

    ''' <summary>
    ''' Runs the host program REG2PDF for one spool file and saves the resulting screen into
    ''' LISTSPF.XML, replacing the list capture. The INFO string carries the spool number (the id
    ''' without its first two characters), the trimmed FileDes and a two-letter flag whose second
    ''' letter is Y only when DeleteIT is True.
    ''' </summary>
    Private Sub Reg2PDF(ByVal SpoolID As String, ByVal FileDes As String, ByVal DeleteIT As Boolean)
        Application.DoEvents()

        Dim theSession As Object = AxR1winCtrl1.GetActiveSession

        theSession.waitforhosttrigger()
        If theSession.Connected = False Then MsgBox("You are not connected, check your setup in Profile.", MsgBoxStyle.Exclamation) : Exit Sub


        theSession.Clear(32)
        theSession.Transmit(CR)
        theSession.waitforhosttrigger()

        If DeleteIT = False Then
            theSession.Transmit("RUN REG2PDF.PUB.AMS2000;INFO=" & Chr(34) & SpoolID.Substring(2).Trim & "," & FileDes.Trim & ",YN")
        Else
            theSession.Transmit("RUN REG2PDF.PUB.AMS2000;INFO=" & Chr(34) & SpoolID.Substring(2).Trim & "," & FileDes.Trim & ",YY")
        End If

        theSession.Transmit(CR)
        theSession.waitforhosttrigger()
        Application.DoEvents()
        theSession.SaveDisplayMemory(Application.StartupPath & "\LISTSPF.XML", 1, 16384)
        theSession = Nothing
    End Sub

    ''' <summary>
    ''' Has the host program MCP2PCL write the spool file as PCL into a host file named
    ''' "&lt;HPSession&gt;_&lt;spool number&gt;". It then downloads that file as "&lt;id&gt;.pcl"
    ''' and passes it to PCL2PDF, which here always opens the PDF. For a session "ABC" and id
    ''' "#O57", the host file is "./ABC_57" and the local one "O57.pcl".
    ''' </summary>
    Private Sub MCP2PCL(ByVal SpoolID As String, ByVal FileDes As String)

        Application.DoEvents()

        Dim theSession As Object = AxR1winCtrl1.GetActiveSession

        theSession.ProcessDataComm = False
        theSession.TransferLoggingEnabled = False
        theSession.waitforhosttrigger()

        If theSession.Connected = False Then MsgBox("You are not connected, check your setup in Profile.", MsgBoxStyle.Exclamation) : Exit Sub
        theSession.Clear(32)

        ' The host file is purged before the run, so output left by an earlier run cannot be
        ' received, and it is purged again after the download.
        theSession.Transmit("PURGE ./" & ZenvoMex.Profiler.HPSession.Trim & "_" & SpoolID.Substring(2).Trim)
        theSession.Transmit(CR)
        theSession.waitforhosttrigger()


        theSession.Transmit("RUN MCP2PCL.PUB.AMS2000;INFO=" & Chr(34) & SpoolID.Substring(2).Trim & "," & FileDes.Trim & "," & ZenvoMex.Profiler.HPSession.Trim & Chr(34))
        theSession.Transmit(CR)

        ' Waits for the text END from the host program before the transfer starts.
        theSession.waitforstring("END")
        theSession.waitforhosttrigger()

        theSession.TransferStatusWindow = False

        theSession.WRQReceiveFile(Application.StartupPath & "\" & (SpoolID.Substring(1).Trim() & ".pcl"), "./" & ZenvoMex.Profiler.HPSession.Trim & "_" & SpoolID.Substring(2).Trim, 1, 1)

        theSession.Transmit("PURGE ./" & ZenvoMex.Profiler.HPSession.Trim & "_" & SpoolID.Substring(2).Trim)
        theSession.Transmit(CR)
        theSession.waitforhosttrigger()

        theSession.ProcessDataComm = True
        Application.DoEvents()
        theSession = Nothing

        PCL2PDF(SpoolID, FileDes, True)

    End Sub

    ''' <summary>
    ''' Copies one spool file to the startup folder under the id without its first character, which
    ''' is the input REG2PCL reads. On the host, PRINTSPF output is redirected into the temporary
    ''' file XXPCLXX, which is then received. Any error is shown and the method returns without a
    ''' download.
    ''' </summary>
    Private Sub GetSpoolFile(ByVal SpoolID As String)
        Try
            Dim theSession As Object = AxR1winCtrl1.GetActiveSession()
            theSession.ProcessDataComm = False
            theSession.TransferLoggingEnabled = False

            ' The host record size of 256 matches the REC=-256 fixed ASCII records that XXPCLXX is
            ' built with below.
            theSession.UseHostRecordSeparator = True
            theSession.WRQHostRecordSize = 256

            ' RESET and PURGE run before BUILD, so an XXPCLXX left by an earlier download is
            ' removed before the file is created again.
            theSession.Transmit("RESET XXPCLXX")
            theSession.Transmit(CR)
            theSession.waitforhosttrigger()

            theSession.Transmit("PURGE XXPCLXX,TEMP")
            theSession.Transmit(CR)
            theSession.waitforhosttrigger()

            theSession.Transmit("BUILD XXPCLXX;REC=-256,,F,ASCII;DISC=200000;TEMP")
            theSession.Transmit(CR)
            theSession.waitforhosttrigger()

            theSession.Transmit("PRINTSPF " & (SpoolID.Substring(1).Trim() & ".OUT.HPSPOOL >XXPCLXX"))
            theSession.Transmit(CR)
            theSession.waitforhosttrigger()

            theSession.TransferStatusWindow = False

            theSession.WRQReceiveFile(Application.StartupPath & "\" & (SpoolID.Substring(1).Trim()), "XXPCLXX", 0, 1)

            theSession.ProcessDataComm = True
            theSession = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends DELETESPOOLFILE with the id exactly as listed, leading # included, with a wait before
    ''' and after. Errors are shown in a message box, not raised.
    ''' </summary>
    Private Sub DeleteSpoolFile(ByVal SpoolFile As String)
        Try
            Dim theSession As Object = AxR1winCtrl1.GetActiveSession
            theSession.waitforhosttrigger("00:00:02")
            theSession.Transmit("DELETESPOOLFILE " & SpoolFile)
            theSession.Transmit(CR)
            theSession.waitforhosttrigger("00:00:02")


            theSession = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a spool file to the device chosen in frmHPprinter with ALTSPOOLFILE, setting PRI=14.
    ''' Timing and error handling match DeleteSpoolFile.
    ''' </summary>
    Private Sub PrintSpoolFile(ByVal SpoolFile As String, ByVal DEV As String)
        Try
            Dim theSession As Object = AxR1winCtrl1.GetActiveSession
            theSession.waitforhosttrigger("00:00:02")
            theSession.Transmit("ALTSPOOLFILE " & SpoolFile & ";DEV=" & DEV.Trim & ";PRI=14")
            theSession.Transmit(CR)
            theSession.waitforhosttrigger("00:00:02")


            theSession = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

#End Region

#Region "Reports DTS"

    ''' <summary>
    ''' Builds the LISTSPF table with all-string columns, binds the grid to it and groups rows by
    ''' STATE and then OWNER. It must run once, before the first ReadListSpf; a second call would
    ''' fail because the DataSet already holds a table named LISTSPF.
    ''' </summary>
    Private Sub CreateSPDDTS()
        'Creates the DTS for LISTSPF
        ' Create the Tables which hold the Data (rows)
        SPDDTS.Tables.Add("LISTSPF")

        ' Add the Columns
        SPDDTS.Tables("LISTSPF").Columns.Add("SPOOLID", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("JOBNUM", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("FILEDES", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("PRI", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("DEV", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("STATE", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("OWNER", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("USER", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("PAGES", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("DATE", System.Type.GetType("System.String"))
        SPDDTS.Tables("LISTSPF").Columns.Add("TIME", System.Type.GetType("System.String"))

        'Bind Gridex to the Datatable
        GridEXSPD.SetDataBinding(SPDDTS, "LISTSPF")

        'Retrieves the Structure of DTS for Gridex
        GridEXSPD.RetrieveStructure()



        'Create Groups
        GridEXSPD.RootTable.Groups.Add(New Janus.Windows.GridEX.GridEXGroup(GridEXSPD.RootTable.Columns("STATE")))
        GridEXSPD.RootTable.Groups.Add(New Janus.Windows.GridEX.GridEXGroup(GridEXSPD.RootTable.Columns("OWNER")))


    End Sub

    ''' <summary>
    ''' Parses the LISTSPF.XML capture, whose TEXT table holds one display line per row, into
    ''' LISTSPF rows, then sets the grid's grouping, totals and colours.
    ''' </summary>
    Private Sub ReadListSpf()
        Dim MyDataSet As New DataSet
        Dim MyDatarow As DataRow 'Define a Datarow to add to our DTS
        ' The table is emptied and refilled from the newest capture. The "LISTSPF" table must
        ' already exist, which is why CreateSPDDTS runs before the first read. With no capture (the
        ' host was not reached) the user is told and the list stays empty.
        SPDDTS.Tables("LISTSPF").Clear()
        Try
            MyDataSet.ReadXml(Application.StartupPath & "\LISTSPF.XML")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim i As Integer
        For i = 0 To MyDataSet.Tables("TEXT").Rows.Count - 1
            ' A line starting with # begins an entry and supplies the first seven columns by fixed
            ' offsets; the line after it supplies USER, PAGES, DATE and TIME. The first line must
            ' be at least 54 characters long, and the second must exist and be at least 76 long,
            ' since TIME is read at 71 for 5.
            If MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.StartsWith("#") Then
                'Create a new datarow for our DTS
                MyDatarow = SPDDTS.Tables("LISTSPF").NewRow()
                ' Set the column = to the current item.
                MyDatarow("SPOOLID") = MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.Substring(0, 10)
                MyDatarow("JOBNUM") = MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.Substring(11, 8)
                MyDatarow("FILEDES") = MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.Substring(20, 8)
                MyDatarow("PRI") = MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.Substring(29, 3)
                MyDatarow("DEV") = MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.Substring(40, 3)
                MyDatarow("STATE") = MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString.Substring(49, 5)
                ' OWNER sits at the end of the line, so the line is padded to 80 characters first.
                ' Columns 62-73 can then always be read, and come out blank when the line is
                ' shorter.
                MyDatarow("OWNER") = LSet(MyDataSet.Tables("TEXT").Rows(i).Item(0).ToString, 80).Substring(62, 12)
                MyDatarow("USER") = MyDataSet.Tables("TEXT").Rows(i + 1).Item(0).ToString.Substring(20, 8)
                MyDatarow("PAGES") = MyDataSet.Tables("TEXT").Rows(i + 1).Item(0).ToString.Substring(56, 5)
                MyDatarow("DATE") = MyDataSet.Tables("TEXT").Rows(i + 1).Item(0).ToString.Substring(62, 8)
                MyDatarow("TIME") = MyDataSet.Tables("TEXT").Rows(i + 1).Item(0).ToString.Substring(71, 5)
                ' Add this new row to the collection of rows
                SPDDTS.Tables("LISTSPF").Rows.Add(MyDatarow)
            End If
        Next i


        GridEXSPD.CollapseGroups()
        GridEXSPD.AutoSizeColumns()

        'ADD AGGREGATE FORMULA
        GridEXSPD.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        GridEXSPD.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        GridEXSPD.GroupTotalRowFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

        ' The SPOOLID count feeds the total row, which GridEXSPD_FormattingRow labels, and the
        ' per-group totals.
        GridEXSPD.RootTable.Columns("SPOOLID").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Count
        GridEXSPD.RootTable.Columns("SPOOLID").TotalFormatString = "N0"

        AddGridexFormat()
        GridEXSPD.SelectedItems.Clear()

    End Sub

    ''' <summary>
    ''' Colours the STATE cell red for OPEN and green for READY.
    ''' </summary>
    Private Sub AddGridexFormat()
        Dim fc As Janus.Windows.GridEX.GridEXFormatCondition
        fc = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXSPD.RootTable.Columns("STATE"), Janus.Windows.GridEX.ConditionOperator.Equal, "OPEN")
        fc.FormatStyle.BackColor = Color.Red
        fc.TargetColumn = GridEXSPD.RootTable.Columns("STATE")
        GridEXSPD.RootTable.FormatConditions.Add(fc)

        fc = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXSPD.RootTable.Columns("STATE"), Janus.Windows.GridEX.ConditionOperator.Equal, "READY")
        fc.FormatStyle.BackColor = Color.Green
        fc.TargetColumn = GridEXSPD.RootTable.Columns("STATE")
        GridEXSPD.RootTable.FormatConditions.Add(fc)
    End Sub

#End Region

#Region "Background"

    ''' <summary>
    ''' Empty, so the worker completes at once and RunWorkerCompleted follows on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub

    ''' <summary>
    ''' The setup runs here, on the UI thread, after the worker finishes. Order matters: table
    ''' first, then the host capture, then the read. The action buttons start disabled in the
    ''' designer and are enabled only once the first read has run.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        CreateSPDDTS() 'Create SPD DTS
        LogIntoHP3000() 'Run HP3000 Program

        ReadListSpf() 'Read XML file from 3000 to populate a Datatable
        btnEmail.Enabled = True
        btnPDF.Enabled = True
        btnRefresh.Enabled = True
        btnTrash.Enabled = True
        btnZIP.Enabled = True
        btnPrint.Enabled = True

    End Sub

#End Region

End Class
