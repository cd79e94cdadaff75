<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReflection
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

    Friend WithEvents ReflectionUserControl1 As VelveTec.ReflectionUserControl
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmReflection))
        Me.ReflectionUserControl1 = New VelveTec.ReflectionUserControl
        Me.SuspendLayout()
        '
        'ReflectionUserControl1
        '
        Me.ReflectionUserControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReflectionUserControl1.HPHotsSpotFileName = Nothing
        Me.ReflectionUserControl1.HPMainFieldValue = Nothing
        Me.ReflectionUserControl1.HPProgramName = Nothing
        Me.ReflectionUserControl1.HPRunCommand = Nothing
        Me.ReflectionUserControl1.HPWaitForString = Nothing
        Me.ReflectionUserControl1.HPWorkMode = Nothing
        Me.ReflectionUserControl1.JButnBarItem = Nothing
        Me.ReflectionUserControl1.Location = New System.Drawing.Point(0, 0)
        Me.ReflectionUserControl1.Name = "ReflectionUserControl1"
        Me.ReflectionUserControl1.Size = New System.Drawing.Size(696, 557)
        Me.ReflectionUserControl1.TabIndex = 0
        '
        'frmReflection
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(696, 557)
        Me.Controls.Add(Me.ReflectionUserControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReflection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReflection"
        Me.ResumeLayout(False)

    End Sub

End Class
