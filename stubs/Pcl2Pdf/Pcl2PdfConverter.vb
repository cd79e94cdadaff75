' Stand-in for the PCL to PDF converter component (PCL2PDFDEVLIB), written for this project. It reads
' the text of a PCL file (escape sequences, HP-GL/2 and PJL dropped; CR, LF, FF, TAB and BS applied)
' and writes it in Courier into a PDF, one PDF page per PCL page, raising PageEnd after each page.
' ConvertPcl2Pdf returns 0 when done, 1 when the PCL file can't be read, 2 when the PDF can't be
' written, 3 when StopProcessing stopped it.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports PCL2PDFDEVLIBLib

Namespace Pcl2PdfStandIn

    <ProgId("PCL2PDFDEVLIB.Pcl2pdfDevLib"), ComVisible(True)>
    Public Class Pcl2PdfConverter
        Implements PCL2PDFDEVLIBLib.Pcl2pdfDevLib

        Private stopRequested As Boolean

        Public Event PageEnd As _DPcl2pdfDevLibEvents_PageEndEventHandler Implements _DPcl2pdfDevLibEvents_Event.PageEnd

        ''' <summary>
        ''' Compression, MultipleMaster and Options are only stored and reset in this stub, and
        ''' ConvertPcl2Pdf reads none of them, whereas the converter component applies its settings
        ''' to the PDF it writes.
        ''' </summary>
        Public Property Compression As String = "" Implements Pcl2pdfDevLib.Compression
        Public Property MultipleMaster As Boolean Implements Pcl2pdfDevLib.MultipleMaster
        Public Property DocInfoTitle As String = "" Implements Pcl2pdfDevLib.DocInfoTitle
        Public Property Options As String = "" Implements Pcl2pdfDevLib.Options
        Public Property PageSize As String = "LETTER" Implements Pcl2pdfDevLib.PageSize

        Public Function GetVersion() As String Implements _DPcl2pdfDevLib.GetVersion
            Return "PCL to PDF stand-in 1.0 (text only)"
        End Function

        Public Sub ResetDefaults() Implements _DPcl2pdfDevLib.ResetDefaults
            Compression = "" : MultipleMaster = False : DocInfoTitle = "" : Options = "" : PageSize = "LETTER"
        End Sub

        Public Sub StopProcessing() Implements _DPcl2pdfDevLib.StopProcessing
            stopRequested = True
        End Sub

        Public Sub UseMutexWithTimeout(dwMilliseconds As UInteger) Implements _DPcl2pdfDevLib.UseMutexWithTimeout
        End Sub

        Public Sub AddPrecompilationFormId(FormId As Integer) Implements _DPcl2pdfDevLib.AddPrecompilationFormId
        End Sub

        Public Sub AboutBox() Implements _DPcl2pdfDevLib.AboutBox
            MessageBox.Show(GetVersion(), "About")
        End Sub

        Public Function ConvertPcl2Pdf(InPclFilename As String, OutPdfFilename As String) As Integer Implements _DPcl2pdfDevLib.ConvertPcl2Pdf
            stopRequested = False
            Dim data As Byte()
            Try
                data = File.ReadAllBytes(InPclFilename)
            Catch ex As Exception
                Return 1
            End Try
            Dim pages = PclText.ReadPages(data)
            Dim pdf As New PdfText(PageSize, DocInfoTitle)
            For i = 0 To pages.Count - 1
                pdf.AddPage(pages(i).Lines)
                RaiseEvent PageEnd(i + 1, pages(i).EndOffset)
                If stopRequested Then Return 3
            Next
            Try
                File.WriteAllBytes(OutPdfFilename, pdf.ToBytes())
            Catch ex As Exception
                Return 2
            End Try
            Return 0
        End Function

    End Class

    ''' <summary>The text of a PCL 5 print file, page by page.</summary>
    Friend Class PclText

        Friend Class Page
            Public Lines As New List(Of String)
            Public EndOffset As Integer
        End Class

        Friend Shared Function ReadPages(data As Byte()) As List(Of Page)
            Dim pages As New List(Of Page)
            Dim lines As New List(Of StringBuilder) From {New StringBuilder}
            Dim col = 0
            Dim hpgl = False
            Dim i = 0

            Dim put = Sub(ch As Char)
                          Dim line = lines(lines.Count - 1)
                          If line.Length < col Then line.Append(" "c, col - line.Length)
                          If col < line.Length Then line(col) = ch Else line.Append(ch)
                          col += 1
                      End Sub
            Dim hasText = Function() lines.Count > 1 OrElse lines(0).Length > 0
            Dim endPage = Sub(offset As Integer)
                              Dim p As New Page With {.EndOffset = offset}
                              For Each l In lines
                                  p.Lines.Add(l.ToString().TrimEnd())
                              Next
                              While p.Lines.Count > 0 AndAlso p.Lines(p.Lines.Count - 1) = ""
                                  p.Lines.RemoveAt(p.Lines.Count - 1)
                              End While
                              pages.Add(p)
                              lines = New List(Of StringBuilder) From {New StringBuilder}
                              col = 0
                          End Sub

            While i < data.Length
                Dim b = data(i)
                If b = 27 Then
                    i += 1
                    If i >= data.Length Then Exit While
                    Dim b1 = data(i)
                    i += 1
                    If b1 >= 33 AndAlso b1 <= 47 Then
                        ' parameterized: ESC p [g] (value letter)... ending with an upper-case letter
                        Dim group As Byte = 0
                        If i < data.Length AndAlso data(i) >= 96 AndAlso data(i) <= 126 Then group = data(i) : i += 1
                        Do
                            Dim v As New StringBuilder
                            While i < data.Length AndAlso (Char.IsDigit(ChrW(data(i))) OrElse data(i) = 43 OrElse data(i) = 45 OrElse data(i) = 46)
                                v.Append(ChrW(data(i))) : i += 1
                            End While
                            If i >= data.Length Then Exit Do
                            Dim t = data(i)
                            If t < 64 OrElse t > 126 Then Exit Do
                            i += 1
                            Dim n As Double = 0
                            Double.TryParse(v.ToString(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, n)
                            Dim upper = Char.ToUpperInvariant(ChrW(t))
                            If b1 = 38 AndAlso group = 112 AndAlso upper = "X"c Then
                                ' ESC &p#X: transparent print data, printed as text
                                For k = i To Math.Min(data.Length, i + CInt(n)) - 1
                                    If data(k) >= 32 Then put(ChrW(data(k)))
                                Next
                                i += CInt(n)
                            ElseIf upper = "W"c Then
                                i += CInt(n) ' binary data follows (raster, fonts, patterns)
                            ElseIf b1 = 37 AndAlso upper = "B"c Then
                                hpgl = True
                            ElseIf b1 = 37 AndAlso upper = "A"c Then
                                hpgl = False
                            ElseIf b1 = 37 AndAlso upper = "X"c Then
                                ' universal exit: skip the PJL lines that follow
                                While i + 3 < data.Length AndAlso data(i) = 64 AndAlso data(i + 1) = 80 AndAlso data(i + 2) = 74 AndAlso data(i + 3) = 76
                                    While i < data.Length AndAlso data(i) <> 10
                                        i += 1
                                    End While
                                    i += 1
                                End While
                            ElseIf b1 = 38 AndAlso group = 97 AndAlso upper = "C"c Then
                                ' ESC &a#C: move to column #, or by # when signed
                                col = Math.Max(0, If(v.Length > 0 AndAlso (v(0) = "+"c OrElse v(0) = "-"c), col + CInt(n), CInt(n)))
                            ElseIf b1 = 38 AndAlso group = 108 AndAlso upper = "H"c AndAlso n = 0 Then
                                If hasText() Then endPage(i) ' ESC &l0H: eject page
                            End If
                            If t >= 64 AndAlso t <= 94 Then Exit Do
                        Loop
                    ElseIf b1 = 69 Then
                        If hasText() Then endPage(i) ' ESC E: reset, ejects the page
                    End If
                    Continue While
                End If
                i += 1
                If hpgl Then Continue While
                Select Case b
                    Case 13 : col = 0
                    Case 10 : lines.Add(New StringBuilder) : col = 0
                    Case 12 : endPage(i)
                    Case 9 : col = (col \ 8 + 1) * 8
                    Case 8 : If col > 0 Then col -= 1
                    Case Is >= 32 : put(ChrW(b))
                End Select
            End While
            If hasText() OrElse pages.Count = 0 Then endPage(data.Length)
            Return pages
        End Function

    End Class

    ''' <summary>A PDF of text pages in Courier, sized to fit the longest line and the page's lines.</summary>
    Friend Class PdfText

        Private ReadOnly width, height As Integer
        Private ReadOnly title As String
        Private ReadOnly contents As New List(Of String)

        Friend Sub New(pageSize As String, title As String)
            Select Case If(pageSize, "").Trim().ToUpperInvariant()
                Case "LEGAL" : width = 612 : height = 1008
                Case "A4" : width = 595 : height = 842
                Case Else : width = 612 : height = 792
            End Select
            Me.title = If(title, "")
        End Sub

        Friend Sub AddPage(lines As List(Of String))
            Const margin = 36
            Dim maxCols = 80
            For Each l In lines
                maxCols = Math.Max(maxCols, l.Length)
            Next
            Dim size = Math.Min(10.0, (width - 2 * margin) / (0.6 * maxCols))
            size = Math.Min(size, (height - 2 * margin) / (1.1 * Math.Max(60, lines.Count)))
            Dim inv = Globalization.CultureInfo.InvariantCulture
            Dim sb As New StringBuilder
            sb.AppendFormat(inv, "BT /F1 {0:0.##} Tf {1:0.##} TL {2} {3:0.##} Td", size, size * 1.1, margin, height - margin - size).Append(vbLf)
            For Each l In lines
                sb.Append("(").Append(Escape(l)).Append(") Tj T*").Append(vbLf)
            Next
            sb.Append("ET")
            contents.Add(sb.ToString())
        End Sub

        Private Shared Function Escape(s As String) As String
            Dim sb As New StringBuilder
            For Each ch In s
                Select Case ch
                    Case "\"c, "("c, ")"c : sb.Append("\"c).Append(ch)
                    Case Else : sb.Append(If(AscW(ch) > 255, "?"c, ch))
                End Select
            Next
            Return sb.ToString()
        End Function

        Friend Function ToBytes() As Byte()
            Dim latin1 = Encoding.GetEncoding(28591)
            Dim objects As New List(Of String)
            Dim kids As New StringBuilder
            For k = 0 To contents.Count - 1
                kids.Append(5 + 2 * k).Append(" 0 R ")
            Next
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & contents.Count & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
            objects.Add("<< /Title (" & Escape(title) & ") /Producer (PCL to PDF stand-in) >>")
            For Each c In contents
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & width & " " & height & "] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (objects.Count + 2) & " 0 R >>")
                objects.Add("<< /Length " & latin1.GetByteCount(c) & " >>" & vbLf & "stream" & vbLf & c & vbLf & "endstream")
            Next
            Dim body As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            Dim xref = body.Length
            For k = 0 To objects.Count - 1
                offsets.Add(xref)
                Dim obj = (k + 1) & " 0 obj" & vbLf & objects(k) & vbLf & "endobj" & vbLf
                body.Append(obj)
                xref += latin1.GetByteCount(obj)
            Next
            body.Append("xref").Append(vbLf).Append("0 ").Append(objects.Count + 1).Append(vbLf).Append("0000000000 65535 f ").Append(vbLf)
            For Each o In offsets
                body.Append(o.ToString("0000000000")).Append(" 00000 n ").Append(vbLf)
            Next
            body.Append("trailer").Append(vbLf).Append("<< /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R /Info 4 0 R >>").Append(vbLf)
            body.Append("startxref").Append(vbLf).Append(xref).Append(vbLf).Append("%%EOF").Append(vbLf)
            Return latin1.GetBytes(body.ToString())
        End Function

    End Class

End Namespace
