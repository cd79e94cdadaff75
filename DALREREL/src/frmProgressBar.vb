''' <summary>
''' Small window that shows a titled progress bar. Progress, ProgressMax and Title pass straight
''' through to the bar and the label. Setting Progress first calls Application.DoEvents so pending
''' messages run, then stores the value and invalidates the form so it repaints.
''' </summary>
Public Class frmProgressBar

#Region "Properties"


    Public Property Progress() As Integer
        Get
            Return UiProgressBar1.Value
        End Get
        Set(ByVal Value As Integer)
            Application.DoEvents()
            UiProgressBar1.Value = Value
            Invalidate()
        End Set
    End Property

    Public Property ProgressMax() As Integer
        Get
            Return (UiProgressBar1.Maximum)
        End Get
        Set(ByVal Value As Integer)
            UiProgressBar1.Maximum = Value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal Value As String)
            Label1.Text = Value
        End Set
    End Property


#End Region


End Class
