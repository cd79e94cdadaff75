' A user control whose designer part holds a Janus status bar and a component container released
' on dispose, plus fields for process state and record positions.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class A6150F01
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, and only if the designer created
        ' it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar

    ''' <summary>
    ''' Starts True, so the control begins in the finished state.
    ''' </summary>
    Dim ProcessFinished As Boolean = True
    Dim AMS2_Rec_Loc, ALNETO_Rec_Loc As Integer
    Dim FabLoc As String = "  "

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
