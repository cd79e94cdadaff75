Partial Class VBFORM
    Inherits System.Windows.Forms.Form

    Friend WithEvents BackgroundWorkerODBC As System.ComponentModel.BackgroundWorker
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents txt_ProcessLiteral As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_FactorName As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_AccountType As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Status As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_account_no As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_accountTypeDescr As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txt_Status_descr As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents TaskGrid1 As AltaTec.TaskGrid
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents LanreroCalendar1 As LANREROCalendar
    Friend WithEvents LanreroCalendar2 As LANREROCalendar
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ExToolTip1 As SelmeZo.WinForms.ExControls.ExToolTip
    Friend WithEvents BackgroundWorkerStart As System.ComponentModel.BackgroundWorker
    Friend WithEvents A6910F011 As TELRENOR.A6910F01
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountriesFlagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountriesFlagTableAdapter As TELRENOR.PUBDataSetTableAdapters.CountriesFlagTableAdapter
    Friend WithEvents CountryMultiColumnCombo As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As TELRENOR.PUBDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents CompanyGridEX As Janus.Windows.GridEX.GridEX
    Friend WithEvents UserControlInfoGrid2 As InfoWin.UserControlInfoGrid
End Class
