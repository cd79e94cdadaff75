' The base of the stand-ins' print documents (GridEXPrintDocument, SchedulePrintDocument), written for
' this project: it evens out two ways in which Mono's printing differs from .NET's. Mono lays a
' landscape page out wrongly (its preview on portrait paper, its margin bounds with the margins of the
' other sides), so such a page goes on as portrait paper of the turned size; and the printer's
' (PostScript) graphics of libgdiplus places text in points whatever the page unit, so on paper the
' page is drawn in points scaled to hundredths of an inch, where text and lines meet.
Imports System.Drawing.Printing

Namespace Janus.Windows.Common

    Public Class JanusPrintDocument
        Inherits PrintDocument

        Protected Overrides Sub OnQueryPageSettings(ByVal e As QueryPageSettingsEventArgs)
            MyBase.OnQueryPageSettings(e)
            If e.PageSettings.Landscape Then
                e.PageSettings.PaperSize = New PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
                e.PageSettings.Landscape = False
            End If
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
