' Stand-in for Janus.Windows.FilterEditor (the filter bar above a grid), written for this project from
' the members its grid view sets.
Imports System.ComponentModel

Namespace Janus.Windows.FilterEditor

    ''' <summary>
    ''' A strip of field, operator and value boxes that filters its SourceControl (a GridEX): Apply
    ''' (or Enter, or a change while AutoApply) sets the root table's FilterCondition, Clear removes it.
    ''' The grid is reached by late binding, so this library needs no reference to the GridEX one.
    ''' </summary>
    Public Class FilterEditor
        Inherits UserControl

        Private Shared ReadOnly Operators As String() = {"Equal", "NotEqual", "Contains", "BeginsWith", "GreaterThan", "GreaterThanOrEqualTo", "LessThan", "LessThanOrEqualTo"}
        Private ReadOnly _field As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 160}
        Private ReadOnly _op As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 130}
        Private ReadOnly _value As New TextBox With {.Width = 160}
        Private ReadOnly _apply As New Button With {.Text = "Apply", .Width = 60}
        Private ReadOnly _clear As New Button With {.Text = "Clear", .Width = 60}
        Private _source As Control
        Private ReadOnly _keys As New List(Of String)

        Public Sub New()
            Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .BackColor = Color.Transparent}
            flow.Controls.Add(New Label With {.Text = "Filter:", .AutoSize = True, .Margin = New Padding(3, 7, 3, 0)})
            flow.Controls.AddRange(New Control() {_field, _op, _value, _apply, _clear})
            _op.Items.AddRange(Operators)
            _op.SelectedIndex = 0
            Controls.Add(flow)
            AddHandler _field.DropDown, Sub() LoadFields()
            AddHandler _apply.Click, Sub() ApplyFilter()
            AddHandler _clear.Click, Sub() ClearFilter()
            AddHandler _value.KeyDown, Sub(s, e)
                                           If e.KeyCode = Keys.Enter Then ApplyFilter()
                                       End Sub
            AddHandler _field.SelectedIndexChanged, Sub() AutoApplyFilter()
            AddHandler _op.SelectedIndexChanged, Sub() AutoApplyFilter()
        End Sub

        Public Property AutoApply As Boolean
        ''' <summary>
        ''' AutomaticHeightResize, MinSize, ScrollStep, InnerAreaStyle and ScrollMode are only
        ''' stored in this stub and never read, so setting them changes neither the strip's size nor
        ''' its scrolling, unlike the Janus filter editor, whose layout follows them.
        ''' </summary>
        Public Property AutomaticHeightResize As Boolean
        Public Property SortFieldList As Boolean = True
        Public Property MinSize As Size
        Public Property ScrollStep As Integer
        ''' <summary>Janus.Windows.UI.Dock settings, kept as given.</summary>
        Public Property InnerAreaStyle As Object
        Public Property ScrollMode As Object

        ''' <summary>The grid that is filtered.</summary>
        Public Property SourceControl As Control
            Get
                Return _source
            End Get
            Set(ByVal value As Control)
                _source = value
                LoadFields()
            End Set
        End Property

        ''' <summary>Fills the field list from the visible columns of the grid's root table.</summary>
        Private Sub LoadFields()
            Dim keep As Object = _field.SelectedItem
            _field.Items.Clear()
            _keys.Clear()
            Dim root As Object = GetRootTable()
            If root Is Nothing Then Return
            Dim names As New List(Of KeyValuePair(Of String, String))
            For Each col As Object In root.Columns
                If Not CBool(col.Visible) Then Continue For
                Dim caption As String = CStr(col.Caption)
                names.Add(New KeyValuePair(Of String, String)(If(String.IsNullOrEmpty(caption), CStr(col.Key), caption), CStr(col.Key)))
            Next
            If SortFieldList Then names.Sort(Function(a, b) String.Compare(a.Key, b.Key, StringComparison.CurrentCultureIgnoreCase))
            For Each n In names
                _field.Items.Add(n.Key)
                _keys.Add(n.Value)
            Next
            If keep IsNot Nothing AndAlso _field.Items.Contains(keep) Then _field.SelectedItem = keep
        End Sub

        Private Function GetRootTable() As Object
            If _source Is Nothing Then Return Nothing
            Try
                Return CObj(_source).RootTable
            Catch ex As MissingMemberException
                Return Nothing
            End Try
        End Function

        Private Sub AutoApplyFilter()
            If AutoApply AndAlso _value.Text <> "" Then ApplyFilter()
        End Sub

        ''' <summary>Sets RootTable.FilterCondition to "field operator value".</summary>
        Public Sub ApplyFilter()
            Dim root As Object = GetRootTable()
            If root Is Nothing OrElse _field.SelectedIndex < 0 Then Return
            Dim col As Object = root.Columns(_keys(_field.SelectedIndex))
            Dim asm As Reflection.Assembly = _source.GetType().Assembly
            Dim condType As Type = asm.GetType("Janus.Windows.GridEX.GridEXFilterCondition")
            Dim opType As Type = asm.GetType("Janus.Windows.GridEX.ConditionOperator")
            If condType Is Nothing OrElse opType Is Nothing Then Return
            Dim op As Object = [Enum].Parse(opType, CStr(_op.SelectedItem))
            root.FilterCondition = Activator.CreateInstance(condType, col, op, CObj(_value.Text))
        End Sub

        Public Sub ClearFilter()
            _value.Text = ""
            Dim root As Object = GetRootTable()
            If root IsNot Nothing Then root.FilterCondition = Nothing
        End Sub
    End Class
End Namespace
