<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSQLSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSQLSetup))
        Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtSQLCatalogName = New System.Windows.Forms.TextBox
        Me.TxtSQLServerName = New Janus.Windows.GridEX.EditControls.EditBox
        Me.TxtSQLUserPassword = New System.Windows.Forms.TextBox
        Me.LblUserPassword = New System.Windows.Forms.Label
        Me.LblCatalogName = New System.Windows.Forms.Label
        Me.LblUserName = New System.Windows.Forms.Label
        Me.TxtSQLUserName = New System.Windows.Forms.TextBox
        Me.LblServerName = New System.Windows.Forms.Label
        Me.image_customers = New System.Windows.Forms.PictureBox
        Me.UiButtonCancel = New Janus.Windows.EditControls.UIButton
        Me.UiButtonOK = New Janus.Windows.EditControls.UIButton
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.image_customers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox6.BorderColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox6.Controls.Add(Me.TableLayoutPanel1)
        Me.UiGroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox6.ForeColor = System.Drawing.Color.SlateGray
        Me.UiGroupBox6.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox6.Location = New System.Drawing.Point(105, 28)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Size = New System.Drawing.Size(377, 159)
        Me.UiGroupBox6.TabIndex = 15
        Me.UiGroupBox6.Text = "SQL Server Setup"
        Me.UiGroupBox6.UseThemes = False
        Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtSQLCatalogName, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSQLServerName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSQLUserPassword, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LblUserPassword, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LblCatalogName, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblUserName, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSQLUserName, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblServerName, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(17, 30)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(329, 129)
        Me.TableLayoutPanel1.TabIndex = 36
        '
        'txtSQLCatalogName
        '
        Me.txtSQLCatalogName.AcceptsReturn = True
        Me.txtSQLCatalogName.BackColor = System.Drawing.SystemColors.Window
        Me.txtSQLCatalogName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSQLCatalogName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSQLCatalogName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLCatalogName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSQLCatalogName.Location = New System.Drawing.Point(137, 29)
        Me.txtSQLCatalogName.MaxLength = 30
        Me.txtSQLCatalogName.Name = "txtSQLCatalogName"
        Me.txtSQLCatalogName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSQLCatalogName.Size = New System.Drawing.Size(189, 20)
        Me.txtSQLCatalogName.TabIndex = 2
        '
        'TxtSQLServerName
        '
        Me.TxtSQLServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TxtSQLServerName.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.TxtSQLServerName.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.TxtSQLServerName.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.TxtSQLServerName.Location = New System.Drawing.Point(137, 3)
        Me.TxtSQLServerName.Name = "TxtSQLServerName"
        Me.TxtSQLServerName.Size = New System.Drawing.Size(189, 20)
        Me.TxtSQLServerName.TabIndex = 1
        Me.TxtSQLServerName.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.TxtSQLServerName.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'TxtSQLUserPassword
        '
        Me.TxtSQLUserPassword.AcceptsReturn = True
        Me.TxtSQLUserPassword.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSQLUserPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSQLUserPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSQLUserPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSQLUserPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSQLUserPassword.Location = New System.Drawing.Point(137, 81)
        Me.TxtSQLUserPassword.MaxLength = 30
        Me.TxtSQLUserPassword.Name = "TxtSQLUserPassword"
        Me.TxtSQLUserPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSQLUserPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSQLUserPassword.Size = New System.Drawing.Size(88, 20)
        Me.TxtSQLUserPassword.TabIndex = 4
        '
        'LblUserPassword
        '
        Me.LblUserPassword.BackColor = System.Drawing.Color.Transparent
        Me.LblUserPassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblUserPassword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUserPassword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserPassword.ForeColor = System.Drawing.Color.Black
        Me.LblUserPassword.Location = New System.Drawing.Point(3, 78)
        Me.LblUserPassword.Name = "LblUserPassword"
        Me.LblUserPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblUserPassword.Size = New System.Drawing.Size(128, 30)
        Me.LblUserPassword.TabIndex = 35
        Me.LblUserPassword.Text = "SQL User Password"
        Me.LblUserPassword.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblCatalogName
        '
        Me.LblCatalogName.BackColor = System.Drawing.Color.Transparent
        Me.LblCatalogName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCatalogName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblCatalogName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCatalogName.ForeColor = System.Drawing.Color.Black
        Me.LblCatalogName.Location = New System.Drawing.Point(3, 26)
        Me.LblCatalogName.Name = "LblCatalogName"
        Me.LblCatalogName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCatalogName.Size = New System.Drawing.Size(128, 26)
        Me.LblCatalogName.TabIndex = 34
        Me.LblCatalogName.Text = "Catalog Name/ACCT"
        Me.LblCatalogName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblUserName
        '
        Me.LblUserName.BackColor = System.Drawing.Color.Transparent
        Me.LblUserName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblUserName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUserName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblUserName.Location = New System.Drawing.Point(3, 52)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblUserName.Size = New System.Drawing.Size(128, 26)
        Me.LblUserName.TabIndex = 32
        Me.LblUserName.Text = "SQL User Name"
        Me.LblUserName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtSQLUserName
        '
        Me.TxtSQLUserName.AcceptsReturn = True
        Me.TxtSQLUserName.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSQLUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSQLUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSQLUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSQLUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSQLUserName.Location = New System.Drawing.Point(137, 55)
        Me.TxtSQLUserName.MaxLength = 30
        Me.TxtSQLUserName.Name = "TxtSQLUserName"
        Me.TxtSQLUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSQLUserName.Size = New System.Drawing.Size(88, 20)
        Me.TxtSQLUserName.TabIndex = 3
        '
        'LblServerName
        '
        Me.LblServerName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblServerName.BackColor = System.Drawing.Color.Transparent
        Me.LblServerName.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblServerName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblServerName.ForeColor = System.Drawing.Color.Black
        Me.LblServerName.Location = New System.Drawing.Point(3, 0)
        Me.LblServerName.Name = "LblServerName"
        Me.LblServerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblServerName.Size = New System.Drawing.Size(128, 23)
        Me.LblServerName.TabIndex = 33
        Me.LblServerName.Text = "Server Name/IP"
        Me.LblServerName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'image_customers
        '
        Me.image_customers.BackColor = System.Drawing.Color.Transparent
        Me.image_customers.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_customers.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.image_customers.ForeColor = System.Drawing.Color.Blue
        Me.image_customers.Image = CType(resources.GetObject("image_customers.Image"), System.Drawing.Image)
        Me.image_customers.Location = New System.Drawing.Point(12, 28)
        Me.image_customers.Name = "image_customers"
        Me.image_customers.Size = New System.Drawing.Size(72, 72)
        Me.image_customers.TabIndex = 14
        Me.image_customers.TabStop = False
        '
        'UiButtonCancel
        '
        Me.UiButtonCancel.Location = New System.Drawing.Point(359, 193)
        Me.UiButtonCancel.Name = "UiButtonCancel"
        Me.UiButtonCancel.Size = New System.Drawing.Size(94, 23)
        Me.UiButtonCancel.TabIndex = 6
        Me.UiButtonCancel.Text = "Cancel"
        Me.UiButtonCancel.UseThemes = False
        Me.UiButtonCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2000
        '
        'UiButtonOK
        '
        Me.UiButtonOK.Location = New System.Drawing.Point(259, 193)
        Me.UiButtonOK.Name = "UiButtonOK"
        Me.UiButtonOK.Size = New System.Drawing.Size(94, 23)
        Me.UiButtonOK.TabIndex = 5
        Me.UiButtonOK.Text = "OK"
        Me.UiButtonOK.UseThemes = False
        Me.UiButtonOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2000
        '
        'frmSQLSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 229)
        Me.Controls.Add(Me.UiButtonCancel)
        Me.Controls.Add(Me.UiButtonOK)
        Me.Controls.Add(Me.UiGroupBox6)
        Me.Controls.Add(Me.image_customers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSQLSetup"
        Me.Text = "SQL Setup"
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.image_customers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiGroupBox6 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TxtSQLServerName As Janus.Windows.GridEX.EditControls.EditBox
    Public WithEvents TxtSQLUserPassword As System.Windows.Forms.TextBox
    Public WithEvents LblUserPassword As System.Windows.Forms.Label
    Public WithEvents LblCatalogName As System.Windows.Forms.Label
    Public WithEvents LblUserName As System.Windows.Forms.Label
    Public WithEvents TxtSQLUserName As System.Windows.Forms.TextBox
    Public WithEvents LblServerName As System.Windows.Forms.Label
    Public WithEvents image_customers As System.Windows.Forms.PictureBox
    Public WithEvents txtSQLCatalogName As System.Windows.Forms.TextBox
    Friend WithEvents UiButtonCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiButtonOK As Janus.Windows.EditControls.UIButton

End Class
