<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginFormDALREREL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoginFormDALREREL))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.UiButtonOK = New Janus.Windows.EditControls.UIButton
        Me.UiButtonCancel = New Janus.Windows.EditControls.UIButton
        Me.UsernameTextBox = New Janus.Windows.GridEX.EditControls.EditBox
        Me.PasswordTextBox = New Janus.Windows.GridEX.EditControls.EditBox
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.UiCheckBox_SaveUser = New Janus.Windows.EditControls.UICheckBox
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(215, 196)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.BackColor = System.Drawing.Color.Transparent
        Me.UsernameLabel.Location = New System.Drawing.Point(218, 8)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(220, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&User name"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLabel.Location = New System.Drawing.Point(220, 57)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(220, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiButtonOK
        '
        Me.UiButtonOK.Location = New System.Drawing.Point(218, 173)
        Me.UiButtonOK.Name = "UiButtonOK"
        Me.UiButtonOK.Size = New System.Drawing.Size(94, 23)
        Me.UiButtonOK.TabIndex = 9
        Me.UiButtonOK.Text = "OK"
        Me.UiButtonOK.UseThemes = False
        Me.UiButtonOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'UiButtonCancel
        '
        Me.UiButtonCancel.Location = New System.Drawing.Point(318, 173)
        Me.UiButtonCancel.Name = "UiButtonCancel"
        Me.UiButtonCancel.Size = New System.Drawing.Size(94, 23)
        Me.UiButtonCancel.TabIndex = 10
        Me.UiButtonCancel.Text = "Cancel"
        Me.UiButtonCancel.UseThemes = False
        Me.UiButtonCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.UsernameTextBox.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.UsernameTextBox.Location = New System.Drawing.Point(221, 34)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(219, 20)
        Me.UsernameTextBox.TabIndex = 1
        Me.UsernameTextBox.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.UsernameTextBox.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PasswordTextBox.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PasswordTextBox.Location = New System.Drawing.Point(221, 83)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(219, 20)
        Me.PasswordTextBox.TabIndex = 2
        Me.PasswordTextBox.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.PasswordTextBox.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.UiCheckBox_SaveUser)
        Me.UiGroupBox1.Controls.Add(Me.LogoPictureBox)
        Me.UiGroupBox1.Controls.Add(Me.PasswordTextBox)
        Me.UiGroupBox1.Controls.Add(Me.UsernameLabel)
        Me.UiGroupBox1.Controls.Add(Me.UsernameTextBox)
        Me.UiGroupBox1.Controls.Add(Me.PasswordLabel)
        Me.UiGroupBox1.Controls.Add(Me.UiButtonCancel)
        Me.UiGroupBox1.Controls.Add(Me.UiButtonOK)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.FormatStyle.BackColor = System.Drawing.Color.White
        Me.UiGroupBox1.FormatStyle.BackColorGradient = System.Drawing.Color.SlateGray
        Me.UiGroupBox1.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(475, 199)
        Me.UiGroupBox1.TabIndex = 13
        '
        'UiCheckBox_SaveUser
        '
        Me.UiCheckBox_SaveUser.BackColor = System.Drawing.Color.Transparent
        Me.UiCheckBox_SaveUser.Location = New System.Drawing.Point(223, 126)
        Me.UiCheckBox_SaveUser.Name = "UiCheckBox_SaveUser"
        Me.UiCheckBox_SaveUser.Size = New System.Drawing.Size(215, 23)
        Me.UiCheckBox_SaveUser.TabIndex = 11
        Me.UiCheckBox_SaveUser.Text = "Save Username and Password"
        Me.UiCheckBox_SaveUser.Visible = False
        Me.UiCheckBox_SaveUser.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'LoginFormDALREREL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(475, 199)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginFormDALREREL"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DALREREL Login"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiButtonOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButtonCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents UsernameTextBox As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents PasswordTextBox As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiCheckBox_SaveUser As Janus.Windows.EditControls.UICheckBox
End Class
