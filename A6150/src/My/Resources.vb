Namespace My.Resources

    ''' <summary>A6150's resources (My/Resources.resx, base name A6150.Resources).</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is created on first use and kept in resourceMan, so every later read
                ' reuses the same instance.
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("A6150.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>The default material picture.</summary>
        Friend ReadOnly Property Materials() As System.Drawing.Bitmap
            Get
                ' GetObject returns Nothing when there is no entry named Materials, and the CType
                ' then yields Nothing; an entry of another type would throw InvalidCastException.
                Return CType(ResourceManager.GetObject("Materials"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
