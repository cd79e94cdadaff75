' Partial form class that declares designer-created controls and private fields for a worker
' thread, a SQL holder, a profiler, an options DataSet and an accounts-database SQL object; the
' constructor builds the controls through InitializeComponent, and Dispose releases the component
' container before the base form cleans up.
Partial Public Class frmAccountSetup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents imlToolbarIcons As System.Windows.Forms.ImageList
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents image_customers As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UiButton1 As Janus.Windows.EditControls.UIButton
    Public WithEvents Label24 As System.Windows.Forms.Label

    Private M_OK As Boolean
    Private RBSSQLThread As System.Threading.Thread                '## SQL THREAD TO CALL STORED PROCEDURE
    Private RBSSQL As SyleVio.ClassSQL                       '## SQL DATASET RETURNED FROM SERVER
    Private PROFILE As New Profiler
    Private UserOptionsDTS As New DataSet
    Private RBSSQLs As New SyleVio.SQL(SyleVio.SQL.DatabaseType.Accounts)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not from the finalizer, and only
        ' when the container was actually created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
