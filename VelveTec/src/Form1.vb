Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ReflectionUserControl1.HPProgramName = "LJPRNT"
        Me.ReflectionUserControl1.HPWorkMode = "ADD"
        Me.ReflectionUserControl1.ReflectionRunProgram()
    End Sub

    Private Sub ReflectionUserControl1_ProgramRunning() Handles ReflectionUserControl1.ProgramRunning

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the startup folder in a message box on every load.
        MsgBox(System.Windows.Forms.Application.StartupPath)
    End Sub

    Private Sub ButtonBar1_ItemClick(ByVal sender As System.Object, _
                                     ByVal e As Janus.Windows.ButtonBar.ItemEventArgs) _
                                     Handles ButtonBar1.ItemClick

        ' The clicked item's TagString names the host program, which starts in ADD mode with no key
        ' value.
        Me.ReflectionUserControl1.JButnBarItem = e.Item
        Me.ReflectionUserControl1.HPProgramName = e.Item.TagString
        Me.ReflectionUserControl1.HPWorkMode = "ADD"
        Me.ReflectionUserControl1.HPMainFieldValue = Nothing

        Me.ReflectionUserControl1.ReflectionRunProgram()
        ' The control is shown only after the run call returns.
        Me.ReflectionUserControl1.Visible = True

    End Sub
End Class
