<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuotaGroups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuotaGroups))
        Me.DALRERELData = New DALREREL.DALRERELData
        Me.DALREREL_Import_QuotaGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DALREREL_Import_QuotaGroupsTableAdapter = New DALREREL.DALRERELDataTableAdapters.DALREREL_Import_QuotaGroupsTableAdapter
        Me.DALREREL_Import_QuotaGroupsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.DALREREL_Import_QuotaGroupsGridEX = New Janus.Windows.GridEX.GridEX
        CType(Me.DALRERELData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DALREREL_Import_QuotaGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DALREREL_Import_QuotaGroupsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.SuspendLayout()
        CType(Me.DALREREL_Import_QuotaGroupsGridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DALRERELData
        '
        Me.DALRERELData.DataSetName = "DALRERELData"
        Me.DALRERELData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DALREREL_Import_QuotaGroupsBindingSource
        '
        Me.DALREREL_Import_QuotaGroupsBindingSource.DataMember = "DALREREL_Import_QuotaGroups"
        Me.DALREREL_Import_QuotaGroupsBindingSource.DataSource = Me.DALRERELData
        '
        'DALREREL_Import_QuotaGroupsTableAdapter
        '
        Me.DALREREL_Import_QuotaGroupsTableAdapter.ClearBeforeFill = True
        '
        'DALREREL_Import_QuotaGroupsBindingNavigator
        '
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.BindingSource = Me.DALREREL_Import_QuotaGroupsBindingSource
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.CountItem = Nothing
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem})
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.MoveFirstItem = Nothing
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.MoveLastItem = Nothing
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.MoveNextItem = Nothing
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.MovePreviousItem = Nothing
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.Name = "DALREREL_Import_QuotaGroupsBindingNavigator"
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.PositionItem = Nothing
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.Size = New System.Drawing.Size(594, 25)
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.TabIndex = 0
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem
        '
        Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.Image = CType(resources.GetObject("DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.Name = "DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem"
        Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DALREREL_Import_QuotaGroupsGridEX
        '
        Me.DALREREL_Import_QuotaGroupsGridEX.DataSource = Me.DALREREL_Import_QuotaGroupsBindingSource
        Me.DALREREL_Import_QuotaGroupsGridEX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DALREREL_Import_QuotaGroupsGridEX.Location = New System.Drawing.Point(0, 25)
        Me.DALREREL_Import_QuotaGroupsGridEX.Name = "DALREREL_Import_QuotaGroupsGridEX"
        Me.DALREREL_Import_QuotaGroupsGridEX.Size = New System.Drawing.Size(594, 285)
        Me.DALREREL_Import_QuotaGroupsGridEX.TabIndex = 1
        '
        'frmQuotaGroups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 310)
        Me.Controls.Add(Me.DALREREL_Import_QuotaGroupsGridEX)
        Me.Controls.Add(Me.DALREREL_Import_QuotaGroupsBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmQuotaGroups"
        Me.Text = "Quota Groups"
        CType(Me.DALRERELData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DALREREL_Import_QuotaGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DALREREL_Import_QuotaGroupsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.ResumeLayout(False)
        Me.DALREREL_Import_QuotaGroupsBindingNavigator.PerformLayout()
        CType(Me.DALREREL_Import_QuotaGroupsGridEX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DALRERELData As DALREREL.DALRERELData
    Friend WithEvents DALREREL_Import_QuotaGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DALREREL_Import_QuotaGroupsTableAdapter As DALREREL.DALRERELDataTableAdapters.DALREREL_Import_QuotaGroupsTableAdapter
    Friend WithEvents DALREREL_Import_QuotaGroupsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DALREREL_Import_QuotaGroupsGridEX As Janus.Windows.GridEX.GridEX
End Class
