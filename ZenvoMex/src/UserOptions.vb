''' <summary>
''' Exposes the typed dataset's user-options table under a separate class name; neither this class
''' nor the partial declarations below add any members.
''' </summary>
Public Class UserOptionsTable
    Inherits PUBDataSetUserOptions.UserOptionsDataTable


End Class


Partial Class PUBDataSetUserOptions
    Inherits System.Data.DataSet

    Partial Public Class UserOptionsRow
        Inherits System.Data.DataRow
    End Class

End Class
