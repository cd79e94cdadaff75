' Stand-in for the shared part of Janus.Windows.UI (enums and format styles), written for this project
' from the calls its forms make. The CalendarCombo/Schedule stand-ins use these enums: keep them stable.
Namespace Janus.Windows.UI

    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum TriState
        Empty = 0
        [False] = 1
        [True] = 2
    End Enum

    Public Enum VisualStyle
        Standard = 0
        Office2000
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
        Windows7
    End Enum

    Public Enum BackgroundGradientMode
        UseFormatStyle = 0
        Horizontal
        Vertical
        ForwardDiagonal
        BackwardDiagonal
        Diagonal
        HorizontalRasied
        Light
        WindowsXP
    End Enum

    Public Enum BorderStyle
        [Default] = 0
        None
        Flat
        Rounded
        Sunken
        Raised
        RaisedLight3D
    End Enum

    Public Enum AlphaMode
        UseAlpha = 0
        Opaque
        Transparent
    End Enum

    Public Enum TextAlignment
        Near = 0
        Center
        Far
        Empty
    End Enum

    ''' <summary>Colours and font of one element. Only ForeColor/BackColor and the font fields are applied.</summary>
    Public Class FormatStyle
        Public Event Changed As EventHandler
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty
        Private _bold As TriState
        Private _size As Single
        Public Property BackColorGradient As Color = Color.Empty
        Public Property BackgroundGradientMode As BackgroundGradientMode
        Public Property BackgrodunGradientMode As BackgroundGradientMode
        Public Property Blend As Single
        Public Property BlendGradient As Single
        Public Property Alpha As Integer = 255
        Public Property BackColorAlphaMode As AlphaMode
        Public Property ForeColorAlphaMode As AlphaMode
        Public Property Appearance As Object
        Public Property TextAlignment As TextAlignment
        Public Property ImageHorizontalAlignment As TextAlignment
        Public Property Font As Font
        Public Property FontItalic As TriState
        Public Property FontUnderline As TriState
        Public Property FontName As String = ""

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(ByVal value As Color)
                _fore = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(ByVal value As Color)
                _back = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FontBold As TriState
            Get
                Return _bold
            End Get
            Set(ByVal value As TriState)
                _bold = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FontSize As Single
            Get
                Return _size
            End Get
            Set(ByVal value As Single)
                _size = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The font to show: the base font with this style's size and boldness.</summary>
        Friend Function Apply(ByVal baseFont As Font) As Font
            Dim f As Font = If(Font, baseFont)
            Dim size As Single = If(_size > 0, _size, f.Size)
            Dim st As FontStyle = f.Style
            If _bold = TriState.True Then st = st Or FontStyle.Bold
            If _bold = TriState.False Then st = st And Not FontStyle.Bold
            If size = f.Size AndAlso st = f.Style Then Return f
            Return New Font(f.FontFamily, size, st)
        End Function
    End Class

    ''' <summary>The format styles of an element in its normal, hot, pressed, selected and disabled states.</summary>
    Public Class StateStyles
        Public ReadOnly Property FormatStyle As New FormatStyle
        Public ReadOnly Property HotFormatStyle As New FormatStyle
        Public ReadOnly Property PressedFormatStyle As New FormatStyle
        Public ReadOnly Property SelectedFormatStyle As New FormatStyle
        Public ReadOnly Property DisabledFormatStyle As New FormatStyle
    End Class

    Friend Module Util
        ''' <summary>True unless the value says False (Default counts as True, a Boolean True as -1).</summary>
        Friend Function IsOn(ByVal b As InheritableBoolean) As Boolean
            Return b <> InheritableBoolean.False
        End Function

        Friend Function ToInheritable(ByVal value As Boolean) As InheritableBoolean
            Return If(value, InheritableBoolean.True, InheritableBoolean.False)
        End Function
    End Module
End Namespace
