<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCGridProducts
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCGridProducts))
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridEX1
        '
        Me.GridEX1.AlternatingColors = True
        Me.GridEX1.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEX1.BackColor = System.Drawing.Color.SlateGray
        Me.GridEX1.CardCaptionFormatStyle.Alpha = 100
        Me.GridEX1.CardCaptionFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEX1.CardCaptionFormatStyle.BackColor = System.Drawing.Color.DodgerBlue
        Me.GridEX1.CardCaptionFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Transparent
        Me.GridEX1.CardCaptionFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEX1.CardCaptionFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridEX1.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEX1.CardColumnHeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEX1.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Std3D
        Me.GridEX1.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridEX1.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        Me.GridEX1.ControlStyle.ScrollBarColor = System.Drawing.Color.LightSlateGray
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.GridEX1.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.GridEX1.FilterRowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEX1.FlatBorderColor = System.Drawing.Color.MediumBlue
        Me.GridEX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEX1.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.GridEX1.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridEX1.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        Me.GridEX1.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEX1.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
        Me.GridEX1.GroupRowFormatStyle.BackColor = System.Drawing.Color.SlateGray
        Me.GridEX1.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
        Me.GridEX1.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        GridEXLayout1.Description = "Products"
        GridEXLayout1.IsCurrentLayout = True
        GridEXLayout1.Key = "Products"
        GridEXLayout1.LayoutString = resources.GetString("GridEX1_Layout_0.LayoutString")
        Me.GridEX1.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEXLayout1})
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridEX1.SelectedFormatStyle.ForeColor = System.Drawing.Color.Blue
        Me.GridEX1.Size = New System.Drawing.Size(487, 362)
        Me.GridEX1.TabIndex = 0
        Me.GridEX1.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        '
        'UCGridProducts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridEX1)
        Me.Name = "UCGridProducts"
        Me.Size = New System.Drawing.Size(487, 362)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
End Class
