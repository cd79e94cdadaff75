Option Strict Off
Option Explicit On
Imports Janus.Windows.GridEX

''' <summary>
''' Customize dialog of the View Summary: the grid's own appearance settings (view, colours,
''' fonts, grouping and filter options) in a property list; each change is shown at once.
''' </summary>
Public Class AppearanceDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Private m_Grid As GridEX

    Public Sub New()
        MyBase.New()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.ToolbarVisible = False
        Me.ClientSize = New System.Drawing.Size(360, 480)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Name = "AppearanceDialog"
        Me.ShowInTaskbar = False
        Me.Text = "Customize View"
    End Sub

    Public Property Grid() As GridEX
        Get
            Return m_Grid
        End Get
        Set(ByVal value As GridEX)
            m_Grid = value
            PropertyGrid1.SelectedObject = value
        End Set
    End Property

    Private Sub PropertyGrid1_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid1.PropertyValueChanged
        m_Grid.Refresh()
    End Sub

End Class
