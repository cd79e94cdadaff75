''' <summary>
''' Hosts ReflectionUserControl1. It disconnects the control when its program ends, which also
''' closes the window, and disconnects it again whenever the window closes.
''' </summary>
Public Class frmReflection

    Private Sub ReflectionUserControl1_EndofProgram() Handles ReflectionUserControl1.EndofProgram
        ReflectionUserControl1.ReflectionDisconnect()
        Me.Close()
    End Sub

    Private Sub frmReflection_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ReflectionUserControl1.ReflectionDisconnect()
    End Sub
End Class
