Module MOD_A1100
   ''' <summary>
   ''' Other modules in DALREREL also declare GridMainTable, so any caller outside this module has to
   ''' qualify it with the module name.
   ''' </summary>
   Public ReadOnly Property GridMainTable() As String

      Get

         Return "STYLES"

      End Get

   End Property

   Public Sub A1100_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)

      GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

AGAIN:

      Dim ViewName As String = My.Settings.A1100LastView.Trim

      If ViewName = "" Or ViewName = "Default" Then


         Using gpm As New UCGridProducts
            ' The default view copies the first layout from a new UCGridProducts grid.
            GridMain.LoadLayout(gpm.GridEX1.Layouts(0))
         End Using

      Else
         Dim ok As Boolean = LoadGridLayout("A1100", ViewName, GridMain)
         ' The retry rereads A1100LastView each time, so the loop ends only when the load succeeds
         ' or the setting reads empty or "Default".
         If Not ok Then GoTo AGAIN

      End If

   End Sub

   Public ReadOnly Property GridMainSelectCmd() As String
      Get
         GridMainSelectCmd = "EXEC GetStyleClr"
      End Get
   End Property

End Module
