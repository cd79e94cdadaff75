''' <summary>
''' Declares a second form class that adds no members or behavior of its own here.
''' </summary>
Public Class Form2

End Class
