Imports Janus.Windows.CalendarCombo
Imports Janus.Windows.CalendarCombo.Design

Partial Public Class RBSCalendar

    <System.ComponentModel.Bindable(True)> _
    Public Property HP3000Date() As String
        Get
            ' 15 March 2024 reads as "20240315".
            Return Format(Me.Value, "yyyyMMdd")
        End Get
        Set(ByVal Value As String)
            If Value Is Nothing Then Exit Property
            ' "20240315" becomes "2024-03-15", which reads the same in every culture; other lengths leave the date unchanged.
            If Value > " " And Value.Length = 8 Then Me.Value = CDate(Value.Substring(0, 4) & "-" & Value.Substring(4, 2) & "-" & Value.Substring(6, 2))
        End Set
    End Property

End Class
