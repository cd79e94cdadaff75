<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomOptions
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
        Me.components = New System.ComponentModel.Container
        Dim GridEXOptions_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomOptions))
        GridEXOptions_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.UserOptionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.UserOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PUBDataSetUserOptions = New ZenvoMex.PUBDataSetUserOptions
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.UserOptionsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GridEXOptions = New Janus.Windows.GridEX.GridEX
        Me.UserOptionsTableAdapter = New ZenvoMex.PUBDataSetUserOptionsTableAdapters.UserOptionsTableAdapter
        CType(Me.UserOptionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserOptionsBindingNavigator.SuspendLayout()
        CType(Me.UserOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUBDataSetUserOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEXOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserOptionsBindingNavigator
        '
        Me.UserOptionsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UserOptionsBindingNavigator.BindingSource = Me.UserOptionsBindingSource
        Me.UserOptionsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserOptionsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UserOptionsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UserOptionsBindingNavigatorSaveItem})
        Me.UserOptionsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserOptionsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserOptionsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserOptionsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserOptionsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserOptionsBindingNavigator.Name = "UserOptionsBindingNavigator"
        Me.UserOptionsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserOptionsBindingNavigator.Size = New System.Drawing.Size(614, 25)
        Me.UserOptionsBindingNavigator.TabIndex = 0
        Me.UserOptionsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'UserOptionsBindingSource
        '
        Me.UserOptionsBindingSource.DataMember = "UserOptions"
        Me.UserOptionsBindingSource.DataSource = Me.PUBDataSetUserOptions
        Me.UserOptionsBindingSource.Filter = "[Account]='Default' AND [UserID]=1"
        '
        'PUBDataSetUserOptions
        '
        Me.PUBDataSetUserOptions.DataSetName = "PUBDataSetUserOptions"
        Me.PUBDataSetUserOptions.EnforceConstraints = False
        Me.PUBDataSetUserOptions.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'UserOptionsBindingNavigatorSaveItem
        '
        Me.UserOptionsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UserOptionsBindingNavigatorSaveItem.Image = CType(resources.GetObject("UserOptionsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserOptionsBindingNavigatorSaveItem.Name = "UserOptionsBindingNavigatorSaveItem"
        Me.UserOptionsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UserOptionsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GridEXOptions
        '
        Me.GridEXOptions.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXOptions.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXOptions.AlternatingColors = True
        Me.GridEXOptions.BackColor = System.Drawing.SystemColors.Info
        Me.GridEXOptions.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.GridEXOptions.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXOptions.ControlStyle.ControlTextColor = System.Drawing.Color.SlateGray
        Me.GridEXOptions.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridEXOptions.DataSource = Me.UserOptionsBindingSource
        GridEXOptions_DesignTimeLayout.LayoutString = resources.GetString("GridEXOptions_DesignTimeLayout.LayoutString")
        Me.GridEXOptions.DesignTimeLayout = GridEXOptions_DesignTimeLayout
        Me.GridEXOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXOptions.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Default
        Me.GridEXOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEXOptions.GroupByBoxVisible = False
        Me.GridEXOptions.HeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.[True]
        Me.GridEXOptions.HeaderFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        Me.GridEXOptions.HideColumnsWhenGrouped = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXOptions.Location = New System.Drawing.Point(0, 25)
        Me.GridEXOptions.Name = "GridEXOptions"
        Me.GridEXOptions.RowFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.GridEXOptions.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXOptions.SelectedFormatStyle.BackColor = System.Drawing.Color.DarkOrange
        Me.GridEXOptions.SelectedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridEXOptions.SelectedFormatStyle.BackgroundGradientMode = Janus.Windows.GridEX.BackgroundGradientMode.Vertical
        Me.GridEXOptions.SelectedFormatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridEXOptions.Size = New System.Drawing.Size(614, 354)
        Me.GridEXOptions.TabIndex = 36
        Me.GridEXOptions.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UserOptionsTableAdapter
        '
        Me.UserOptionsTableAdapter.ClearBeforeFill = True
        '
        'frmCustomOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 379)
        Me.Controls.Add(Me.GridEXOptions)
        Me.Controls.Add(Me.UserOptionsBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmCustomOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Custom Option"
        CType(Me.UserOptionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserOptionsBindingNavigator.ResumeLayout(False)
        Me.UserOptionsBindingNavigator.PerformLayout()
        CType(Me.UserOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUBDataSetUserOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEXOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PUBDataSetUserOptions As ZenvoMex.PUBDataSetUserOptions
    Friend WithEvents UserOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserOptionsTableAdapter As ZenvoMex.PUBDataSetUserOptionsTableAdapters.UserOptionsTableAdapter
    Friend WithEvents UserOptionsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UserOptionsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridEXOptions As Janus.Windows.GridEX.GridEX
End Class
