' Defines part of a Windows Forms window that hosts docked Janus panels, a task grid, a status
' bar, error providers, a tooltip and a binding navigator with a typed style-info DataSet and
' table adapter. The constructor builds the controls and then gives both picture bindings an empty
' bitmap as NullValue. Dispose releases the designer's component container before the base form
' cleans up.
Imports System.Data.SqlClient
Imports AltaTec
Imports ZenvoMex
Imports LANREROPhoto

Partial Public Class VBFORM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in any part of this partial class attach to these controls'
    ''' events, and Friend exposes them across the assembly.
    ''' </summary>
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelInfo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelInfoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelMain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanelProgram As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelProgramContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelTask As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelTaskContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelDocuments As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelDocumentsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents BackgroundWorkerODBC As System.ComponentModel.BackgroundWorker
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents TaskGrid1 As AltaTec.TaskGrid
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ExToolTip1 As SelmeZo.WinForms.ExControls.ExToolTip
    Friend WithEvents ShowStyleInfoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ShowStyleInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StyleInfoDataSet As A1100.StyleInfoDataSet
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ShowStyleInfoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ShowStyleInfoTableAdapter As A1100.StyleInfoDataSetTableAdapters.ShowStyleInfoTableAdapter
    Friend WithEvents EditBox11 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents EditBox10 As Janus.Windows.GridEX.EditControls.EditBox

    Dim ProductID As String = " "

    ''' <summary>
    ''' InitializeComponent must run first, because the Image bindings read below exist only after
    ''' it has built the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Mono's Binding casts a NULL picture to Image (InvalidCastException, and the bindings
        ' after it stay empty) unless NullValue is set; an empty bitmap shows nothing, as .NET does.
        PICTUREPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        SKETCHPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so the managed components are
        ' left alone; components stays Nothing if the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
