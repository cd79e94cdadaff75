Imports System.Windows.Forms

Public Class frmPicture
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
    Public Property GlobalPicture() As String
        Get
            ' The path is not kept; reading always gives an empty string.
            GlobalPicture = ""
        End Get
        Set(ByVal Value As String)
            ' Nothing or an empty path leaves the current image untouched.
            If Value > "" Then
                PictureBox1.Image = System.Drawing.Image.FromFile(Value)
            End If
        End Set
    End Property

    Private Sub frmPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Me.Close()
    End Sub
End Class
