' A modal dialog that lets the user choose up to four sort levels for a GridEX, each with a column
' and an ascending or descending order, and then applies them to the grid. SortGrid fills four
' combo boxes with "(None)" followed by each root-table column's DataMember, preselects the grid's
' current sort keys, and shows the form modally. After OK it compares the choices with the
' existing keys and rebuilds them only when something differs. The combo handler chains the
' levels, so picking "(None)" at one level resets and disables the next. Radio buttons come in
' pairs per level: optOrder(2i) is ascending and optOrder(2i+1) is descending.
Option Strict Off
Option Explicit On

Imports Janus.Windows.GridEX
Imports System.Drawing.Drawing2D
Friend Class frmSort
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set only by OK. SortGrid clears it before showing the dialog, so closing the window any
	''' other way leaves the sort keys untouched.
	''' </summary>
	Dim mOk As Boolean

	Public Sub New()
		MyBase.New()
		' The first instance becomes the shared default in two cases: when it is built by the
		' DefInstance getter, or when this class declares the program's entry point. Any
		' reflection failure in that check is ignored.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmSort
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmSort
		Get
			' Builds a new instance when none exists or the old one is disposed. The flag makes
			' the constructor record the new instance as the default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmSort()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmSort)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    Public Sub SortGrid(ByRef grid As GridEX)
        Dim i As Short
        Dim j As Short
        Dim gridIsSorted As Boolean
        Dim column As GridEXColumn
        Dim columns As GridEXColumnCollection
        Dim sortKey As GridEXSortKey
        Dim sortKeys As GridEXSortKeyCollection

        ' Item 0 of every combo is "(None)", so column k sits at combo index k+1. The check at the
        ' Column.Index comparison below relies on this offset.
        For i = 0 To 3
            cboGroups(i).Items.Add("(None)")
        Next i
        columns = grid.RootTable.Columns
        For i = 0 To columns.Count - 1
            column = columns(i)
            For j = 0 To 3
                cboGroups(j).Items.Add(column.DataMember)
            Next j
        Next i
        cboGroups(0).SelectedIndex = 0
        For i = 0 To grid.RootTable.SortKeys.Count - 1
            sortKey = grid.RootTable.SortKeys(i)
            cboGroups(i).Text = columns(sortKey.Column.Index).DataMember
            If sortKey.SortOrder = Janus.Windows.GridEX.SortOrder.Ascending Then
                ' Even radio index means ascending, odd means descending, for the same level.
                optOrder(i * 2).Checked = True
            Else
                optOrder(i * 2 + 1).Checked = True
            End If
        Next i
        mOk = False
        ' OK and Cancel set DialogResult, which ends the modal call; mOk tells them apart.
        Me.ShowDialog()
        sortKeys = grid.RootTable.SortKeys
        If mOk Then
            ' Stops at the first difference. Example: the grid has one key and the user adds a
            ' second level. At i=1 the key count is 1, not 2 or more, so the final branch marks
            ' the sort as changed.
            For i = 0 To 3
                If cboGroups(i).SelectedIndex = 0 Then
                    If sortKeys.Count > i Then
                        ' one fewer sort keys specified
                        gridIsSorted = True
                        Exit For
                    End If
                ElseIf sortKeys.Count >= i + 1 Then
                    sortKey = sortKeys(i)
                    If sortKey.Column.Index <> cboGroups(i).SelectedIndex - 1 Then
                        ' grouping column is different
                        gridIsSorted = True
                        Exit For
                    ElseIf optOrder(i * 2).Checked Then
                        If sortKey.SortOrder <> Janus.Windows.GridEX.SortOrder.Ascending Then
                            ' sort order is different
                            gridIsSorted = True
                            Exit For
                        End If
                    ElseIf sortKey.SortOrder <> Janus.Windows.GridEX.SortOrder.Descending Then
                        ' sort order is different
                        gridIsSorted = True
                        Exit For
                    End If
                Else
                    ' at least one additional sort key specified
                    gridIsSorted = True
                    Exit For
                End If
            Next

        End If
        If gridIsSorted Then
            Cursor.Current = Cursors.WaitCursor
            ' Rebuilds every key from the selections, finding each column by the selected
            ' DataMember text.
            sortKeys.Clear()
            For i = 0 To 3
                If cboGroups(i).SelectedIndex <> 0 Then
                    sortKeys.Add(New GridEXSortKey(columns.Item(cboGroups(i).SelectedItem), IIf(optOrder(i * 2).Checked, Janus.Windows.GridEX.SortOrder.Ascending, Janus.Windows.GridEX.SortOrder.Descending)))
                End If
            Next i
            grid.Refresh()
            Cursor.Current = Cursors.Default
        End If
        Me.Close()
    End Sub

    Private Sub cboGroups_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGroups.SelectedIndexChanged
        Dim Index As Short = cboGroups.GetIndex(eventSender)
        ' Choosing "(None)" disables both radios and forces ascending. It then resets the next
        ' level, which raises this handler again whenever that level's selection changes, so the
        ' clearing cascades down.
        If cboGroups(Index).SelectedIndex = 0 Then
            optOrder(Index * 2).Enabled = False
            optOrder(Index * 2 + 1).Enabled = False
            optOrder(Index * 2).Checked = True
            If Index < 3 Then
                cboGroups(Index + 1).SelectedIndex = 0
                cboGroups(Index + 1).Enabled = False
            End If
        Else
            optOrder(Index * 2).Enabled = True
            optOrder(Index * 2 + 1).Enabled = True
            ' Choosing a column always resets that level to ascending.
            optOrder(Index * 2).Checked = True
            If Index < 3 Then
                cboGroups(Index + 1).Enabled = True
            End If
        End If
    End Sub


    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub cmdClearAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearAll.Click
        ' Clearing level 0 cascades through the combo handler and clears the later levels.
        cboGroups(0).SelectedIndex = 0
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        mOk = True
        Me.DialogResult = DialogResult.OK
    End Sub


    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim formGraphics As Graphics = e.Graphics
        ' Fills the display area with a diagonal two-colour gradient. The brush is disposed right
        ' after the fill because it holds GDI+ resources.
        Dim fillBrush As LinearGradientBrush = New LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(197, 221, 250), Color.FromArgb(128, 167, 225), LinearGradientMode.ForwardDiagonal)

        formGraphics.FillRectangle(fillBrush, Me.DisplayRectangle)
        fillBrush.Dispose()
    End Sub
End Class
