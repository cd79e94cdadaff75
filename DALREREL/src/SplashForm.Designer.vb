Partial Class SplashForm
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing AndAlso components IsNot Nothing Then
         components.Dispose()
      End If
      MyBase.Dispose(disposing)
   End Sub
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents LabelVersion As System.Windows.Forms.Label
   Friend WithEvents LabelCopyright As System.Windows.Forms.Label
   Friend WithEvents LabelVersion2 As System.Windows.Forms.Label
	Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
	Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
	Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
	Friend WithEvents labelCompany As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashForm))
		Me.Label1 = New System.Windows.Forms.Label
		Me.LabelVersion = New System.Windows.Forms.Label
		Me.LabelCopyright = New System.Windows.Forms.Label
		Me.LabelVersion2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.pbLogo = New System.Windows.Forms.PictureBox
		Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
		Me.labelCompany = New System.Windows.Forms.Label
		Me.btnOK = New Janus.Windows.EditControls.UIButton
		CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.UiGroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label1.Name = "Label1"
		'
		'LabelVersion
		'
		resources.ApplyResources(Me.LabelVersion, "LabelVersion")
		Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
		Me.LabelVersion.ForeColor = System.Drawing.Color.SteelBlue
		Me.LabelVersion.Name = "LabelVersion"
		'
		'LabelCopyright
		'
		resources.ApplyResources(Me.LabelCopyright, "LabelCopyright")
		Me.LabelCopyright.BackColor = System.Drawing.Color.Transparent
		Me.LabelCopyright.ForeColor = System.Drawing.Color.SteelBlue
		Me.LabelCopyright.Name = "LabelCopyright"
		'
		'LabelVersion2
		'
		Me.LabelVersion2.BackColor = System.Drawing.Color.Transparent
		resources.ApplyResources(Me.LabelVersion2, "LabelVersion2")
		Me.LabelVersion2.ForeColor = System.Drawing.Color.SteelBlue
		Me.LabelVersion2.Name = "LabelVersion2"
		'
		'Label3
		'
		resources.ApplyResources(Me.Label3, "Label3")
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label3.Name = "Label3"
		'
		'pbLogo
		'
		resources.ApplyResources(Me.pbLogo, "pbLogo")
		Me.pbLogo.BackColor = System.Drawing.Color.Transparent
		Me.pbLogo.Name = "pbLogo"
		Me.pbLogo.TabStop = False
		'
		'UiGroupBox1
		'
		Me.UiGroupBox1.Controls.Add(Me.labelCompany)
		Me.UiGroupBox1.Controls.Add(Me.btnOK)
		Me.UiGroupBox1.Controls.Add(Me.LabelCopyright)
		Me.UiGroupBox1.Controls.Add(Me.Label3)
		Me.UiGroupBox1.Controls.Add(Me.pbLogo)
		Me.UiGroupBox1.Controls.Add(Me.Label1)
		Me.UiGroupBox1.Controls.Add(Me.LabelVersion)
		Me.UiGroupBox1.Controls.Add(Me.LabelVersion2)
		resources.ApplyResources(Me.UiGroupBox1, "UiGroupBox1")
		Me.UiGroupBox1.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
		Me.UiGroupBox1.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.UiGroupBox1.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.WindowsXP
		Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
		Me.UiGroupBox1.Name = "UiGroupBox1"
		Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
		'
		'labelCompany
		'
		resources.ApplyResources(Me.labelCompany, "labelCompany")
		Me.labelCompany.BackColor = System.Drawing.Color.Transparent
		Me.labelCompany.ForeColor = System.Drawing.Color.SteelBlue
		Me.labelCompany.Name = "labelCompany"
		'
		'btnOK
		'
		resources.ApplyResources(Me.btnOK, "btnOK")
		Me.btnOK.Name = "btnOK"
		Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
		'
		'SplashForm
		'
		resources.ApplyResources(Me, "$this")
		Me.BackColor = System.Drawing.Color.RoyalBlue
		Me.ControlBox = False
		Me.Controls.Add(Me.UiGroupBox1)
		Me.Cursor = System.Windows.Forms.Cursors.Hand
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SplashForm"
		Me.ShowInTaskbar = False
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.TopMost = True
		CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.UiGroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
