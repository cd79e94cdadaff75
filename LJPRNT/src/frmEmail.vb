''' <summary>
''' Dialog that collects an email recipient and subject, exposing both as properties that read and
''' write the text boxes directly, so a caller can fill them before showing the form and read them
''' back after it closes. EmailIt reports how the dialog ended: Send sets the flag True and Cancel
''' sets it False. Closing by any other means leaves the flag unchanged, which is False for a new
''' instance.
''' </summary>
Public Class frmEmail

    Private WillEmail As Boolean = False
    Public Property EmailTo() As String
        Get
            Return txt_EmailTo.Text
        End Get
        Set(ByVal Value As String)
            txt_EmailTo.Text = Value
        End Set
    End Property
    Public Property Subject() As String
        Get
            Return txt_Subject.Text
        End Get
        Set(ByVal Value As String)
            txt_Subject.Text = Value
        End Set
    End Property
    Public ReadOnly Property EmailIt() As Boolean
        Get
            Return WillEmail
        End Get
    End Property

    Private Sub btn_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Send.Click
        WillEmail = True
        Me.Close()

    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        WillEmail = False
        Me.Close()
    End Sub

    Private Sub txt_EmailTo_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txt_EmailTo.EditorButtonClick

    End Sub
End Class
