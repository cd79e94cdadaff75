''' <summary>
''' Shows the picture of a style, material or company logo (see PhotoStore for where each is kept).
''' LANREROGetPhoto(PicType, Key, Mode, ProgramName) loads it: PicType "P" photo, "S" sketch, "L"
''' company logo; Mode "U" (update) also offers a button that stores a picture file in its place.
''' A missing picture leaves the area blank with the key written in its middle.
''' FullScreen True gives the whole control to the picture (no key bar, no button).
''' </summary>
Public Class Photos
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PanelBar As Panel
    Friend WithEvents lblKey As Label
    Friend WithEvents btnLoad As Button

    Private mFullScreen As Boolean
    Private mPicType As String = "P"
    Private mKey As String = ""
    Private mMode As String = ""
    Private mProgramName As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.PictureBox1 = New PictureBox
        Me.PanelBar = New Panel
        Me.lblKey = New Label
        Me.btnLoad = New Button
        Me.PanelBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = Color.White
        Me.PictureBox1.Dock = DockStyle.Fill
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        '
        'lblKey
        '
        Me.lblKey.Dock = DockStyle.Fill
        Me.lblKey.Name = "lblKey"
        Me.lblKey.TextAlign = ContentAlignment.MiddleLeft
        '
        'btnLoad
        '
        Me.btnLoad.Dock = DockStyle.Right
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New Size(110, 26)
        Me.btnLoad.Text = "Load Picture..."
        Me.btnLoad.Visible = False
        '
        'PanelBar
        '
        Me.PanelBar.Controls.Add(Me.lblKey)
        Me.PanelBar.Controls.Add(Me.btnLoad)
        Me.PanelBar.Dock = DockStyle.Bottom
        Me.PanelBar.Name = "PanelBar"
        Me.PanelBar.Size = New Size(300, 28)
        '
        'Photos
        '
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelBar)
        Me.Name = "Photos"
        Me.Size = New Size(300, 300)
        Me.PanelBar.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Public Property FullScreen() As Boolean
        Get
            Return mFullScreen
        End Get
        Set(ByVal Value As Boolean)
            mFullScreen = Value
            PanelBar.Visible = Not Value
        End Set
    End Property

    ''' <summary>
    ''' Loads and shows the picture of Key. ProgramName is the calling program, either its code
    ''' ("A1100", "A6150", "ZenvoMex") or the host program string ("P=A1100.PUB.AMS2000").
    ''' </summary>
    Public Sub LANREROGetPhoto(ByVal PicType As String, ByVal Key As String, ByVal Mode As String, ByVal ProgramName As String)
        mPicType = PhotoStore.KindOf(PicType, ProgramName)
        mKey = If(Key, "")
        mMode = If(Mode, "").Trim.ToUpper
        mProgramName = If(ProgramName, "")
        lblKey.Text = mKey.Trim
        btnLoad.Visible = (mMode = "U") AndAlso PhotoStore.CanSave(mPicType, mProgramName)
        Dim pic As Image = Nothing
        Try
            pic = ToImage(PhotoStore.GetPicture(mPicType, mKey, mProgramName))
        Catch ex As Exception
            lblKey.Text = mKey.Trim & "  (" & ex.Message & ")"
        End Try
        SetImage(pic)
    End Sub

    Private Sub SetImage(ByVal pic As Image)
        Dim old As Image = PictureBox1.Image
        PictureBox1.Image = pic
        If old IsNot Nothing Then old.Dispose()
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>The picture in the bytes, Nothing for none or for bytes that are not a picture.</summary>
    Private Shared Function ToImage(ByVal Data As Byte()) As Image
        If Data Is Nothing OrElse Data.Length = 0 Then Return Nothing
        Try
            Using ms As New MemoryStream(Data)
                Using img As Image = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            End Using
        Catch ex As ArgumentException
            Return Nothing
        End Try
    End Function

    ' A blank area shows the key.
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBox1.Paint
        If PictureBox1.Image IsNot Nothing OrElse mKey.Trim = "" Then Exit Sub
        Using f As New StringFormat
            f.Alignment = StringAlignment.Center
            f.LineAlignment = StringAlignment.Center
            e.Graphics.DrawString(mKey.Trim, Me.Font, Brushes.Gray, RectangleF.op_Implicit(PictureBox1.ClientRectangle), f)
        End Using
    End Sub

    ' Update mode: a picked picture file becomes the picture of the key.
    Private Sub btnLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoad.Click
        Using dlg As New OpenFileDialog
            dlg.Title = "Picture for " & mKey.Trim
            dlg.Filter = "Pictures|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Dim data As Byte() = File.ReadAllBytes(dlg.FileName)
            Dim pic As Image = ToImage(data)
            If pic Is Nothing Then
                MsgBox(dlg.FileName & " is not a picture.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Try
                If Not PhotoStore.SavePicture(mPicType, mKey, mProgramName, data) Then
                    MsgBox("The picture of " & mKey.Trim & " could not be stored: no such record.", MsgBoxStyle.Exclamation)
                    pic.Dispose()
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("The picture of " & mKey.Trim & " could not be stored: " & ex.Message, MsgBoxStyle.Exclamation)
                pic.Dispose()
                Exit Sub
            End Try
            lblKey.Text = mKey.Trim
            SetImage(pic)
        End Using
    End Sub

End Class
