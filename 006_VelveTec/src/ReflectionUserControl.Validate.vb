Partial Public Class ReflectionUserControl

    ''' <summary>
    ''' Mono's ContainerControl.Validate is a stub ("not yet implemented") that raises no Validating
    ''' event, so the note typed in txt_Notes never reaches its binding before EndEdit and Save
    ''' writes the old text. This writes the box's binding first, as Validate does on Windows.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        For Each b As Binding In txt_Notes.DataBindings
            b.WriteValue()
        Next
        Return MyBase.Validate()
    End Function

End Class
