''' <summary>
''' Declares a public class whose body defines no fields, properties, methods or events.
''' </summary>
Public Class UCGridCostSheets

End Class
