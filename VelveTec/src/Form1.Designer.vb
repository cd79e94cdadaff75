Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReflectionUserControl1 As VelveTec.ReflectionUserControl
    Friend WithEvents ButtonBar1 As Janus.Windows.ButtonBar.ButtonBar

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ButtonBarGroup1 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup
        Dim ButtonBarItem1 As Janus.Windows.ButtonBar.ButtonBarItem = New Janus.Windows.ButtonBar.ButtonBarItem
        Me.ReflectionUserControl1 = New VelveTec.ReflectionUserControl
        Me.ButtonBar1 = New Janus.Windows.ButtonBar.ButtonBar
        CType(Me.ButtonBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReflectionUserControl1
        '
        Me.ReflectionUserControl1.HPHotsSpotFileName = Nothing
        Me.ReflectionUserControl1.HPMainFieldValue = Nothing
        Me.ReflectionUserControl1.HPProgramName = Nothing
        Me.ReflectionUserControl1.HPRunCommand = Nothing
        Me.ReflectionUserControl1.HPWaitForString = Nothing
        Me.ReflectionUserControl1.HPWorkMode = Nothing
        Me.ReflectionUserControl1.JButnBarItem = Nothing
        Me.ReflectionUserControl1.Location = New System.Drawing.Point(112, 40)
        Me.ReflectionUserControl1.Name = "ReflectionUserControl1"
        Me.ReflectionUserControl1.Size = New System.Drawing.Size(616, 389)
        Me.ReflectionUserControl1.TabIndex = 2
        '
        'ButtonBar1
        '
        ButtonBarItem1.Key = "A1100"
        ButtonBarItem1.TagString = "P=A1100.PUB.AMS2000"
        ButtonBarItem1.Text = "A1100"
        ButtonBarGroup1.Items.AddRange(New Janus.Windows.ButtonBar.ButtonBarItem() {ButtonBarItem1})
        ButtonBarGroup1.Key = "Group1"
        ButtonBarGroup1.Text = "New Group"
        Me.ButtonBar1.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup1})
        Me.ButtonBar1.Location = New System.Drawing.Point(24, 40)
        Me.ButtonBar1.Name = "ButtonBar1"
        Me.ButtonBar1.Size = New System.Drawing.Size(75, 328)
        Me.ButtonBar1.TabIndex = 3
        Me.ButtonBar1.Text = "ButtonBar1"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(712, 501)
        Me.Controls.Add(Me.ButtonBar1)
        Me.Controls.Add(Me.ReflectionUserControl1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ButtonBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
