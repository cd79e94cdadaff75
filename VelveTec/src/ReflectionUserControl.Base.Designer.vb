Partial Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

End Class
