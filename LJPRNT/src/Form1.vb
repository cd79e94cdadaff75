''' <summary>
''' Entry form of the program, whose shared Main starts the message loop on a single-threaded
''' apartment thread with the default Form1 instance, whose constructor builds its controls through
''' InitializeComponent.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        '
        ' Required for Windows Form Designer support
        '
        InitializeComponent()
    End Sub

    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(My.Forms.Form1)
    End Sub

    Private Sub Ucspd1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ucspd1.Load

    End Sub
End Class
