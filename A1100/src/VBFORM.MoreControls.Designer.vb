Partial Class VBFORM
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Inv_Total As System.Windows.Forms.LinkLabel
    Friend WithEvents UltraCalcManager1 As Infragistics.Win.UltraWinCalcManager.UltraCalcManager
    Friend WithEvents UserControlInfoGrid2 As InfoWin.UserControlInfoGrid
End Class
