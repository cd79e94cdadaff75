<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btn_Send = New Janus.Windows.EditControls.UIButton
        Me.btn_cancel = New Janus.Windows.EditControls.UIButton
        Me.txt_EmailTo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_Subject = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.txt_EmailTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Subject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Send
        '
        Me.btn_Send.Location = New System.Drawing.Point(231, 288)
        Me.btn_Send.Name = "btn_Send"
        Me.btn_Send.Size = New System.Drawing.Size(75, 23)
        Me.btn_Send.TabIndex = 2
        Me.btn_Send.Text = "Send"
        Me.btn_Send.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(312, 288)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_cancel.TabIndex = 5
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txt_EmailTo
        '
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.ForeColor = System.Drawing.Color.Navy
        EditorButton2.Appearance = Appearance1
        EditorButton2.Text = "To:"
        Me.txt_EmailTo.ButtonsLeft.Add(EditorButton2)
        Me.txt_EmailTo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txt_EmailTo.Location = New System.Drawing.Point(3, 2)
        Me.txt_EmailTo.Multiline = True
        Me.txt_EmailTo.Name = "txt_EmailTo"
        Me.txt_EmailTo.Size = New System.Drawing.Size(385, 36)
        Me.txt_EmailTo.TabIndex = 6
        '
        'txt_Subject
        '
        Me.txt_Subject.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txt_Subject.Location = New System.Drawing.Point(2, 54)
        Me.txt_Subject.Multiline = True
        Me.txt_Subject.Name = "txt_Subject"
        Me.txt_Subject.Size = New System.Drawing.Size(385, 228)
        Me.txt_Subject.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(-1, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Message"
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_Subject)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_EmailTo)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_Send)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Email Message"
        CType(Me.txt_EmailTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Subject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Send As Janus.Windows.EditControls.UIButton
    Friend WithEvents btn_cancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents txt_EmailTo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Subject As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
