' Stand-in for the Janus GridEX exporter and print document, written for this project. The exporter
' writes an Excel 2003 XML spreadsheet (Excel opens it, also when the file is named .xls); the print
' document prints the grid's lines as a table, with the page header and footer texts.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Janus.Windows.GridEX.Export

    Public Class GridEXExporter
        Inherits Component

        Public Property GridEX As GridEX
        Public Property IncludeChildTables As Boolean
        Public Property IncludeFormatStyle As Boolean = True
        Public Property SheetName As String = "Sheet1"

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Writes the visible columns and the shown lines as an XML spreadsheet.</summary>
        Public Sub Export(ByVal stream As IO.Stream)
            Dim cols As List(Of GridEXColumn) = GridEX.RootTable.VisibleColumns().Where(Function(c) c.ColumnType <> ColumnType.Image).ToList()
            Dim w As New IO.StreamWriter(stream, New System.Text.UTF8Encoding(False))
            w.WriteLine("<?xml version=""1.0""?>")
            w.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
            w.WriteLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
            w.WriteLine("<Styles><Style ss:ID=""h""><Font ss:Bold=""1""/></Style></Styles>")
            w.WriteLine("<Worksheet ss:Name=""" & Esc(SheetName) & """><Table>")
            w.Write("<Row>")
            For Each c As GridEXColumn In cols
                w.Write("<Cell ss:StyleID=""h""><Data ss:Type=""String"">" & Esc(c.Caption) & "</Data></Cell>")
            Next
            w.WriteLine("</Row>")
            For i As Integer = 0 To GridEX.RowCount - 1
                Dim r As GridEXRow = GridEX.GetRow(i)
                GridEX.LoadLine(r)
                w.Write("<Row>")
                If r.RowType = RowType.GroupHeader Then
                    w.Write("<Cell ss:StyleID=""h""><Data ss:Type=""String"">" & Esc(r.GroupCaption) & "</Data></Cell>")
                Else
                    For Each c As GridEXColumn In cols
                        Dim v As Object = r.Cells(c).Value
                        Dim num As Boolean = v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean AndAlso IsNumeric(v)
                        Dim s As String = If(num, Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), r.Cells(c).Text)
                        w.Write("<Cell><Data ss:Type=""" & If(num, "Number", "String") & """>" & Esc(s) & "</Data></Cell>")
                    Next
                End If
                w.WriteLine("</Row>")
            Next
            w.WriteLine("</Table></Worksheet></Workbook>")
            w.Flush()
        End Sub

        Private Shared Function Esc(ByVal s As String) As String
            Return System.Security.SecurityElement.Escape(If(s, ""))
        End Function
    End Class
End Namespace

Namespace Janus.Windows.GridEX

    Public Class GridEXPrintDocument
        Inherits Janus.Windows.Common.JanusPrintDocument
        Private _line As Integer

        Public Property GridEX As GridEX
        Public Property PrintCollapsedRows As Boolean = True
        Public Property PrintHierarchical As Boolean
        Public Property TranslateSystemColors As Boolean
        Public Property RepeatHeaders As Boolean = True
        Public Property FitColumns As FitColumnsMode
        Public Property HeaderDistance As Integer = 10
        Public Property FooterDistance As Integer = 10
        Public Property PageHeaderLeft As String = ""
        Public Property PageHeaderCenter As String = ""
        Public Property PageHeaderRight As String = ""
        Public Property PageFooterLeft As String = ""
        Public Property PageFooterCenter As String = ""
        Public Property PageFooterRight As String = ""
        Public Property PageHeaderFormatStyle As New GridEXFormatStyle
        Public Property PageFooterFormatStyle As New GridEXFormatStyle
        ''' <summary>The page being printed (1-based).</summary>
        Public ReadOnly Property Page As Integer
        Public ReadOnly Property TotalPages As Integer

        Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
            _line = 0
            _Page = 0
            _TotalPages = 0
            MyBase.OnBeginPrint(e)
        End Sub

        ''' <summary>Counts the pages (for a "Page n of m"), raises PrintPage (handlers set the header and
        ''' footer texts), then prints the header and footer inside the margins, HeaderDistance and
        ''' FooterDistance away from the grid, and the next lines between them.</summary>
        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            Dim g As Graphics = PageGraphics(e)
            Dim m As Rectangle = e.MarginBounds
            Dim f As Font = If(GridEX Is Nothing OrElse GridEX.Font Is Nothing, SystemFonts.DefaultFont, GridEX.Font)
            Dim bold As New Font(f, FontStyle.Bold)
            Dim cols As List(Of GridEXColumn) = If(GridEX Is Nothing, New List(Of GridEXColumn), GridEX.RootTable.VisibleColumns()).Where(Function(c) c.ColumnType <> ColumnType.Image).ToList()
            ' Hierarchical: a child table's line prints its own columns in the grid's places, so the page has as many as the widest
            ' table; a place past the root's columns is as wide as the widest child column there.
            Dim levels As List(Of List(Of GridEXColumn)) = If(GridEX IsNot Nothing AndAlso GridEX.Hierarchical, GridEX.Tables.Skip(1).Select(Function(t) t.VisibleColumns().Where(Function(c) c.ColumnType <> ColumnType.Image).ToList()).ToList(), New List(Of List(Of GridEXColumn)))
            Dim places As List(Of GridEXColumn) = cols.Concat(Enumerable.Range(cols.Count, Math.Max(0, levels.Select(Function(l) l.Count).DefaultIfEmpty(0).Max() - cols.Count)).
                Select(Function(i) levels.Where(Function(l) l.Count > i).Select(Function(l) l(i)).OrderByDescending(Function(c) c.Width).First())).ToList()
            Dim total As Integer = Math.Max(1, places.Sum(Function(c) c.Width))
            Dim scale As Double = If(FitColumns <> FitColumnsMode.NoFit OrElse total > m.Width, m.Width / total, 1.0)
            ' columns narrowed to the page narrow the grid's font (and so its lines) alike, from the screen's pixels (1/96 inch)
            ' to the page's units (1/100 inch), so a cell holds what it shows on the screen; the page header and footer keep theirs
            Dim gf As Font = If(scale < 1, New Font(f.FontFamily, CSng(f.Size * scale * 96 / 100), f.Style, f.Unit), f)
            Dim gbold As New Font(gf, FontStyle.Bold)
            Dim lh As Integer = CInt(gf.GetHeight(g)) + 4
            Dim hh = Function() Height3(g, bold, PageHeaderLeft, PageHeaderCenter, PageHeaderRight)
            Dim fh = Function() Height3(g, f, PageFooterLeft, PageFooterCenter, PageFooterRight)
            If _Page = 0 AndAlso GridEX IsNot Nothing Then
                _TotalPages = Math.Max(1, CInt(Math.Ceiling(GridEX.RowCount / Math.Max(1, (m.Height - hh() - HeaderDistance - fh() - FooterDistance) \ lh - 1))))
            End If
            _Page += 1
            MyBase.OnPrintPage(e)
            Dim top As Integer = m.Top + hh() + HeaderDistance
            Dim bottom As Integer = m.Bottom - fh()
            DrawThree(g, bold, m.Left, m.Right, m.Top, hh(), PageHeaderLeft, PageHeaderCenter, PageHeaderRight)
            DrawThree(g, f, m.Left, m.Right, bottom, fh(), PageFooterLeft, PageFooterCenter, PageFooterRight)
            If GridEX Is Nothing Then Return
            If _line = 0 OrElse RepeatHeaders Then
                DrawRow(g, gbold, cols, scale, m.Left, top, lh, Function(c) c.Caption, Color.Gainsboro)
                top += lh
            End If
            While _line < GridEX.RowCount AndAlso top + lh <= bottom - FooterDistance
                Dim r As GridEXRow = GridEX.GetRow(_line)
                GridEX.LoadLine(r)
                _line += 1
                If r.RowType = RowType.GroupHeader Then
                    g.FillRectangle(Brushes.LightGray, m.Left, top, CInt(total * scale), lh)
                    g.DrawString(r.GroupCaption, gbold, Brushes.Black, m.Left + 2 + r.Indent * 10, top + 2)
                ElseIf r.Table IsNot GridEX.RootTable Then
                    ' a child table's line (Hierarchical) prints its own columns in the grid's places, as the grid shows it
                    Dim own As List(Of GridEXColumn) = r.Table.VisibleColumns().Where(Function(c) c.ColumnType <> ColumnType.Image).ToList()
                    DrawRow(g, If(r.RowType = RowType.Record, gf, gbold), places.Take(own.Count).ToList(), scale, m.Left, top, lh,
                            Function(c) If(r.Captions, own(places.IndexOf(c)).Caption, r.Cells(own(places.IndexOf(c))).Text), Color.Empty)
                Else
                    DrawRow(g, If(r.RowType = RowType.Record, gf, gbold), cols, scale, m.Left, top, lh, Function(c) r.Cells(c).Text, Color.Empty)
                End If
                top += lh
            End While
            e.HasMorePages = _line < GridEX.RowCount
            If Not e.HasMorePages Then _TotalPages = _Page
        End Sub

        Private Shared Sub DrawRow(ByVal g As Graphics, ByVal f As Font, ByVal cols As List(Of GridEXColumn), ByVal scale As Double,
                                   ByVal x As Integer, ByVal y As Integer, ByVal h As Integer, ByVal text As Func(Of GridEXColumn, String), ByVal back As Color)
            For Each c As GridEXColumn In cols
                Dim w As Integer = CInt(c.Width * scale)
                Dim box As New Rectangle(x, y, w, h)
                If back <> Color.Empty Then
                    Using b As New SolidBrush(back)
                        g.FillRectangle(b, box)
                    End Using
                End If
                g.DrawRectangle(Pens.Gray, box)
                Using sf As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                    g.DrawString(text(c), f, Brushes.Black, New RectangleF(x + 2, y + 2, w - 4, h - 2), sf)
                End Using
                x += w
            Next
        End Sub

        ''' <summary>The height of a header or footer: as many lines as its longest text has.</summary>
        Private Shared Function Height3(ByVal g As Graphics, ByVal f As Font, ByVal ParamArray texts() As String) As Integer
            Return CInt(texts.Max(Function(t) If(t, "").Split(ChrW(10)).Length) * f.GetHeight(g)) + 2
        End Function

        Private Shared Sub DrawThree(ByVal g As Graphics, ByVal f As Font, ByVal left As Integer, ByVal right As Integer, ByVal y As Integer, ByVal h As Integer,
                                     ByVal l As String, ByVal c As String, ByVal r As String)
            Dim box As New RectangleF(left, y, right - left, h)
            Using sf As New StringFormat
                g.DrawString(l, f, Brushes.Black, box, sf)
                sf.Alignment = StringAlignment.Center
                g.DrawString(c, f, Brushes.Black, box, sf)
                sf.Alignment = StringAlignment.Far
                g.DrawString(r, f, Brushes.Black, box, sf)
            End Using
        End Sub
    End Class
End Namespace
