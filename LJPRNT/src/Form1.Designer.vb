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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ucspd1 = New LJPRNT.UCSPD
        Me.SuspendLayout()
        '
        'Ucspd1
        '
        Me.Ucspd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucspd1.Location = New System.Drawing.Point(0, 0)
        Me.Ucspd1.Name = "Ucspd1"
        Me.Ucspd1.Size = New System.Drawing.Size(874, 659)
        Me.Ucspd1.TabIndex = 0
        Me.Ucspd1.Tag = " "
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(874, 659)
        Me.Controls.Add(Me.Ucspd1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HP Report Queue"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ucspd1 As UCSPD
End Class
