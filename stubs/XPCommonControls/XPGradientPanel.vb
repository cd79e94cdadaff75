' Stand-in for mdobler.XPCommonControls.XPGradientPanel, written for this project from the calls
' UCGridMain makes: a panel that paints its background as a gradient from StartColor to EndColor.
Imports System.Drawing.Drawing2D

Namespace mdobler.XPCommonControls

    Public Class XPGradientPanel
        Inherits Panel

        Private _start As Color = Color.White
        Private _end As Color = Color.LightSteelBlue

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property StartColor() As Color
            Get
                Return _start
            End Get
            Set(ByVal value As Color)
                _start = value
                Invalidate()
            End Set
        End Property

        Public Property EndColor() As Color
            Get
                Return _end
            End Get
            Set(ByVal value As Color)
                _end = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            If Width <= 0 OrElse Height <= 0 Then Return
            Using b As New LinearGradientBrush(ClientRectangle, _start, _end, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        End Sub

    End Class

End Namespace
