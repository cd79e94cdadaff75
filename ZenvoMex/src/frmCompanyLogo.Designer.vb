<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompanyLogo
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
        Me.Photos1 = New LANREROPhoto.Photos
        Me.SuspendLayout()
        '
        'Photos1
        '
        Me.Photos1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Photos1.FullScreen = False
        Me.Photos1.Location = New System.Drawing.Point(0, 0)
        Me.Photos1.Name = "Photos1"
        Me.Photos1.Size = New System.Drawing.Size(663, 486)
        Me.Photos1.TabIndex = 0
        '
        'frmCompanyLogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 486)
        Me.Controls.Add(Me.Photos1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmCompanyLogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Logo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Photos1 As LANREROPhoto.Photos
End Class
