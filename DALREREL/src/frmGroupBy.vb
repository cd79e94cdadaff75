''' <summary>
''' Lets the user choose up to four grouping columns, each with an ascending or descending order,
''' for the root table of a GridEX grid. GroupGrid fills the four combo boxes with "(None)" plus
''' every non-image column's DataMember, preloads the grid's current groups, and shows the form
''' modally. If OK was pressed and the choices differ from the existing groups, it rebuilds the
''' groups. The combo boxes are chained: choosing "(None)" at one level clears and disables every
''' later level, so the chosen groups stay contiguous. Each level i owns the option pair
''' optOrder(i*2) for ascending and optOrder(i*2+1) for descending.
''' </summary>
Friend Class frmGroupBy
	Inherits System.Windows.Forms.Form
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmGroupBy
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Creates a new form when none exists or the previous one has been disposed, so a closed
	''' dialog is never reused.
	''' </summary>
	Public Shared Property DefInstance() As frmGroupBy
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmGroupBy()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmGroupBy)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	''' <summary>
	''' Only cmdOK_Click sets this to True, and GroupGrid resets it before showing the form, so
	''' closing the form any other way leaves the groups unchanged.
	''' </summary>
	Private m_OK As Boolean
	

    Private Sub cboGroups_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGroups.SelectedIndexChanged
        Dim Index As Short = cboGroups.GetIndex(eventSender)

        ' Setting the next combo to index 0 raises this handler again for that level, which
        ' cascades down to level 3. For example, choosing "(None)" at level 1 clears levels 2 and
        ' 3.
        If cboGroups(Index).SelectedIndex = 0 Then
            optOrder(Index * 2).Enabled = False
            optOrder((Index * 2) + 1).Enabled = False
            optOrder(Index * 2).Checked = True
            ' Level 3 is the last combo and has no follower to update.
            If Index < 3 Then
                cboGroups(Index + 1).SelectedIndex = 0
                cboGroups(Index + 1).Enabled = False
            End If
        Else
            optOrder(Index * 2).Enabled = True
            optOrder((Index * 2) + 1).Enabled = True
            ' Choosing any column resets that level's order to ascending.
            optOrder(Index * 2).Checked = True
            If Index < 3 Then
                cboGroups(Index + 1).Enabled = True
            End If
        End If
    End Sub
	
	Public Sub GroupGrid(ByRef grid As Janus.Windows.GridEX.GridEX)
		
		Dim groups As Janus.Windows.GridEX.GridEXGroupCollection
		Dim columns As Janus.Windows.GridEX.GridEXColumnCollection
        Dim group As Janus.Windows.GridEX.GridEXGroup
        Dim column As Janus.Windows.GridEX.GridEXColumn
		Dim i As Short
		
		Dim MustReGroup As Boolean
		
		cboExpand.SelectedIndex = 0
		
		' Item 0 of every combo is "(None)", so a SelectedIndex of 0 means "no group" at that
		' level in all checks below.
		For i = 0 To 3
			cboGroups(i).Items.Add("(None)")
		Next 
		
		columns = grid.RootTable.Columns
		
        For i = 0 To columns.Count - 1
            column = columns.Item(i)
            If column.ColumnType <> Janus.Windows.GridEX.ColumnType.Image Then
                For j As Integer = 0 To 3
                    cboGroups(j).Items.Add(column.DataMember)
                Next
            End If
        Next
		
		' This triggers the cascade that disables levels 1 to 3 before the existing groups
		' re-enable them.
		cboGroups(0).SelectedIndex = 0
		
		For i = 0 To grid.RootTable.Groups.Count - 1
			
			group = grid.RootTable.Groups.Item(i)
			' Setting Text selects the matching item, which fires the handler and checks
			' ascending. For that reason, the stored order is applied after this line.
			cboGroups(i).Text = columns(group.Column.Index).DataMember
			If group.SortOrder = Janus.Windows.GridEX.SortOrder.Ascending Then
				optOrder(i * 2).Checked = True
			Else
				optOrder((i * 2) + 1).Checked = True
			End If
		Next 
		
		m_OK = False
		
		Me.ShowDialog()
		
		groups = grid.RootTable.Groups
		
		If m_OK Then
			
            ' Any difference sets MustReGroup. For example, the grid has one group and the user
            ' picks two columns: at i=1, groups.Count is 1, which is less than 2, so the grid is
            ' regrouped.
            For i = 0 To 3
                If cboGroups(i).SelectedIndex = 0 Then
                    If groups.Count > i Then
                        MustReGroup = True
                        Exit For
                    Else
                        'Do Nothing
                    End If
                Else
                    If groups.Count >= i + 1 Then
                        group = groups.Item(i)
                        If group.Column.DataMember <> cboGroups(i).Text Then
                            MustReGroup = True
                            Exit For
                        Else
                            If optOrder(i * 2).Checked Then
                                If group.SortOrder <> Janus.Windows.GridEX.SortOrder.Ascending Then
                                    MustReGroup = True
                                    Exit For
                                End If
                            Else
                                If group.SortOrder <> Janus.Windows.GridEX.SortOrder.Descending Then
                                    MustReGroup = True
                                    Exit For
                                End If
                            End If
                        End If
                    Else
                        MustReGroup = True
                        Exit For
                    End If
                End If
            Next
		End If
		
		If MustReGroup Then
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			' The groups are rebuilt from scratch in combo order, and each column is looked up by
			' the selected item's text.
			groups.Clear()
			For i = 0 To 3
				If cboGroups(i).SelectedIndex <> 0 Then
                    groups.Add(New Janus.Windows.GridEX.GridEXGroup(columns.Item(cboGroups(i).SelectedItem) _
                    , IIf(optOrder(i * 2).Checked, Janus.Windows.GridEX.SortOrder.Ascending, Janus.Windows.GridEX.SortOrder.Descending)))
                End If
            Next
			grid.Refresh()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		End If
		
		' ShowDialog has already returned by this point, so Close only disposes the form, and the
		' next DefInstance call creates a fresh one.
		Me.Close()
	End Sub
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' Setting DialogResult ends ShowDialog while m_OK stays False.
		Me.DialogResult = DialogResult.Cancel
	End Sub

    Private Sub cmdClearAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearAll.Click
        ' Resetting only the first level clears all the others through the cascade.
        cboGroups(0).SelectedIndex = 0
    End Sub

	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		m_OK = True
        Me.DialogResult = DialogResult.OK
	End Sub
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim lgBrush As System.Drawing.Drawing2D.LinearGradientBrush
        ' The gradient is rebuilt on each paint to cover the current display rectangle and is
        ' disposed right after use.
        lgBrush = New System.Drawing.Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(197, 221, 250), Color.FromArgb(128, 167, 225), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
        g.FillRectangle(lgBrush, Me.DisplayRectangle)
        lgBrush.Dispose()
    End Sub
End Class
