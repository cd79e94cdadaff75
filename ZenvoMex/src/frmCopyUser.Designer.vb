<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyUser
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridEXLayout5 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout6 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout7 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout8 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopyUser))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UiButtonCancel = New Janus.Windows.EditControls.UIButton()
        Me.UiButtonCopy = New Janus.Windows.EditControls.UIButton()
        Me.txtFromUser = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.PUBDataSet = New ZenvoMex.PUBDataSet()
        Me.txtToUser = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.txtfromAccount = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.PUBDataSetCompanies = New ZenvoMex.PUBDataSetCompanies()
        Me.txtTOAccount = New Janus.Windows.GridEX.EditControls.MultiColumnCombo()
        Me.UsersTableAdapter = New ZenvoMex.PUBDataSetTableAdapters.UsersTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CompanyTableAdapter = New ZenvoMex.PUBDataSetCompaniesTableAdapters.CompanyTableAdapter()
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBDataSetCompanies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(0, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "From Account"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(0, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To Account"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UiButtonCancel
        '
        Me.UiButtonCancel.Location = New System.Drawing.Point(242, 141)
        Me.UiButtonCancel.Name = "UiButtonCancel"
        Me.UiButtonCancel.Size = New System.Drawing.Size(91, 23)
        Me.UiButtonCancel.TabIndex = 70
        Me.UiButtonCancel.Text = "Cancel"
        Me.UiButtonCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'UiButtonCopy
        '
        Me.UiButtonCopy.Location = New System.Drawing.Point(142, 141)
        Me.UiButtonCopy.Name = "UiButtonCopy"
        Me.UiButtonCopy.Size = New System.Drawing.Size(94, 23)
        Me.UiButtonCopy.TabIndex = 71
        Me.UiButtonCopy.Text = "Copy"
        Me.UiButtonCopy.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtFromUser
        '
        Me.txtFromUser.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtFromUser.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtFromUser.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.txtFromUser.DataMember = "Users"
        Me.txtFromUser.DataSource = Me.PUBDataSet
        GridEXLayout5.LayoutString = resources.GetString("GridEXLayout5.LayoutString")
        Me.txtFromUser.DesignTimeLayout = GridEXLayout5
        Me.txtFromUser.DisplayMember = "UserFullName"
        Me.txtFromUser.Location = New System.Drawing.Point(103, 76)
        Me.txtFromUser.Name = "txtFromUser"
        Me.txtFromUser.SelectedIndex = -1
        Me.txtFromUser.SelectedItem = Nothing
        Me.txtFromUser.Size = New System.Drawing.Size(230, 20)
        Me.txtFromUser.TabIndex = 68
        Me.txtFromUser.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtFromUser.Value = Nothing
        Me.txtFromUser.ValueMember = "UserID"
        Me.txtFromUser.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PUBDataSet
        '
        Me.PUBDataSet.DataSetName = "PUBDataSet"
        Me.PUBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtToUser
        '
        Me.txtToUser.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtToUser.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtToUser.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.txtToUser.DataMember = "Users"
        Me.txtToUser.DataSource = Me.PUBDataSet
        GridEXLayout6.LayoutString = resources.GetString("GridEXLayout6.LayoutString")
        Me.txtToUser.DesignTimeLayout = GridEXLayout6
        Me.txtToUser.DisplayMember = "UserFullName"
        Me.txtToUser.Location = New System.Drawing.Point(103, 115)
        Me.txtToUser.Name = "txtToUser"
        Me.txtToUser.SelectedIndex = -1
        Me.txtToUser.SelectedItem = Nothing
        Me.txtToUser.Size = New System.Drawing.Size(230, 20)
        Me.txtToUser.TabIndex = 69
        Me.txtToUser.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtToUser.Value = Nothing
        Me.txtToUser.ValueMember = "UserID"
        Me.txtToUser.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtfromAccount
        '
        Me.txtfromAccount.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtfromAccount.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtfromAccount.BackColor = System.Drawing.SystemColors.Info
        Me.txtfromAccount.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.txtfromAccount.DataMember = "Company"
        Me.txtfromAccount.DataSource = Me.PUBDataSetCompanies
        GridEXLayout7.LayoutString = resources.GetString("GridEXLayout7.LayoutString")
        Me.txtfromAccount.DesignTimeLayout = GridEXLayout7
        Me.txtfromAccount.DisplayMember = "Account"
        Me.txtfromAccount.Location = New System.Drawing.Point(3, 76)
        Me.txtfromAccount.Name = "txtfromAccount"
        Me.txtfromAccount.SelectedIndex = -1
        Me.txtfromAccount.SelectedItem = Nothing
        Me.txtfromAccount.Size = New System.Drawing.Size(94, 20)
        Me.txtfromAccount.TabIndex = 72
        Me.txtfromAccount.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtfromAccount.Value = Nothing
        Me.txtfromAccount.ValueMember = "Account"
        Me.txtfromAccount.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PUBDataSetCompanies
        '
        Me.PUBDataSetCompanies.DataSetName = "PUBDataSetCompanies"
        Me.PUBDataSetCompanies.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtTOAccount
        '
        Me.txtTOAccount.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txtTOAccount.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txtTOAccount.BackColor = System.Drawing.SystemColors.Info
        Me.txtTOAccount.BorderStyle = Janus.Windows.GridEX.BorderStyle.Flat
        Me.txtTOAccount.DataMember = "Company"
        Me.txtTOAccount.DataSource = Me.PUBDataSetCompanies
        GridEXLayout8.LayoutString = resources.GetString("GridEXLayout8.LayoutString")
        Me.txtTOAccount.DesignTimeLayout = GridEXLayout8
        Me.txtTOAccount.DisplayMember = "Account"
        Me.txtTOAccount.Location = New System.Drawing.Point(3, 115)
        Me.txtTOAccount.Name = "txtTOAccount"
        Me.txtTOAccount.SelectedIndex = -1
        Me.txtTOAccount.SelectedItem = Nothing
        Me.txtTOAccount.Size = New System.Drawing.Size(94, 20)
        Me.txtTOAccount.TabIndex = 73
        Me.txtTOAccount.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtTOAccount.Value = Nothing
        Me.txtTOAccount.ValueMember = "Account"
        Me.txtTOAccount.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(103, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 34)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(186, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 34)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(283, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 34)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.PictureBox3)
        Me.UiGroupBox1.Controls.Add(Me.UiButtonCancel)
        Me.UiGroupBox1.Controls.Add(Me.PictureBox1)
        Me.UiGroupBox1.Controls.Add(Me.UiButtonCopy)
        Me.UiGroupBox1.Controls.Add(Me.PictureBox2)
        Me.UiGroupBox1.Controls.Add(Me.txtToUser)
        Me.UiGroupBox1.Controls.Add(Me.txtFromUser)
        Me.UiGroupBox1.Controls.Add(Me.txtTOAccount)
        Me.UiGroupBox1.Controls.Add(Me.txtfromAccount)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.FormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.FormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.UiGroupBox1.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.WindowsXP
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(345, 173)
        Me.UiGroupBox1.TabIndex = 4
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(100, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "From User"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(100, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "To User"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'frmCopyUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 173)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmCopyUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Copy User Options"
        CType(Me.PUBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBDataSetCompanies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtToUser As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents UsersTableAdapter As ZenvoMex.PUBDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents PUBDataSet As ZenvoMex.PUBDataSet
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiButtonCopy As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButtonCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents txtFromUser As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents CompanyTableAdapter As ZenvoMex.PUBDataSetCompaniesTableAdapters.CompanyTableAdapter
    Friend WithEvents PUBDataSetCompanies As ZenvoMex.PUBDataSetCompanies
    Friend WithEvents txtfromAccount As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents txtTOAccount As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
