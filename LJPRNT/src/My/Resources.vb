' The project's resources (My.Resources): the status animation shown while the host is read.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("LJPRNT.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        ''' <summary>An animated GIF, kept as bytes: GDI+ reads a GIF's frames from its stream, which
        ''' stays open with the bitmap.</summary>
        Friend ReadOnly Property status_anim() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(New System.IO.MemoryStream(CType(ResourceManager.GetObject("status_anim"), Byte())))
            End Get
        End Property
    End Module

End Namespace
