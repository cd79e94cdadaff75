<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSummaryNet
#Region "Windows Form Designer generated code "
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSummaryNet))
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmdFields = New System.Windows.Forms.Button
        Me.lblFields = New System.Windows.Forms.TextBox
        Me.cmdSort = New System.Windows.Forms.Button
        Me.cmdGroup = New System.Windows.Forms.Button
        Me.lblSort = New System.Windows.Forms.Label
        Me.lblGroups = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.formatButton = New System.Windows.Forms.Button
        Me.customizeButton = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me.cmdFields)
        Me.Frame1.Controls.Add(Me.lblFields)
        Me.Frame1.Controls.Add(Me.cmdSort)
        Me.Frame1.Controls.Add(Me.cmdGroup)
        Me.Frame1.Controls.Add(Me.lblSort)
        Me.Frame1.Controls.Add(Me.lblGroups)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 32)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(400, 144)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Description"
        '
        'cmdFields
        '
        Me.cmdFields.BackColor = System.Drawing.Color.Transparent
        Me.cmdFields.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFields.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFields.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFields.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFields.Image = CType(resources.GetObject("cmdFields.Image"), System.Drawing.Image)
        Me.cmdFields.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFields.Location = New System.Drawing.Point(16, 24)
        Me.cmdFields.Name = "cmdFields"
        Me.cmdFields.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFields.Size = New System.Drawing.Size(83, 23)
        Me.cmdFields.TabIndex = 12
        Me.cmdFields.Text = "Fields..."
        '
        'lblFields
        '
        Me.lblFields.BackColor = System.Drawing.SystemColors.Window
        Me.lblFields.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblFields.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFields.Location = New System.Drawing.Point(112, 24)
        Me.lblFields.Multiline = True
        Me.lblFields.Name = "lblFields"
        Me.lblFields.ReadOnly = True
        Me.lblFields.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblFields.Size = New System.Drawing.Size(272, 20)
        Me.lblFields.TabIndex = 11
        Me.lblFields.Text = ""
        '
        'cmdSort
        '
        Me.cmdSort.BackColor = System.Drawing.Color.Transparent
        Me.cmdSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSort.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSort.Image = CType(resources.GetObject("cmdSort.Image"), System.Drawing.Image)
        Me.cmdSort.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSort.Location = New System.Drawing.Point(16, 97)
        Me.cmdSort.Name = "cmdSort"
        Me.cmdSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSort.Size = New System.Drawing.Size(83, 23)
        Me.cmdSort.TabIndex = 4
        Me.cmdSort.Text = "Sort..."
        '
        'cmdGroup
        '
        Me.cmdGroup.BackColor = System.Drawing.Color.Transparent
        Me.cmdGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGroup.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGroup.Image = CType(resources.GetObject("cmdGroup.Image"), System.Drawing.Image)
        Me.cmdGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGroup.Location = New System.Drawing.Point(16, 62)
        Me.cmdGroup.Name = "cmdGroup"
        Me.cmdGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGroup.Size = New System.Drawing.Size(83, 23)
        Me.cmdGroup.TabIndex = 3
        Me.cmdGroup.Text = "     Group By..."
        Me.cmdGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSort
        '
        Me.lblSort.BackColor = System.Drawing.Color.Transparent
        Me.lblSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSort.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSort.Location = New System.Drawing.Point(100, 97)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSort.Size = New System.Drawing.Size(278, 26)
        Me.lblSort.TabIndex = 9
        '
        'lblGroups
        '
        Me.lblGroups.BackColor = System.Drawing.Color.Transparent
        Me.lblGroups.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGroups.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroups.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGroups.Location = New System.Drawing.Point(100, 62)
        Me.lblGroups.Name = "lblGroups"
        Me.lblGroups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGroups.Size = New System.Drawing.Size(278, 26)
        Me.lblGroups.TabIndex = 8
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Transparent
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(168, 184)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(83, 23)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        '
        'formatButton
        '
        Me.formatButton.BackColor = System.Drawing.Color.Transparent
        Me.formatButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.formatButton.Location = New System.Drawing.Point(152, 8)
        Me.formatButton.Name = "formatButton"
        Me.formatButton.Size = New System.Drawing.Size(100, 20)
        Me.formatButton.TabIndex = 15
        Me.formatButton.Text = "Format Styles..."
        '
        'customizeButton
        '
        Me.customizeButton.BackColor = System.Drawing.Color.Transparent
        Me.customizeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customizeButton.Location = New System.Drawing.Point(8, 8)
        Me.customizeButton.Name = "customizeButton"
        Me.customizeButton.Size = New System.Drawing.Size(136, 20)
        Me.customizeButton.TabIndex = 14
        Me.customizeButton.Text = "Customize Appearance..."
        '
        'frmSummaryNet
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(416, 213)
        Me.ControlBox = False
        Me.Controls.Add(Me.formatButton)
        Me.Controls.Add(Me.customizeButton)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Frame1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSummaryNet"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Format Grid"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdSort As System.Windows.Forms.Button
    Public WithEvents cmdGroup As System.Windows.Forms.Button
    Public WithEvents lblSort As System.Windows.Forms.Label
    Public WithEvents lblGroups As System.Windows.Forms.Label
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents formatButton As System.Windows.Forms.Button
    Friend WithEvents customizeButton As System.Windows.Forms.Button
    Friend WithEvents lblFields As System.Windows.Forms.TextBox
    Public WithEvents cmdFields As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
#End Region 
End Class
