Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

' LANREROPhoto against the stand-in SQL Server (stubs/SqlServer, started by tests/run): one test per
' job — the grid's Photo and Sketch commands, the A1100/A6150 photos, the company logo.
Public Class PhotoTests

    Private Shared Sub PointProfilerAtStandIn()
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        If String.IsNullOrEmpty(port) Then port = "1433"
        ZenvoMex.Profiler.SQLServerName = "127.0.0.1," & port
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        ZenvoMex.Profiler.CurrentCatalog = "HS61"
    End Sub

    ''' <summary>
    ''' Encodes a 40x30 bitmap filled with one solid colour as PNG bytes. Because the colour is
    ''' uniform, reading the pixel at (5,5) later is enough to tell which stored picture is on
    ''' screen.
    ''' </summary>
    Private Shared Function Png(ByVal back As Color) As Byte()
        Using b As New Bitmap(40, 30)
            Using g = Graphics.FromImage(b)
                g.Clear(back)
            End Using
            Using ms As New MemoryStream
                b.Save(ms, ImageFormat.Png)
                Return ms.ToArray()
            End Using
        End Using
    End Function

    ' The picture the window or control shows (Nothing for the blank area).
    Private Shared Function Shown(ByVal c As Control) As Bitmap
        ' Accepts either a Photos control or a window that contains one; First throws if none is
        ' found. The shown Image is cast to Bitmap, and an empty PictureBox yields Nothing, which
        ' the blank-area check relies on.
        Dim p = If(TypeOf c Is LANREROPhoto.Photos, CType(c, LANREROPhoto.Photos), c.Controls.OfType(Of LANREROPhoto.Photos)().First())
        Return CType(p.Controls.OfType(Of PictureBox)().First().Image, Bitmap)
    End Function

    <Fact>
    Public Sub GridPhotoAndSketchShowTheStylePictures()
        PointProfilerAtStandIn()
        ' LSet pads to a fixed width, so the key is the style in 8 characters followed by the
        ' colour in 4: "PT1" becomes "PT1     " and "RED" becomes "RED ", giving the 12-character
        ' key.
        Dim key = LSet("PT1", 8) & LSet("RED", 4)
        Assert.True(LANREROPhoto.PhotoStore.SavePicture("P", key, "A1100", Png(Color.Red)))
        ' The sketch is stored under program A1400 but is still found while HPProgramName stays
        ' A1100, once PictureType is switched to "S".
        Assert.True(LANREROPhoto.PhotoStore.SavePicture("S", key, "A1400", Png(Color.Blue)))
        ' As frmMainNet.ImageContextMenus: Show, then PictureType, then ShowPicture.
        Using f As New LANREROPhoto.FrmMain
            f.HPMainFieldValue = key
            f.HPProgramName = "A1100"
            f.Show()
            ' PictureType is set after Show and before ShowPicture, so ShowPicture reads the type
            ' that was just chosen.
            f.PictureType = "P"
            f.ShowPicture()
            Assert.Equal(Color.Red.ToArgb, Shown(f).GetPixel(5, 5).ToArgb)
            Assert.Equal("A1100 Photo - PT1     RED", f.Text)
            f.PictureType = "S"
            f.ShowPicture()
            Assert.Equal(Color.Blue.ToArgb, Shown(f).GetPixel(5, 5).ToArgb)
            ' A style with no sketch: a blank area.
            f.HPMainFieldValue = LSet("NOSUCH", 8) & LSet("RED", 4)
            f.ShowPicture()
            Assert.Null(Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub A1100AndA6150PhotosShowStyleAndMaterial()
        PointProfilerAtStandIn()
        Dim material = LSet("MAT1", 8) & LSet("BLU", 4)
        Assert.True(LANREROPhoto.PhotoStore.SavePicture("P", material, "A6150", Png(Color.Green)))
        Assert.True(LANREROPhoto.PhotoStore.SavePicture("P", LSet("PT2", 8) & LSet("BLK", 4), "A1100", Png(Color.Yellow)))
        ' A6150F01: no PictureType.
        Using f As New LANREROPhoto.FrmMain
            f.HPMainFieldValue = material
            f.HPProgramName = "A6150"
            f.Show()
            ' With no PictureType set, the A6150 program alone has to lead to the material photo.
            f.ShowPicture()
            Assert.Equal(Color.Green.ToArgb, Shown(f).GetPixel(5, 5).ToArgb)
        End Using
        ' VelveTec's Images tab: the Photos control with the host program string.
        Using host As New Form, p As New LANREROPhoto.Photos With {.FullScreen = False}
            host.Controls.Add(p)
            host.Show()
            ' The last argument here is a host program string rather than a bare program name; it
            ' must resolve to the same A1100 and A6150 pictures that were saved above.
            p.LANREROGetPhoto("P", LSet("PT2", 8) & LSet("BLK", 4), "U", "P=A1100.PUB.AMS2000")
            Assert.Equal(Color.Yellow.ToArgb, Shown(p).GetPixel(5, 5).ToArgb)
            p.LANREROGetPhoto("P", material, "U", "P=A6150.PUB.AMS2000")
            Assert.Equal(Color.Green.ToArgb, Shown(p).GetPixel(5, 5).ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub CompanyLogoComesFromPubCompany()
        PointProfilerAtStandIn()
        Assert.True(LANREROPhoto.PhotoStore.SavePicture("L", "HS61", "ZenvoMex", Png(Color.Purple)))
        ' SavePicture reports False when no company matches the key, so a logo is stored only for
        ' an existing company.
        Assert.False(LANREROPhoto.PhotoStore.SavePicture("L", "NOSUCH", "ZenvoMex", Png(Color.Purple)))
        ' frmAccountSetup's LOGO button: no PictureType, program ZenvoMex.
        Using f As New LANREROPhoto.FrmMain
            f.HPMainFieldValue = "HS61"
            f.HPProgramName = "ZenvoMex"
            f.Show()
            f.ShowPicture()
            Assert.Equal("HS61 - Company Logo", f.Text)
            Assert.Equal(Color.Purple.ToArgb, Shown(f).GetPixel(5, 5).ToArgb)
        End Using
        ' frmCompanyLogo: the Photos control with PicType "L".
        Using host As New Form, p As New LANREROPhoto.Photos
            host.Controls.Add(p)
            host.Show()
            p.LANREROGetPhoto("L", "HS61", "U", "ZenvoMex")
            Assert.Equal(Color.Purple.ToArgb, Shown(p).GetPixel(5, 5).ToArgb)
        End Using
    End Sub

End Class
