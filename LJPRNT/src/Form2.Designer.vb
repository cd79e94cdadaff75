<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.AxR1winCtrl1 = New AxR1AXCTRLLib.AxR1winCtrl
        Me.AxPcl2pdfDevLib1 = New AxPCL2PDFDEVLIBLib.AxPcl2pdfDevLib
        CType(Me.AxR1winCtrl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPcl2pdfDevLib1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxR1winCtrl1
        '
        Me.AxR1winCtrl1.Enabled = True
        Me.AxR1winCtrl1.Location = New System.Drawing.Point(202, 108)
        Me.AxR1winCtrl1.Name = "AxR1winCtrl1"
        Me.AxR1winCtrl1.OcxState = CType(resources.GetObject("AxR1winCtrl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxR1winCtrl1.Size = New System.Drawing.Size(192, 192)
        Me.AxR1winCtrl1.TabIndex = 0
        '
        'AxPcl2pdfDevLib1
        '
        Me.AxPcl2pdfDevLib1.Enabled = True
        Me.AxPcl2pdfDevLib1.Location = New System.Drawing.Point(184, 13)
        Me.AxPcl2pdfDevLib1.Name = "AxPcl2pdfDevLib1"
        Me.AxPcl2pdfDevLib1.OcxState = CType(resources.GetObject("AxPcl2pdfDevLib1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPcl2pdfDevLib1.Size = New System.Drawing.Size(100, 50)
        Me.AxPcl2pdfDevLib1.TabIndex = 1
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.AxPcl2pdfDevLib1)
        Me.Controls.Add(Me.AxR1winCtrl1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.AxR1winCtrl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPcl2pdfDevLib1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AxR1winCtrl1 As AxR1AXCTRLLib.AxR1winCtrl
    Friend WithEvents AxPcl2pdfDevLib1 As AxPCL2PDFDEVLIBLib.AxPcl2pdfDevLib
End Class
