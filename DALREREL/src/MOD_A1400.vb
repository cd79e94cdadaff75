' Sets up the A1400 cost-sheet grid and supplies its table name and SQL. A1400_GridexView restores
' the view named in My.Settings.A1400LastView via LoadGridLayout. For an empty or "Default" name
' it copies the first layout designed on a UCGridCostSheets control. GridMainSelectCmd runs
' GetCostSheets; GridInfoSelectCmd returns the same AMS2_XREF query as the A1120 module.
Imports System.Data.SqlClient

Imports RBS.SQL
Imports RBS.General
Imports RBS.Designer
Imports ZenvoMex


Module MOD_A1400

   Public ReadOnly Property GridMainTable() As String

      Get

         Return "STYLES"
      End Get
   End Property
   Public Sub A1400_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)

      GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

AGAIN:

      Dim ViewName As String = My.Settings.A1400LastView.Trim

      If ViewName = "" Or ViewName = "Default" Then

         ' The control is built only to borrow its first layout and is disposed right after the
         ' load.
         Dim gc As New UCGridCostSheets
         GridMain.LoadLayout(gc.GridEX1.Layouts(0))
         gc.Dispose()

      Else

         Dim ok As Boolean = LoadGridLayout("A1400", ViewName, GridMain)
         ' A failed load returns to AGAIN to reread the setting.
         If Not ok Then GoTo AGAIN

      End If

   End Sub
	Public ReadOnly Property GridMainSelectCmd() As String
		Get
			Return "EXEC GetCostSheets "

		End Get

	End Property
	Public ReadOnly Property GridInfoSelectCmd() As String
		Get
			Dim SQLcmd As String
			Dim User As String
			Dim p As New Profiler
			User = Profiler.SQLUserName
			If User = "sa" Then User = "dbo"
			User = User.Replace("]", "]]")

			SQLcmd = "SELECT [" & User.Trim & "].AMS2_XREF.[STYLE/CLR] AS [Product ID]," & _
				"[" & User.Trim & "].AMS2_XREF.[FABRIC/CLR] AS [Material ID],[" & User.Trim & "].AMS2_XREF.[FAB-BASE]" & _
				"AS [Group],CAST([" & User.Trim & "].AMS2_XREF.[QTY-PER-UNIT] AS DECIMAL)/100 AS [Yield],CAST([" & User.Trim & "].AMS2_XREF.[UNIT-COST] AS MONEY)/100 AS [Material Cost],[" & User.Trim & "].AMS2_XREF.[MILL-NAME] AS [Vendor]" & _
				"FROM [" & User.Trim & "].AMS2_XREF ORDER BY [" & User.Trim & "].AMS2_XREF.[STYLE/CLR],[" & User.Trim & "].AMS2_XREF.[FAB-BASE]"


			Return SQLcmd
		End Get
	End Property

End Module
