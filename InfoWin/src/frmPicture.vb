' Displays a picture loaded from a file path and closes when the form or picture is clicked.
' Assigning GlobalPicture swaps in the new image and disposes the previous one, and closing the
' form disposes whatever image remains.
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
            GlobalPicture = ""
        End Get
        Set(ByVal Value As String)
            If Value > "" Then
                ' The old image is kept here so it is disposed only after the new image is in
                ' place.
                Dim oldImage As System.Drawing.Image = PictureBox1.Image
                PictureBox1.Image = System.Drawing.Image.FromFile(Value)
                If Not oldImage Is Nothing Then oldImage.Dispose()
            End If
        End Set
    End Property

    Private Sub frmPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub frmPicture_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Not PictureBox1.Image Is Nothing Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If
    End Sub
End Class
