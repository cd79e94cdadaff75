' Stand-in for the Janus GridEX format styles, written for this project: plain appearance settings
' that the grid reads for its colours and fonts.
Namespace Janus.Windows.GridEX
    Public Class GridEXFormatStyle
        Public Property Key As String = ""
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorGradient As Color = Color.Empty
        Public Property BackgroundGradientMode As BackgroundGradientMode
        Public Property Blend As Single
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public Property FontBold As TriState
        Public Property FontItalic As TriState
        Public Property FontUnderline As TriState
        Public Property FontStrikeout As TriState
        Public Property FontSize As Single
        Public Property Alpha As Integer = 255
        Public Property Appearance As Appearance
        Public Property BackColorAlphaMode As AlphaMode
        Public Property ForeColorAlphaMode As AlphaMode
        Public Property TextAlignment As TextAlignment
        Public Property ImageHorizontalAlignment As ImageHorizontalAlignment
        Public Property LineAlignment As TextAlignment
        Public Property WordWrap As TriState

        ''' <summary>Copies what this style sets onto a WinForms cell style (base font for bold).</summary>
        Public Sub ApplyTo(ByVal cs As DataGridViewCellStyle, ByVal baseFont As Font)
            If BackColor <> Color.Empty Then cs.BackColor = BackColor
            If ForeColor <> Color.Empty Then cs.ForeColor = ForeColor
            If Font IsNot Nothing Then baseFont = Font : cs.Font = Font
            If FontBold <> TriState.Empty AndAlso baseFont IsNot Nothing Then
                cs.Font = New Font(baseFont, If(FontBold = TriState.True, FontStyle.Bold, FontStyle.Regular))
            End If
            Select Case TextAlignment
                Case TextAlignment.Near : cs.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case TextAlignment.Center : cs.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case TextAlignment.Far : cs.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        End Sub
    End Class

    Public Class GridEXControlStyle
        Public Property ButtonAppearance As ButtonAppearance
        Public Property ControlColor As Color = SystemColors.Control
        Public Property ControlTextColor As Color = SystemColors.ControlText
        Public Property ScrollBarColor As Color = SystemColors.ScrollBar
        Public Property WindowColor As Color = SystemColors.Window
        Public Property WindowTextColor As Color = SystemColors.WindowText
        Public Property HoverBaseColor As Color = Color.Empty
        Public Property VisualStyle As VisualStyle
    End Class
End Namespace
