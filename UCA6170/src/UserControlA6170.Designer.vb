<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlA6170
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GridEXA6170 As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiProgressBar1 As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LblToday As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlA6170))
        Me.GridEXA6170 = New Janus.Windows.GridEX.GridEX
        Me.LblToday = New System.Windows.Forms.Label
        Me.UiProgressBar1 = New Janus.Windows.EditControls.UIProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GridEXA6170, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridEXA6170
        '
        Me.GridEXA6170.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.GridEXA6170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXA6170.Location = New System.Drawing.Point(0, 35)
        Me.GridEXA6170.Name = "GridEXA6170"
        Me.GridEXA6170.Size = New System.Drawing.Size(504, 333)
        Me.GridEXA6170.TabIndex = 0
        Me.GridEXA6170.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'LblToday
        '
        Me.LblToday.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LblToday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblToday.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblToday.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblToday.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblToday.ForeColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.LblToday.Image = CType(resources.GetObject("LblToday.Image"), System.Drawing.Image)
        Me.LblToday.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblToday.Location = New System.Drawing.Point(0, 0)
        Me.LblToday.Name = "LblToday"
        Me.LblToday.Size = New System.Drawing.Size(504, 35)
        Me.LblToday.TabIndex = 11
        Me.LblToday.Text = "Material Inventory"
        Me.LblToday.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LblToday.Visible = False
        '
        'UiProgressBar1
        '
        Me.UiProgressBar1.BackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.UiProgressBar1.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.UiProgressBar1.BackgroundFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.UiProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiProgressBar1.FlatBorderColor = System.Drawing.Color.LightSteelBlue
        Me.UiProgressBar1.Location = New System.Drawing.Point(0, 345)
        Me.UiProgressBar1.Name = "UiProgressBar1"
        Me.UiProgressBar1.ProgressFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UiProgressBar1.ProgressFormatStyle.BackColorGradient = System.Drawing.Color.Yellow
        Me.UiProgressBar1.ProgressFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.UiProgressBar1.Size = New System.Drawing.Size(504, 23)
        Me.UiProgressBar1.TabIndex = 14
        Me.UiProgressBar1.Text = "UiProgressBar1"
        Me.UiProgressBar1.Value = 50
        Me.UiProgressBar1.Visible = False
        Me.UiProgressBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Timer1
        '
        '
        'UserControlA6170
        '
        Me.Controls.Add(Me.UiProgressBar1)
        Me.Controls.Add(Me.GridEXA6170)
        Me.Controls.Add(Me.LblToday)
        Me.Name = "UserControlA6170"
        Me.Size = New System.Drawing.Size(504, 368)
        CType(Me.GridEXA6170, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
