<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCGridImport
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim GridEX1_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCGridImport))
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridEX1
        '
        Me.GridEX1.AlternatingColors = True
        Me.GridEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.MistyRose
        Me.GridEX1.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEX1.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEX1.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed
        Me.GridEX1.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEX1.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.GridEX1.FilterRowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEX1.FlatBorderColor = System.Drawing.Color.DarkRed
        Me.GridEX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEX1.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridEX1.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridEX1.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEX1.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridEX1.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
        Me.GridEX1.GroupRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridEX1.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
        Me.GridEX1.GroupTotalRowFormatStyle.Alpha = 100
        Me.GridEX1.GroupTotalRowFormatStyle.BackColor = System.Drawing.Color.Brown
        Me.GridEX1.GroupTotalRowFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha
        Me.GridEX1.GroupTotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEX1.GroupTotalRowFormatStyle.ForeColor = System.Drawing.Color.DarkRed
        Me.GridEX1.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.GridEX1.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Manual
        GridEX1_Layout_0.Description = "Import Production View"
        GridEX1_Layout_0.IsCurrentLayout = True
        GridEX1_Layout_0.Key = "Import"
        GridEX1_Layout_0.LayoutString = resources.GetString("GridEX1_Layout_0.LayoutString")
        GridEX1_Layout_0.Tag = "Import"
        Me.GridEX1.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEX1_Layout_0})
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.SelectedFormatStyle.BackColor = System.Drawing.Color.Brown
        Me.GridEX1.Size = New System.Drawing.Size(487, 362)
        Me.GridEX1.TabIndex = 0
        Me.GridEX1.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        Me.GridEX1.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        '
        'UCGridImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridEX1)
        Me.Name = "UCGridImport"
        Me.Size = New System.Drawing.Size(487, 362)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX

End Class
