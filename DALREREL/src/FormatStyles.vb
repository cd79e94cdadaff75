Option Strict Off
Option Explicit On
Imports Janus.Windows.GridEX

''' <summary>
''' Format Styles dialog of the View Summary: the grid's format styles (header, rows, selection,
''' groups, totals, cards) in a list; the style picked is edited in a property list and each change
''' is shown on the grid at once.
''' </summary>
Public Class FormatStyles
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstStyles As System.Windows.Forms.ListBox
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Private m_Grid As GridEX
    Private ReadOnly m_Names() As String = {"Header", "Row", "AlternatingRow", "Selected", "GroupRow", "GroupTotalRow", "TotalRow", "FilterRow", "GroupByBox", "CardCaption", "CardColumnHeader"}

    Public Sub New()
        MyBase.New()
        Me.lstStyles = New System.Windows.Forms.ListBox
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.lstStyles.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstStyles.Name = "lstStyles"
        Me.lstStyles.Width = 140
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.ToolbarVisible = False
        Me.ClientSize = New System.Drawing.Size(460, 360)
        ' The Fill control is added before the left-docked list, and WinForms docks controls in
        ' reverse z-order, so the list takes the left 140 pixels and the property list fills the
        ' rest.
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.lstStyles)
        Me.Name = "FormatStyles"
        Me.ShowInTaskbar = False
        Me.Text = "Format Styles"
    End Sub

    Public Property Grid() As GridEX
        Get
            Return m_Grid
        End Get
        Set(ByVal value As GridEX)
            m_Grid = value
            ' Clearing sets the selection to -1, so choosing index 0 always raises
            ' SelectedIndexChanged and shows the Header style at once.
            lstStyles.Items.Clear()
            lstStyles.Items.AddRange(m_Names)
            lstStyles.SelectedIndex = 0
        End Set
    End Property

    Private Sub lstStyles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstStyles.SelectedIndexChanged
        If m_Grid Is Nothing OrElse lstStyles.SelectedIndex < 0 Then Return
        ' CallByName binds late, so "Row" reads m_Grid.RowFormatStyle; a list entry with no
        ' matching grid property fails at run time.
        PropertyGrid1.SelectedObject = CallByName(m_Grid, lstStyles.Text & "FormatStyle", CallType.Get)
    End Sub

    Private Sub PropertyGrid1_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid1.PropertyValueChanged
        ' A property can only be edited once a style is shown, which needs a grid, so m_Grid is
        ' set by the time this runs.
        m_Grid.Refresh()
    End Sub

End Class
