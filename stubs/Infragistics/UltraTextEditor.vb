' A stand-in for Infragistics.Win.UltraWinEditors.UltraTextEditor (with its editor buttons and
' appearance), written for this project: a TextBox with the buttons on its left.
Imports System.ComponentModel

Namespace Infragistics.Win

    Public Enum EmbeddableElementDisplayStyle
        [Default]
        Standard
        Office2007
    End Enum

    Public Class FontData
        Public Property BoldAsString As String = ""
    End Class

    Public Class Appearance
        Public ReadOnly Property FontData As New FontData
        Public Property ForeColor As Color = Color.Empty
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    Public Class EditorButton
        Public Property Text As String = ""
        Public Property Appearance As Appearance
    End Class

    Public Class EditorButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class EditorButtonsCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Friend Added As Action(Of EditorButton)
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            ' Only insertion is hooked here, so removing or replacing a button leaves its WinForms
            ' button on the editor, unlike Infragistics, where the buttons shown follow the
            ' collection.
            If Added IsNot Nothing Then Added(item)
        End Sub
    End Class

    Public Class UltraTextEditor
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly box As New TextBox With {.Dock = DockStyle.Fill}
        Public ReadOnly Property ButtonsLeft As New EditorButtonsCollection
        ''' <summary>
        ''' This value is only stored and nothing in this stub reads it, whereas Infragistics draws
        ''' the editor by it.
        ''' </summary>
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Event EditorButtonClick As EventHandler(Of EditorButtonEventArgs)

        Public Sub New()
            Controls.Add(box)
            ButtonsLeft.Added = AddressOf AddButton
        End Sub

        Private Sub AddButton(b As EditorButton)
            Dim btn As New Button With {.Text = b.Text, .Dock = DockStyle.Left, .AutoSize = True, .FlatStyle = FlatStyle.Flat}
            If b.Appearance IsNot Nothing Then
                If b.Appearance.ForeColor <> Color.Empty Then btn.ForeColor = b.Appearance.ForeColor
                If String.Equals(b.Appearance.FontData.BoldAsString, "True", StringComparison.OrdinalIgnoreCase) Then btn.Font = New Font(btn.Font, FontStyle.Bold)
            End If
            AddHandler btn.Click, Sub() RaiseEvent EditorButtonClick(Me, New EditorButtonEventArgs(b))
            Controls.Add(btn)
        End Sub

        Public Property Multiline As Boolean
            Get
                Return box.Multiline
            End Get
            Set(value As Boolean)
                box.Multiline = value
            End Set
        End Property

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return box.Text
            End Get
            Set(value As String)
                box.Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
