<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHPprinter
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
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHPprinter))
        Me.btn_print = New Janus.Windows.EditControls.UIButton
        Me.PrinterDTS = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.txt_Printers = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.txt_Cancel = New Janus.Windows.EditControls.UIButton
        CType(Me.PrinterDTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_print
        '
        Me.btn_print.Location = New System.Drawing.Point(48, 77)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(75, 23)
        Me.btn_print.TabIndex = 1
        Me.btn_print.Text = "Print"
        Me.btn_print.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'PrinterDTS
        '
        Me.PrinterDTS.DataSetName = "NewDataSet"
        Me.PrinterDTS.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2})
        Me.DataTable1.TableName = "Printers"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Device"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Status"
        '
        'txt_Printers
        '
        Me.txt_Printers.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.txt_Printers.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.txt_Printers.DataMember = "Printers"
        Me.txt_Printers.DataSource = Me.PrinterDTS
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.txt_Printers.DesignTimeLayout = GridEXLayout1
        Me.txt_Printers.DisplayMember = "Device"
        Me.txt_Printers.Location = New System.Drawing.Point(48, 36)
        Me.txt_Printers.Name = "txt_Printers"
        Me.txt_Printers.SelectedIndex = -1
        Me.txt_Printers.SelectedItem = Nothing
        Me.txt_Printers.Size = New System.Drawing.Size(198, 20)
        Me.txt_Printers.TabIndex = 2
        Me.txt_Printers.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txt_Printers.Value = Nothing
        Me.txt_Printers.ValueMember = "Device"
        Me.txt_Printers.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txt_Cancel
        '
        Me.txt_Cancel.Location = New System.Drawing.Point(171, 77)
        Me.txt_Cancel.Name = "txt_Cancel"
        Me.txt_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.txt_Cancel.TabIndex = 3
        Me.txt_Cancel.Text = "Cancel"
        Me.txt_Cancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmHPprinter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 133)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_Cancel)
        Me.Controls.Add(Me.txt_Printers)
        Me.Controls.Add(Me.btn_print)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHPprinter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select HP3000 Printer"
        CType(Me.PrinterDTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_print As Janus.Windows.EditControls.UIButton
    Friend WithEvents PrinterDTS As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents txt_Printers As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents txt_Cancel As Janus.Windows.EditControls.UIButton
End Class
