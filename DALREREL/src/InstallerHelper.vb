Imports System.ComponentModel
Imports System.Configuration.Install

''' <summary>
''' RunInstaller(True) lets setup tools such as InstallUtil find this class and run it.
''' </summary>
<RunInstaller(True)> _
Public Class InstallerHelper
   Inherits Installer

   Private components As System.ComponentModel.IContainer
   'Installer1 overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing AndAlso components IsNot Nothing Then
         components.Dispose()
      End If
      MyBase.Dispose(disposing)
   End Sub

   'Required by the Component Designer
   'It can be modified using the Component Designer.  Do not 
   'modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      components = New System.ComponentModel.Container
   End Sub

   Public Sub New()
      MyBase.New()

      'This call is required by the Component Designer.
      InitializeComponent()

      'Add initialization code after the call to InitializeComponent

   End Sub
   Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
      ' The base Install runs nested installers and records state in stateSaver, which Rollback
      ' and Uninstall rely on. Keep this call before any custom steps.
      MyBase.Install(stateSaver)

		Try
		Catch ex As Exception
		End Try

   End Sub


End Class
