' Stand-in for Janus.Windows.Common (colour schemes and the visual style manager), written for this
' project from the calls its forms make.
Imports System.ComponentModel

Namespace Janus.Windows.Common

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
        VS2005
    End Enum

    ''' <summary>A named set of colours that the style manager hands to its controls.</summary>
    Public Class JanusColorScheme
        Public Property Name As String = ""
        Public Property VisualStyle As VisualStyle = VisualStyle.Office2003
        Public Property UseThemes As Boolean
        Public Property ActiveCaptionColor As Color = SystemColors.ActiveCaption
        Public Property ActiveCaptionTextColor As Color = SystemColors.ActiveCaptionText
        Public Property ControlColor As Color = SystemColors.Control
        Public Property ControlDarkColor As Color = SystemColors.ControlDark
        Public Property ControlTextColor As Color = SystemColors.ControlText
        Public Property GrayTextColor As Color = SystemColors.GrayText
        Public Property HighlightColor As Color = SystemColors.Highlight
        Public Property HighlightTextColor As Color = SystemColors.HighlightText
        Public Property InfoColor As Color = SystemColors.Info
        Public Property InfoTextColor As Color = SystemColors.InfoText
        Public Property MenuColor As Color = SystemColors.Menu
        Public Property MenuTextColor As Color = SystemColors.MenuText
        Public Property WindowColor As Color = SystemColors.Window
        Public Property WindowTextColor As Color = SystemColors.WindowText

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>A scheme built from one base colour: control and highlight colours follow it.</summary>
        Public Sub New(ByVal name As String, ByVal baseColor As Color)
            Me.Name = name
            ControlColor = baseColor
            ControlDarkColor = ControlPaint.Dark(baseColor)
            ActiveCaptionColor = baseColor
            HighlightColor = baseColor
        End Sub
    End Class

    Public Class JanusColorSchemeCollection
        Inherits System.Collections.ObjectModel.Collection(Of JanusColorScheme)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As JanusColorScheme
            Get
                For Each s As JanusColorScheme In Me
                    If s.Name = name Then Return s
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>Keeps the colour schemes and the controls registered with it.</summary>
    Public Class VisualStyleManager
        Inherits Component

        Private ReadOnly _controls As New List(Of Control)
        Private _default As String = ""
        Public ReadOnly Property ColorSchemes As New JanusColorSchemeCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DefaultColorScheme As String
            Get
                Return _default
            End Get
            Set(ByVal value As String)
                ' The name is only stored, and no registered control is restyled when it changes,
                ' unlike the Janus manager, which styles its controls with the default scheme.
                _default = value
            End Set
        End Property

        ''' <summary>
        ''' The control is only kept in the list: includeChildren is ignored and no colour scheme is
        ''' applied to it, whereas the Janus manager styles the controls added to it.
        ''' </summary>
        Public Sub AddControl(ByVal control As Control, ByVal includeChildren As Boolean)
            _controls.Add(control)
        End Sub
    End Class
End Namespace
