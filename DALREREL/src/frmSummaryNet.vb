' Shows a modal summary of a Janus GridEX passed in by the caller: its visible column captions,
' its grouping columns and its sort keys, each with a direction. The user can open other dialogs
' from here to change these settings. ShowSummary stores the grid in a form-level field, fills the
' three labels, then blocks in ShowDialog. The editing handlers read that field, so they only work
' while the dialog is open. After the field, group and sort dialogs return, the matching label is
' rebuilt from the grid.
Option Strict Off
Option Explicit On
Imports Janus.Windows.GridEX
Public Class frmSummaryNet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid being summarized. ShowSummary sets it and clears it to Nothing once the dialog closes,
    ''' and the handlers assume it is set.
    ''' </summary>
    Dim M_GRIDEX As Janus.Windows.GridEX.GridEX
    Private Sub cmdFields_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim frmShowFields As New frmShowFieldsNet


        If frmShowFields.ShowFields(M_GRIDEX) Then
            LoadFieldNames()
        End If
    End Sub

    Public Sub ShowSummary(ByRef gr As Janus.Windows.GridEX.GridEX)
        Dim settingsTitle As String
        M_GRIDEX = gr
        LoadFieldNames()
        LoadGroupNames()
        LoadSortNames()
        settingsTitle = "Fonts and other "
        ' In card view the Group button is disabled, so grouping can only be changed from table
        ' view.
        If gr.View = Janus.Windows.GridEX.View.CardView Then
            settingsTitle = settingsTitle & "Card"
            cmdGroup.Enabled = False
        Else
            settingsTitle = settingsTitle & "Table"
        End If
        settingsTitle = settingsTitle & " View settings"

        ' ShowDialog blocks until cmdOK sets DialogResult. Only after that is the grid reference
        ' cleared and the form closed.
        Me.ShowDialog()
        M_GRIDEX = Nothing
        Me.Close()

    End Sub

    ''' <summary>
    ''' Joins the captions of the visible root-table columns with ", " and then drops the trailing
    ''' separator. Unlike groups and sorts, no visible columns leaves the label empty rather than
    ''' "None".
    ''' </summary>
    Private Sub LoadFieldNames()
        Dim fieldNames As String = ""
        Dim gc As Janus.Windows.GridEX.GridEXColumn
        For Each gc In M_GRIDEX.RootTable.Columns
            If gc.Visible Then
                fieldNames = fieldNames & gc.Caption & ", "
            End If
        Next
        If fieldNames <> "" Then
            ' Visible columns A and B build "A, B, " (length 6), and Left with 6 - 2 = 4 gives "A,
            ' B".
            fieldNames = Microsoft.VisualBasic.Left(fieldNames, Len(fieldNames) - 2)
        End If
        lblFields.Text = fieldNames
    End Sub

    Private Sub LoadGroupNames()
        Dim groupNames As String = ""
        Dim gg As Janus.Windows.GridEX.GridEXGroup
        Dim gc As Janus.Windows.GridEX.GridEXColumn
        For Each gg In M_GRIDEX.RootTable.Groups
            ' Looks up the grouped column by index in the root table's Columns collection and
            ' labels it with that column's caption.
            gc = M_GRIDEX.RootTable.Columns(gg.Column.Index)
            groupNames = groupNames & gc.Caption
            ' Any sort order other than Ascending is labelled descending.
            If gg.SortOrder = Janus.Windows.GridEX.SortOrder.Ascending Then
                groupNames = groupNames & " (ascending), "
            Else
                groupNames = groupNames & " (descending), "
            End If

        Next
        ' No groups shows "None"; otherwise the trailing ", " is trimmed the same way as for
        ' fields.
        If groupNames = "" Then
            groupNames = "None"
        Else
            groupNames = Microsoft.VisualBasic.Left(groupNames, Len(groupNames) - 2)
        End If
        lblGroups.Text = groupNames
    End Sub
    ''' <summary>
    ''' Builds the sort label with the same pattern as LoadGroupNames, but over the root table's
    ''' SortKeys.
    ''' </summary>
    Private Sub LoadSortNames()
        Dim sortNames As String = ""
        Dim gs As Janus.Windows.GridEX.GridEXSortKey
        Dim gc As Janus.Windows.GridEX.GridEXColumn
        For Each gs In M_GRIDEX.RootTable.SortKeys
            gc = M_GRIDEX.RootTable.Columns(gs.Column.Index)
            sortNames = sortNames & gc.Caption
            If gs.SortOrder = Janus.Windows.GridEX.SortOrder.Ascending Then
                sortNames = sortNames & " (ascending), "
            Else
                sortNames = sortNames & " (descending), "
            End If

        Next
        If sortNames = "" Then
            sortNames = "None"
        Else
            sortNames = Microsoft.VisualBasic.Left(sortNames, Len(sortNames) - 2)
        End If
        Me.lblSort.Text = sortNames
    End Sub

 
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Setting DialogResult ends ShowDialog, which returns control to ShowSummary for cleanup.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub cmdFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If M_GRIDEX.View <> Janus.Windows.GridEX.View.CardView Then

        End If
    End Sub


    Private Sub customizeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customizeButton.Click
       
        ' Opened modeless with Show, so this handler returns at once and no summary label is
        ' refreshed.
        Dim dialog As New AppearanceDialog
        dialog.Grid = M_GRIDEX
        dialog.Show()
    End Sub

    Private Sub formatButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles formatButton.Click
        
        Dim dialog As New FormatStyles
        dialog.Grid = M_GRIDEX
        dialog.Show()
    End Sub

    Private Sub cmdGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGroup.Click

        Dim dialog As New frmGroupBy
        ' The group label is rebuilt right after GroupGrid returns, so it reflects any grouping
        ' that call changed.
        dialog.GroupGrid(M_GRIDEX)
        LoadGroupNames()
    End Sub


    Private Sub cmdSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSort.Click

        Dim dialog As New frmSort
        dialog.SortGrid(M_GRIDEX)
        LoadSortNames()
    End Sub

    Private Sub cmdFields_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFields.Click
        Dim frmShowFields As New frmShowFieldsNet
        ' The Boolean from ShowFields is ignored here, so the field list is reloaded whatever the
        ' user chose.
        frmShowFields.ShowFields(M_GRIDEX)
        LoadFieldNames()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim b As System.Drawing.Drawing2D.LinearGradientBrush
        ' Fills the client area with a diagonal light-to-darker blue gradient. The brush is
        ' disposed after the fill because it holds a GDI+ resource.
        b = New System.Drawing.Drawing2D.LinearGradientBrush(Me.DisplayRectangle, Color.FromArgb(197, 221, 250), Color.FromArgb(128, 167, 225), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
        g.FillRectangle(b, Me.DisplayRectangle)
        b.Dispose()

    End Sub


End Class
