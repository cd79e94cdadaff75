Option Strict Off
Option Explicit On
Imports Janus.Windows.GridEX

''' <summary>
''' Show Fields dialog: lists the columns of the grid's root table with a check box for each
''' column's Visible, and applies the checks to the grid when OK is pressed.
''' </summary>
Public Class frmShowFieldsNet
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstFields As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lstFields = New System.Windows.Forms.CheckedListBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lstFields.CheckOnClick = True
        Me.lstFields.Location = New System.Drawing.Point(8, 8)
        Me.lstFields.Name = "lstFields"
        Me.lstFields.Size = New System.Drawing.Size(240, 304)
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(256, 8)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 24)
        Me.cmdOK.Text = "OK"
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(256, 40)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 24)
        Me.cmdCancel.Text = "Cancel"
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(344, 320)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstFields, Me.cmdOK, Me.cmdCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShowFieldsNet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Show Fields"
    End Sub

    ''' <summary>
    ''' Shows the grid's columns modally; on OK sets each column's Visible from its check box and
    ''' returns True, on Cancel leaves the grid as it is and returns False.
    ''' </summary>
    Public Function ShowFields(ByRef grid As GridEX) As Boolean
        Dim columns As GridEXColumnCollection = grid.RootTable.Columns
        Dim i As Integer
        Dim name As String
        lstFields.Items.Clear()
        For i = 0 To columns.Count - 1
            name = columns(i).Caption
            If name = "" Then name = columns(i).DataMember
            lstFields.Items.Add(name, columns(i).Visible)
        Next i
        If Me.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return False
        For i = 0 To columns.Count - 1
            columns(i).Visible = lstFields.GetItemChecked(i)
        Next i
        Return True
    End Function

End Class
