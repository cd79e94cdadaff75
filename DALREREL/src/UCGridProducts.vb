Partial Public Class UCGridProducts

    ' UCGridProducts Control
    Public Sub New()
        ' InitializeComponent builds GridEX1 with its single "Products" layout set as the current
        ' layout.
        MyBase.New()

        ' This call is required by the Control Designer.
        InitializeComponent()
    End Sub

End Class
