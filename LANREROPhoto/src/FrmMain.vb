''' <summary>
''' The picture window: set HPMainFieldValue (the key: 12-character style or material and color,
''' or the company account), HPProgramName (the calling program) and, if wanted, PictureType ("P"
''' photo, "S" sketch, "L" company logo), then Show and ShowPicture. Without a PictureType the window
''' shows the company logo for ZenvoMex and the photo for every other program. It opens in update
''' mode: the Photos control offers to store a picture file in place of the one shown.
''' </summary>
Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Photos1 As Photos

    Private mHPMainFieldValue As String = ""
    Private mHPProgramName As String = ""
    Private mPictureType As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.Photos1 = New Photos
        Me.SuspendLayout()
        '
        'Photos1
        '
        Me.Photos1.Dock = DockStyle.Fill
        Me.Photos1.FullScreen = False
        Me.Photos1.Name = "Photos1"
        '
        'FrmMain
        '
        Me.ClientSize = New Size(640, 520)
        Me.Controls.Add(Me.Photos1)
        Me.Name = "FrmMain"
        Me.Text = "Picture"
        Me.ResumeLayout(False)
    End Sub

    Public Property HPMainFieldValue() As String
        Get
            Return mHPMainFieldValue
        End Get
        Set(ByVal Value As String)
            mHPMainFieldValue = If(Value, "")
        End Set
    End Property

    Public Property HPProgramName() As String
        Get
            Return mHPProgramName
        End Get
        Set(ByVal Value As String)
            mHPProgramName = If(Value, "")
        End Set
    End Property

    Public Property PictureType() As String
        Get
            Return mPictureType
        End Get
        Set(ByVal Value As String)
            mPictureType = If(Value, "")
        End Set
    End Property

    ''' <summary>Loads the picture of HPMainFieldValue into the window and names it in the title.</summary>
    Public Sub ShowPicture()
        Dim kind As String = PhotoStore.KindOf(mPictureType, mHPProgramName)
        Select Case kind
            Case "L"
                Me.Text = mHPMainFieldValue.Trim & " - Company Logo"
            Case "S"
                Me.Text = PhotoStore.ProgramCode(mHPProgramName) & " Sketch - " & mHPMainFieldValue.Trim
            Case Else
                Me.Text = PhotoStore.ProgramCode(mHPProgramName) & " Photo - " & mHPMainFieldValue.Trim
        End Select
        Photos1.LANREROGetPhoto(kind, mHPMainFieldValue, "U", mHPProgramName)
    End Sub

End Class
