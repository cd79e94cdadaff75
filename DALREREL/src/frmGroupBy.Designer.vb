<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmGroupBy
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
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
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cboExpand As System.Windows.Forms.ComboBox
	Public WithEvents cmdClearAll As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents _optOrder_7 As System.Windows.Forms.RadioButton
	Public WithEvents _optOrder_6 As System.Windows.Forms.RadioButton
	Public WithEvents _cboGroups_3 As System.Windows.Forms.ComboBox
	Public WithEvents _Frame1_3 As System.Windows.Forms.GroupBox
	Public WithEvents _optOrder_5 As System.Windows.Forms.RadioButton
	Public WithEvents _optOrder_4 As System.Windows.Forms.RadioButton
	Public WithEvents _cboGroups_2 As System.Windows.Forms.ComboBox
	Public WithEvents _Frame1_2 As System.Windows.Forms.GroupBox
	Public WithEvents _cboGroups_1 As System.Windows.Forms.ComboBox
	Public WithEvents _optOrder_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optOrder_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
	Public WithEvents _optOrder_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optOrder_0 As System.Windows.Forms.RadioButton
	Public WithEvents _cboGroups_0 As System.Windows.Forms.ComboBox
	Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents cboGroups As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents optOrder As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGroupBy))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboExpand = New System.Windows.Forms.ComboBox
        Me.cmdClearAll = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me._Frame1_3 = New System.Windows.Forms.GroupBox
        Me._optOrder_7 = New System.Windows.Forms.RadioButton
        Me._optOrder_6 = New System.Windows.Forms.RadioButton
        Me._cboGroups_3 = New System.Windows.Forms.ComboBox
        Me._Frame1_2 = New System.Windows.Forms.GroupBox
        Me._optOrder_5 = New System.Windows.Forms.RadioButton
        Me._optOrder_4 = New System.Windows.Forms.RadioButton
        Me._cboGroups_2 = New System.Windows.Forms.ComboBox
        Me._Frame1_1 = New System.Windows.Forms.GroupBox
        Me._cboGroups_1 = New System.Windows.Forms.ComboBox
        Me._optOrder_2 = New System.Windows.Forms.RadioButton
        Me._optOrder_3 = New System.Windows.Forms.RadioButton
        Me._Frame1_0 = New System.Windows.Forms.GroupBox
        Me._optOrder_1 = New System.Windows.Forms.RadioButton
        Me._optOrder_0 = New System.Windows.Forms.RadioButton
        Me._cboGroups_0 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.cboGroups = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.optOrder = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me._Frame1_3.SuspendLayout()
        Me._Frame1_2.SuspendLayout()
        Me._Frame1_1.SuspendLayout()
        Me._Frame1_0.SuspendLayout()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboExpand
        '
        Me.cboExpand.BackColor = System.Drawing.SystemColors.Window
        Me.cboExpand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboExpand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpand.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboExpand.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboExpand.Items.AddRange(New Object() {"All Expanded", "All Collapsed"})
        Me.cboExpand.Location = New System.Drawing.Point(142, 311)
        Me.cboExpand.Name = "cboExpand"
        Me.cboExpand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboExpand.Size = New System.Drawing.Size(175, 22)
        Me.cboExpand.TabIndex = 19
        '
        'cmdClearAll
        '
        Me.cmdClearAll.BackColor = System.Drawing.Color.Transparent
        Me.cmdClearAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClearAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearAll.Location = New System.Drawing.Point(316, 68)
        Me.cmdClearAll.Name = "cmdClearAll"
        Me.cmdClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearAll.Size = New System.Drawing.Size(80, 22)
        Me.cmdClearAll.TabIndex = 18
        Me.cmdClearAll.Text = "Clear All"
        Me.cmdClearAll.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Transparent
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(316, 42)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(80, 22)
        Me.cmdCancel.TabIndex = 17
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Transparent
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(316, 16)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(80, 22)
        Me.cmdOK.TabIndex = 16
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        '_Frame1_3
        '
        Me._Frame1_3.BackColor = System.Drawing.Color.Transparent
        Me._Frame1_3.Controls.Add(Me._optOrder_7)
        Me._Frame1_3.Controls.Add(Me._optOrder_6)
        Me._Frame1_3.Controls.Add(Me._cboGroups_3)
        Me._Frame1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_3, CType(3, Short))
        Me._Frame1_3.Location = New System.Drawing.Point(32, 237)
        Me._Frame1_3.Name = "_Frame1_3"
        Me._Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_3.Size = New System.Drawing.Size(286, 67)
        Me._Frame1_3.TabIndex = 12
        Me._Frame1_3.TabStop = False
        Me._Frame1_3.Text = "Then by"
        '
        '_optOrder_7
        '
        Me._optOrder_7.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_7.Enabled = False
        Me._optOrder_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_7, CType(7, Short))
        Me._optOrder_7.Location = New System.Drawing.Point(187, 37)
        Me._optOrder_7.Name = "_optOrder_7"
        Me._optOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_7.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_7.TabIndex = 15
        Me._optOrder_7.TabStop = True
        Me._optOrder_7.Text = "Descending"
        Me._optOrder_7.UseVisualStyleBackColor = False
        '
        '_optOrder_6
        '
        Me._optOrder_6.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_6.Checked = True
        Me._optOrder_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_6.Enabled = False
        Me._optOrder_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_6, CType(6, Short))
        Me._optOrder_6.Location = New System.Drawing.Point(187, 15)
        Me._optOrder_6.Name = "_optOrder_6"
        Me._optOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_6.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_6.TabIndex = 14
        Me._optOrder_6.TabStop = True
        Me._optOrder_6.Text = "Ascending"
        Me._optOrder_6.UseVisualStyleBackColor = False
        '
        '_cboGroups_3
        '
        Me._cboGroups_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboGroups_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGroups_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboGroups_3.Enabled = False
        Me._cboGroups_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGroups_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGroups.SetIndex(Me._cboGroups_3, CType(3, Short))
        Me._cboGroups_3.Location = New System.Drawing.Point(9, 19)
        Me._cboGroups_3.Name = "_cboGroups_3"
        Me._cboGroups_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGroups_3.Size = New System.Drawing.Size(173, 22)
        Me._cboGroups_3.TabIndex = 13
        '
        '_Frame1_2
        '
        Me._Frame1_2.BackColor = System.Drawing.Color.Transparent
        Me._Frame1_2.Controls.Add(Me._optOrder_5)
        Me._Frame1_2.Controls.Add(Me._optOrder_4)
        Me._Frame1_2.Controls.Add(Me._cboGroups_2)
        Me._Frame1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_2, CType(2, Short))
        Me._Frame1_2.Location = New System.Drawing.Point(24, 162)
        Me._Frame1_2.Name = "_Frame1_2"
        Me._Frame1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_2.Size = New System.Drawing.Size(286, 67)
        Me._Frame1_2.TabIndex = 8
        Me._Frame1_2.TabStop = False
        Me._Frame1_2.Text = "Then by"
        '
        '_optOrder_5
        '
        Me._optOrder_5.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_5.Enabled = False
        Me._optOrder_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_5, CType(5, Short))
        Me._optOrder_5.Location = New System.Drawing.Point(187, 37)
        Me._optOrder_5.Name = "_optOrder_5"
        Me._optOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_5.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_5.TabIndex = 11
        Me._optOrder_5.TabStop = True
        Me._optOrder_5.Text = "Descending"
        Me._optOrder_5.UseVisualStyleBackColor = False
        '
        '_optOrder_4
        '
        Me._optOrder_4.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_4.Checked = True
        Me._optOrder_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_4.Enabled = False
        Me._optOrder_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_4, CType(4, Short))
        Me._optOrder_4.Location = New System.Drawing.Point(188, 15)
        Me._optOrder_4.Name = "_optOrder_4"
        Me._optOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_4.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_4.TabIndex = 10
        Me._optOrder_4.TabStop = True
        Me._optOrder_4.Text = "Ascending"
        Me._optOrder_4.UseVisualStyleBackColor = False
        '
        '_cboGroups_2
        '
        Me._cboGroups_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboGroups_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGroups_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboGroups_2.Enabled = False
        Me._cboGroups_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGroups_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGroups.SetIndex(Me._cboGroups_2, CType(2, Short))
        Me._cboGroups_2.Location = New System.Drawing.Point(9, 19)
        Me._cboGroups_2.Name = "_cboGroups_2"
        Me._cboGroups_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGroups_2.Size = New System.Drawing.Size(173, 22)
        Me._cboGroups_2.TabIndex = 9
        '
        '_Frame1_1
        '
        Me._Frame1_1.BackColor = System.Drawing.Color.Transparent
        Me._Frame1_1.Controls.Add(Me._cboGroups_1)
        Me._Frame1_1.Controls.Add(Me._optOrder_2)
        Me._Frame1_1.Controls.Add(Me._optOrder_3)
        Me._Frame1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_1, CType(1, Short))
        Me._Frame1_1.Location = New System.Drawing.Point(16, 86)
        Me._Frame1_1.Name = "_Frame1_1"
        Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_1.Size = New System.Drawing.Size(286, 67)
        Me._Frame1_1.TabIndex = 4
        Me._Frame1_1.TabStop = False
        Me._Frame1_1.Text = "Then by"
        '
        '_cboGroups_1
        '
        Me._cboGroups_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboGroups_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGroups_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboGroups_1.Enabled = False
        Me._cboGroups_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGroups_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGroups.SetIndex(Me._cboGroups_1, CType(1, Short))
        Me._cboGroups_1.Location = New System.Drawing.Point(9, 19)
        Me._cboGroups_1.Name = "_cboGroups_1"
        Me._cboGroups_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGroups_1.Size = New System.Drawing.Size(173, 22)
        Me._cboGroups_1.TabIndex = 7
        '
        '_optOrder_2
        '
        Me._optOrder_2.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_2.Checked = True
        Me._optOrder_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_2.Enabled = False
        Me._optOrder_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_2, CType(2, Short))
        Me._optOrder_2.Location = New System.Drawing.Point(187, 15)
        Me._optOrder_2.Name = "_optOrder_2"
        Me._optOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_2.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_2.TabIndex = 6
        Me._optOrder_2.TabStop = True
        Me._optOrder_2.Text = "Ascending"
        Me._optOrder_2.UseVisualStyleBackColor = False
        '
        '_optOrder_3
        '
        Me._optOrder_3.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_3.Enabled = False
        Me._optOrder_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_3, CType(3, Short))
        Me._optOrder_3.Location = New System.Drawing.Point(186, 37)
        Me._optOrder_3.Name = "_optOrder_3"
        Me._optOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_3.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_3.TabIndex = 5
        Me._optOrder_3.TabStop = True
        Me._optOrder_3.Text = "Descending"
        Me._optOrder_3.UseVisualStyleBackColor = False
        '
        '_Frame1_0
        '
        Me._Frame1_0.BackColor = System.Drawing.Color.Transparent
        Me._Frame1_0.Controls.Add(Me._optOrder_1)
        Me._Frame1_0.Controls.Add(Me._optOrder_0)
        Me._Frame1_0.Controls.Add(Me._cboGroups_0)
        Me._Frame1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
        Me._Frame1_0.Location = New System.Drawing.Point(8, 10)
        Me._Frame1_0.Name = "_Frame1_0"
        Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_0.Size = New System.Drawing.Size(286, 67)
        Me._Frame1_0.TabIndex = 0
        Me._Frame1_0.TabStop = False
        Me._Frame1_0.Text = "Group Items by"
        '
        '_optOrder_1
        '
        Me._optOrder_1.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_1.Enabled = False
        Me._optOrder_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_1, CType(1, Short))
        Me._optOrder_1.Location = New System.Drawing.Point(187, 37)
        Me._optOrder_1.Name = "_optOrder_1"
        Me._optOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_1.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_1.TabIndex = 3
        Me._optOrder_1.TabStop = True
        Me._optOrder_1.Text = "Descending"
        Me._optOrder_1.UseVisualStyleBackColor = False
        '
        '_optOrder_0
        '
        Me._optOrder_0.BackColor = System.Drawing.Color.Transparent
        Me._optOrder_0.Checked = True
        Me._optOrder_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_0.Enabled = False
        Me._optOrder_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._optOrder_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOrder.SetIndex(Me._optOrder_0, CType(0, Short))
        Me._optOrder_0.Location = New System.Drawing.Point(187, 15)
        Me._optOrder_0.Name = "_optOrder_0"
        Me._optOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_0.Size = New System.Drawing.Size(88, 17)
        Me._optOrder_0.TabIndex = 2
        Me._optOrder_0.TabStop = True
        Me._optOrder_0.Text = "Ascending"
        Me._optOrder_0.UseVisualStyleBackColor = False
        '
        '_cboGroups_0
        '
        Me._cboGroups_0.BackColor = System.Drawing.Color.White
        Me._cboGroups_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGroups_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboGroups_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGroups_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGroups.SetIndex(Me._cboGroups_0, CType(0, Short))
        Me._cboGroups_0.Location = New System.Drawing.Point(9, 19)
        Me._cboGroups_0.Name = "_cboGroups_0"
        Me._cboGroups_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGroups_0.Size = New System.Drawing.Size(173, 22)
        Me._cboGroups_0.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(36, 314)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(90, 14)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Expand/Collapse:"
        '
        'frmGroupBy
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(401, 343)
        Me.Controls.Add(Me.cboExpand)
        Me.Controls.Add(Me.cmdClearAll)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me._Frame1_3)
        Me.Controls.Add(Me._Frame1_2)
        Me.Controls.Add(Me._Frame1_1)
        Me.Controls.Add(Me._Frame1_0)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(271, 165)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGroupBy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Group By"
        Me._Frame1_3.ResumeLayout(False)
        Me._Frame1_2.ResumeLayout(False)
        Me._Frame1_1.ResumeLayout(False)
        Me._Frame1_0.ResumeLayout(False)
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
