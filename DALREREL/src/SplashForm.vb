Public Class SplashForm

   Public Sub New()
      InitializeComponent()
   End Sub

   ''' <summary>
   ''' The OK button only appears when the form is opened as the About box. It opens modal, owned by
   ''' frm.
   ''' </summary>
   Public Sub ShowAbout(ByVal frm As frmMainNet)
		btnOK.Visible = True
		Me.ShowDialog(frm)
	End Sub

   Private Sub SplashForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

      Dim v As New AssemblyInfo
      LabelVersion2.Text = v.Version
      labelCompany.Text = v.Company
      LabelCopyright.Text = v.Copyright

   End Sub

   Private Sub LabelCopyright_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelCopyright.Click

   End Sub

   Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
		Me.Close()
   End Sub

End Class
