Public Class LANREROCalendar
    Inherits Janus.Windows.CalendarCombo.CalendarCombo

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    <System.ComponentModel.Bindable(True)> _
    Public Property HP3000Date() As String
        Get
            Return If(IsNullDate, "00000000", Format(Me.Value, "yyyyMMdd"))
        End Get
        Set(ByVal value As String)
            Dim d As String

            If value Is Nothing Then Exit Property
            ' Nothing, blank or non-eight-character input leaves Value unchanged.
            If value > " " Then
                If value.Length = 8 Then
                    ' Reorders yyyyMMdd into yyyy-MM-dd, which CDate reads the same whatever the
                    ' culture's date order.
                    d = value.Substring(0, 4) & "-" & value.Substring(4, 2) & "-" & value.Substring(6, 2)
                    ' The host's empty date (00000000) is no date: the box shows none and gives 00000000 back.
                    If Not IsDate(d) Then IsNullDate = True : Exit Property
                    Me.Value = CDate(d)
                End If
            End If
        End Set
    End Property


End Class
