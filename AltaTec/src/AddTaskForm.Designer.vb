<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddTaskForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddTaskForm))
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelProject = New System.Windows.Forms.Label
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPageDetails = New Janus.Windows.UI.Tab.UITabPage
        Me.cbStatus = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.PUBDataSet = New AltaTec.PUBDataSet
        Me.cbPriority = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.cbAssignedTo = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.PUBUsersDataSet = New AltaTec.PUBUsersDataSet
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.cbRemindTime = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.cbRemindDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.ckReminder = New Janus.Windows.EditControls.UICheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbDueTime = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.cbDueDate = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtDescription = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSummary = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.LabelProgress = New System.Windows.Forms.Label
        Me.GetUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetUsersTableAdapter = New AltaTec.PUBUsersDataSetTableAdapters.GetUsersTableAdapter
        Me.GetPrioritiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetPrioritiesTableAdapter = New AltaTec.PUBDataSetTableAdapters.GetPrioritiesTableAdapter
        Me.GetStatusesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetStatusesTableAdapter = New AltaTec.PUBDataSetTableAdapters.GetStatusesTableAdapter
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPageDetails.SuspendLayout()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBUsersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetPrioritiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetStatusesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(429, 50)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LabelProject
        '
        Me.LabelProject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProject.Location = New System.Drawing.Point(120, 16)
        Me.LabelProject.Name = "LabelProject"
        Me.LabelProject.Size = New System.Drawing.Size(248, 23)
        Me.LabelProject.TabIndex = 1
        '
        'UiTab1
        '
        Me.UiTab1.Controls.Add(Me.UiTabPageDetails)
        Me.UiTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTab1.Location = New System.Drawing.Point(0, 50)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(429, 319)
        Me.UiTab1.TabIndex = 2
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageDetails})
        Me.UiTab1.UseThemes = False
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPageDetails
        '
        Me.UiTabPageDetails.Controls.Add(Me.cbStatus)
        Me.UiTabPageDetails.Controls.Add(Me.cbPriority)
        Me.UiTabPageDetails.Controls.Add(Me.cbAssignedTo)
        Me.UiTabPageDetails.Controls.Add(Me.PictureBox2)
        Me.UiTabPageDetails.Controls.Add(Me.cbRemindTime)
        Me.UiTabPageDetails.Controls.Add(Me.cbRemindDate)
        Me.UiTabPageDetails.Controls.Add(Me.ckReminder)
        Me.UiTabPageDetails.Controls.Add(Me.Label2)
        Me.UiTabPageDetails.Controls.Add(Me.cbDueTime)
        Me.UiTabPageDetails.Controls.Add(Me.cbDueDate)
        Me.UiTabPageDetails.Controls.Add(Me.Label7)
        Me.UiTabPageDetails.Controls.Add(Me.Label6)
        Me.UiTabPageDetails.Controls.Add(Me.txtDescription)
        Me.UiTabPageDetails.Controls.Add(Me.Label5)
        Me.UiTabPageDetails.Controls.Add(Me.txtSummary)
        Me.UiTabPageDetails.Controls.Add(Me.Label4)
        Me.UiTabPageDetails.Controls.Add(Me.Label3)
        Me.UiTabPageDetails.Controls.Add(Me.Label1)
        Me.UiTabPageDetails.Controls.Add(Me.btnCancel)
        Me.UiTabPageDetails.Controls.Add(Me.btnOK)
        Me.UiTabPageDetails.Controls.Add(Me.TrackBar1)
        Me.UiTabPageDetails.Controls.Add(Me.LabelProgress)
        Me.UiTabPageDetails.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageDetails.Name = "UiTabPageDetails"
        Me.UiTabPageDetails.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.UiTabPageDetails.Size = New System.Drawing.Size(427, 297)
        Me.UiTabPageDetails.TabIndex = 0
        Me.UiTabPageDetails.Text = "Details"
        Me.UiTabPageDetails.ToolTipText = "50%"
        '
        'cbStatus
        '
        Me.cbStatus.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.cbStatus.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.cbStatus.DataMember = "GetStatuses"
        Me.cbStatus.DataSource = Me.PUBDataSet
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.cbStatus.DesignTimeLayout = GridEXLayout1
        Me.cbStatus.DisplayMember = "StatusText"
        Me.cbStatus.Location = New System.Drawing.Point(248, 80)
        Me.cbStatus.Name = "cbStatus"
        Me.cbStatus.SelectedIndex = -1
        Me.cbStatus.SelectedItem = Nothing
        Me.cbStatus.Size = New System.Drawing.Size(155, 20)
        Me.cbStatus.TabIndex = 26
        Me.cbStatus.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cbStatus.Value = Nothing
        Me.cbStatus.ValueMember = "StatusID"
        Me.cbStatus.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PUBDataSet
        '
        Me.PUBDataSet.DataSetName = "PUBDataSet"
        Me.PUBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbPriority
        '
        Me.cbPriority.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.cbPriority.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.cbPriority.DataMember = "GetPriorities"
        Me.cbPriority.DataSource = Me.PUBDataSet
        GridEXLayout2.LayoutString = resources.GetString("GridEXLayout2.LayoutString")
        Me.cbPriority.DesignTimeLayout = GridEXLayout2
        Me.cbPriority.DisplayMember = "PriorityText"
        Me.cbPriority.Location = New System.Drawing.Point(64, 80)
        Me.cbPriority.Name = "cbPriority"
        Me.cbPriority.SelectedIndex = -1
        Me.cbPriority.SelectedItem = Nothing
        Me.cbPriority.Size = New System.Drawing.Size(112, 20)
        Me.cbPriority.TabIndex = 25
        Me.cbPriority.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cbPriority.Value = Nothing
        Me.cbPriority.ValueMember = "PriorityID"
        Me.cbPriority.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cbAssignedTo
        '
        Me.cbAssignedTo.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.cbAssignedTo.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.cbAssignedTo.DataMember = "GetUsers"
        Me.cbAssignedTo.DataSource = Me.PUBUsersDataSet
        GridEXLayout3.LayoutString = resources.GetString("GridEXLayout3.LayoutString")
        Me.cbAssignedTo.DesignTimeLayout = GridEXLayout3
        Me.cbAssignedTo.DisplayMember = "UserFullName"
        Me.cbAssignedTo.Location = New System.Drawing.Point(248, 14)
        Me.cbAssignedTo.Name = "cbAssignedTo"
        Me.cbAssignedTo.SelectedIndex = -1
        Me.cbAssignedTo.SelectedItem = Nothing
        Me.cbAssignedTo.Size = New System.Drawing.Size(155, 20)
        Me.cbAssignedTo.TabIndex = 24
        Me.cbAssignedTo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cbAssignedTo.Value = Nothing
        Me.cbAssignedTo.ValueMember = "UserID"
        Me.cbAssignedTo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PUBUsersDataSet
        '
        Me.PUBUsersDataSet.DataSetName = "PUBUsersDataSet"
        Me.PUBUsersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(47, 228)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 24)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'cbRemindTime
        '
        Me.cbRemindTime.DateFormat = Janus.Windows.CalendarCombo.DateFormat.Time
        '
        '
        '
        Me.cbRemindTime.DropDownCalendar.Location = New System.Drawing.Point(0, 0)
        Me.cbRemindTime.DropDownCalendar.Name = ""
        Me.cbRemindTime.DropDownCalendar.Size = New System.Drawing.Size(170, 140)
        Me.cbRemindTime.DropDownCalendar.TabIndex = 0
        Me.cbRemindTime.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cbRemindTime.Location = New System.Drawing.Point(80, 256)
        Me.cbRemindTime.Name = "cbRemindTime"
        Me.cbRemindTime.ShowDropDown = False
        Me.cbRemindTime.ShowTodayButton = False
        Me.cbRemindTime.ShowUpDown = True
        Me.cbRemindTime.Size = New System.Drawing.Size(112, 20)
        Me.cbRemindTime.TabIndex = 22
        Me.cbRemindTime.ThemedAreas = Janus.Windows.CalendarCombo.ThemedArea.None
        Me.cbRemindTime.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'cbRemindDate
        '
        '
        '
        '
        Me.cbRemindDate.DropDownCalendar.Location = New System.Drawing.Point(0, 0)
        Me.cbRemindDate.DropDownCalendar.Name = ""
        Me.cbRemindDate.DropDownCalendar.Size = New System.Drawing.Size(170, 173)
        Me.cbRemindDate.DropDownCalendar.TabIndex = 0
        Me.cbRemindDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cbRemindDate.Location = New System.Drawing.Point(80, 232)
        Me.cbRemindDate.Name = "cbRemindDate"
        Me.cbRemindDate.Size = New System.Drawing.Size(96, 20)
        Me.cbRemindDate.TabIndex = 21
        Me.cbRemindDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'ckReminder
        '
        Me.ckReminder.Location = New System.Drawing.Point(8, 256)
        Me.ckReminder.Name = "ckReminder"
        Me.ckReminder.Size = New System.Drawing.Size(104, 23)
        Me.ckReminder.TabIndex = 20
        Me.ckReminder.Text = "Reminder"
        Me.ckReminder.UseThemes = False
        Me.ckReminder.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Time"
        '
        'cbDueTime
        '
        Me.cbDueTime.DateFormat = Janus.Windows.CalendarCombo.DateFormat.Time
        '
        '
        '
        Me.cbDueTime.DropDownCalendar.Location = New System.Drawing.Point(0, 0)
        Me.cbDueTime.DropDownCalendar.Name = ""
        Me.cbDueTime.DropDownCalendar.Size = New System.Drawing.Size(170, 140)
        Me.cbDueTime.DropDownCalendar.TabIndex = 0
        Me.cbDueTime.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cbDueTime.Location = New System.Drawing.Point(64, 40)
        Me.cbDueTime.Name = "cbDueTime"
        Me.cbDueTime.ShowDropDown = False
        Me.cbDueTime.ShowTodayButton = False
        Me.cbDueTime.ShowUpDown = True
        Me.cbDueTime.Size = New System.Drawing.Size(112, 20)
        Me.cbDueTime.TabIndex = 18
        Me.cbDueTime.ThemedAreas = Janus.Windows.CalendarCombo.ThemedArea.None
        Me.cbDueTime.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'cbDueDate
        '
        '
        '
        '
        Me.cbDueDate.DropDownCalendar.Location = New System.Drawing.Point(0, 0)
        Me.cbDueDate.DropDownCalendar.Name = ""
        Me.cbDueDate.DropDownCalendar.Size = New System.Drawing.Size(170, 173)
        Me.cbDueDate.DropDownCalendar.TabIndex = 0
        Me.cbDueDate.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cbDueDate.Location = New System.Drawing.Point(64, 16)
        Me.cbDueDate.Name = "cbDueDate"
        Me.cbDueDate.Size = New System.Drawing.Size(112, 20)
        Me.cbDueDate.TabIndex = 17
        Me.cbDueDate.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Description"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Summary"
        '
        'txtDescription
        '
        Me.txtDescription.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtDescription.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtDescription.Location = New System.Drawing.Point(80, 136)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(320, 88)
        Me.txtDescription.TabIndex = 14
        Me.txtDescription.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtDescription.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Due Date"
        '
        'txtSummary
        '
        Me.txtSummary.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtSummary.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtSummary.Location = New System.Drawing.Point(80, 112)
        Me.txtSummary.Name = "txtSummary"
        Me.txtSummary.Size = New System.Drawing.Size(320, 20)
        Me.txtSummary.TabIndex = 10
        Me.txtSummary.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtSummary.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Priority"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(184, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Status"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(184, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Assigned To"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(328, 256)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseThemes = False
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(248, 256)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "ADD"
        Me.btnOK.UseThemes = False
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 25
        Me.TrackBar1.Location = New System.Drawing.Point(248, 40)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(160, 42)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 3
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 50
        '
        'LabelProgress
        '
        Me.LabelProgress.Location = New System.Drawing.Point(184, 48)
        Me.LabelProgress.Name = "LabelProgress"
        Me.LabelProgress.Size = New System.Drawing.Size(88, 16)
        Me.LabelProgress.TabIndex = 5
        Me.LabelProgress.Text = "Progress"
        '
        'GetUsersBindingSource
        '
        Me.GetUsersBindingSource.DataMember = "GetUsers"
        Me.GetUsersBindingSource.DataSource = Me.PUBUsersDataSet
        '
        'GetUsersTableAdapter
        '
        Me.GetUsersTableAdapter.ClearBeforeFill = True
        '
        'GetPrioritiesBindingSource
        '
        Me.GetPrioritiesBindingSource.DataMember = "GetPriorities"
        Me.GetPrioritiesBindingSource.DataSource = Me.PUBDataSet
        '
        'GetPrioritiesTableAdapter
        '
        Me.GetPrioritiesTableAdapter.ClearBeforeFill = True
        '
        'GetStatusesBindingSource
        '
        Me.GetStatusesBindingSource.DataMember = "GetStatuses"
        Me.GetStatusesBindingSource.DataSource = Me.PUBDataSet
        '
        'GetStatusesTableAdapter
        '
        Me.GetStatusesTableAdapter.ClearBeforeFill = True
        '
        'AddTaskForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(429, 369)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.LabelProject)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddTaskForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Task"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPageDetails.ResumeLayout(False)
        Me.UiTabPageDetails.PerformLayout()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBUsersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetPrioritiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetStatusesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelProject As System.Windows.Forms.Label
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPageDetails As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSummary As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbDueDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelProgress As System.Windows.Forms.Label
    Friend WithEvents cbDueTime As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ckReminder As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents cbRemindDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cbAssignedTo As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents PUBUsersDataSet As AltaTec.PUBUsersDataSet
    Friend WithEvents GetUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetUsersTableAdapter As AltaTec.PUBUsersDataSetTableAdapters.GetUsersTableAdapter
    Friend WithEvents PUBDataSet As AltaTec.PUBDataSet
    Friend WithEvents GetPrioritiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetPrioritiesTableAdapter As AltaTec.PUBDataSetTableAdapters.GetPrioritiesTableAdapter
    Friend WithEvents cbStatus As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents cbPriority As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents GetStatusesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetStatusesTableAdapter As AltaTec.PUBDataSetTableAdapters.GetStatusesTableAdapter
    Friend WithEvents cbRemindTime As Janus.Windows.CalendarCombo.CalendarCombo

End Class
