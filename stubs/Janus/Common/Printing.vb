' The base of the stand-ins' print documents (GridEXPrintDocument, SchedulePrintDocument), written for
' this project: it evens out the ways in which Mono's printing differs from .NET's. Mono lays a
' landscape page out wrongly (its preview on portrait paper, its margin bounds with the margins of the
' other sides), so while a landscape document prints its DefaultPageSettings are portrait paper of the
' turned size (a copy, the document's own settings are put back at the end: Mono asks the printer for
' the settings it began with, and landscape ones would turn the later pages again); the printer's
' (PostScript) graphics of libgdiplus places text in points whatever the page unit, so on paper the
' page is drawn in points scaled to hundredths of an inch, where text and lines meet; Mono's PrintDialog
' leaves its status-dialog controller around the printer's on the document it was bound to, which
' Mono's preview takes for its own (it prints to the printer and shows no page); and the Print button
' of Mono's preview window does nothing.
Imports System.Drawing.Printing

Namespace Janus.Windows.Common

    Public Class JanusPrintDocument
        Inherits PrintDocument

        ''' <summary>The settings taken from a PrintDialog put the printer's controller back on the document.</summary>
        Public Shadows Property PrinterSettings As PrinterSettings
            Get
                Return MyBase.PrinterSettings
            End Get
            Set(ByVal value As PrinterSettings)
                MyBase.PrinterSettings = value
                PrintController = New StandardPrintController
            End Set
        End Property

        Private _landscape As PageSettings

        ''' <summary>A landscape document prints on portrait paper of the turned size; a preview printing the
        ''' document gets a Print button that prints it to the printer.</summary>
        Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            If DefaultPageSettings.Landscape Then
                _landscape = DefaultPageSettings
                DefaultPageSettings = CType(_landscape.Clone(), PageSettings)
                DefaultPageSettings.PaperSize = New PaperSize(_landscape.PaperSize.PaperName, _landscape.PaperSize.Height, _landscape.PaperSize.Width)
                DefaultPageSettings.Landscape = False
            End If
            If Not PrintController.IsPreview Then Return
            For Each p As PrintPreviewDialog In Application.OpenForms.OfType(Of PrintPreviewDialog)().Where(Function(d) d.Document Is Me)
                Dim bar As ToolBar = p.Controls.OfType(Of ToolBar)().First()
                RemoveHandler bar.ButtonClick, AddressOf PrintFromPreview
                AddHandler bar.ButtonClick, AddressOf PrintFromPreview
            Next
        End Sub

        Private Sub PrintFromPreview(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
            Dim bar As ToolBar = CType(sender, ToolBar)
            If bar.Buttons.IndexOf(e.Button) <> 0 OrElse CType(bar.Parent, PrintPreviewDialog).Document IsNot Me Then Return
            Dim preview As PrintController = PrintController
            PrintController = New StandardPrintController
            Print()
            PrintController = preview
        End Sub

        Protected Overrides Sub OnEndPrint(ByVal e As PrintEventArgs)
            If _landscape IsNot Nothing Then DefaultPageSettings = _landscape
            _landscape = Nothing
            MyBase.OnEndPrint(e)
        End Sub

        ''' <summary>The page's graphics, in hundredths of an inch also on the printer.</summary>
        Protected Function PageGraphics(ByVal e As PrintPageEventArgs) As Graphics
            If Not PrintController.IsPreview AndAlso e.Graphics.PageUnit <> GraphicsUnit.Point Then
                e.Graphics.PageUnit = GraphicsUnit.Point
                e.Graphics.ScaleTransform(0.72F, 0.72F)
            End If
            Return e.Graphics
        End Function

        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            PageGraphics(e)
            MyBase.OnPrintPage(e)
        End Sub
    End Class
End Namespace
