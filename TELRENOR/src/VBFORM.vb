' Declares the fields of a Windows Forms form built for data-bound editing: docked Janus panels,
' plain and masked edit boxes, and the binding sources, typed datasets and table adapters that
' link controls to data. The constructor runs InitializeComponent. The fields have no
' initializers, so they stay Nothing until something assigns them. Dispose releases the components
' container, then lets the base form clean up.
Imports SyleVio.CSQLDBUtils
Imports System.Data.SqlClient

Partial Public Class VBFORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components whose lifetime is tied to the form; it can be Nothing, which
    ''' Dispose checks before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events; assigning a new instance to
    ''' a field moves those handlers to it.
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
    ''' <summary>
    ''' The navigator, binding source, typed dataset and table adapter here are the parts of the
    ''' standard WinForms binding chain for one table.
    ''' </summary>
    Friend WithEvents ALNETO_VENDORBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ALNETO_VENDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PUBDataSet As TELRENOR.PUBDataSet
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ALNETO_VENDORBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ALNETO_VENDORTableAdapter As TELRENOR.PUBDataSetTableAdapters.ALNETO_VENDORTableAdapter
    Friend WithEvents txt_factor_no As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_address_1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Name As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_address_2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_city As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_state As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_contactName As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_email As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_website As Janus.Windows.GridEX.EditControls.EditBox
    ''' <summary>
    ''' Phone, fax, mobile and zip use masked input, unlike the plain EditBox fields.
    ''' </summary>
    Friend WithEvents txt_phone As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_fax As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_mobile As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_zip As Janus.Windows.GridEX.EditControls.MaskedEditBox
    Friend WithEvents txt_GarmentReg As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txt_policyNo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_workersComp As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Comment As Janus.Windows.GridEX.EditControls.EditBox
    ''' <summary>
    ''' A second typed dataset; the GetStatuses binding source and adapter belong to it, not to
    ''' PUBDataSet.
    ''' </summary>
    Friend WithEvents PUBDataSet1 As TELRENOR.PUBDataSet1
    Friend WithEvents GetStatusesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetStatusesTableAdapter As TELRENOR.PUBDataSet1TableAdapters.GetStatusesTableAdapter
    Friend WithEvents txt_processCode As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_terms As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents DALREREL_Import_BusinessContactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DALREREL_Import_BusinessContactsTableAdapter As TELRENOR.PUBDataSetTableAdapters.DALREREL_Import_BusinessContactsTableAdapter

    ''' <summary>
    ''' Starts True; without the initializer a Boolean field would default to False.
    ''' </summary>
    Private ProcessFinished As Boolean = True
    ''' <summary>
    ''' Integer fields start at 0 until assigned.
    ''' </summary>
    Private AMS2_Rec_Loc As Integer
    Private ALNETO_Rec_Loc As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' With disposing False, managed objects must not be touched, and components may never have
        ' been created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
