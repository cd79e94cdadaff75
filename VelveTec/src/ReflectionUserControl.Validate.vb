Partial Public Class ReflectionUserControl

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

End Class
