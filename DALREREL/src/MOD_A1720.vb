' Sets up the A1720 grid over EDI_NRMA_Colors rows and supplies its table name and select command.
' For an empty or "Default" saved view it applies the shared RedGrid styling, sizes columns to
' their content, adds a drop-down filter on Color Code and saves the result. Otherwise it loads
' the named view with LoadGridLayout and rereads the setting on failure.
Imports System.Data.SqlClient

Imports RBS.SQL
Imports RBS.General
Imports Janus.Windows.GridEX
Imports RBS.Designer

Imports ZenvoMex

Imports DALREREL.Global

Module MOD_A1720

	Public ReadOnly Property GridMainTable() As String

		Get

			Return "EDI_NRMA_Colors"

		End Get


	End Property

	Public Sub A1720_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)

		GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

AGAIN:

		Dim ViewName As String = My.Settings.A1720LastView.Trim

		If ViewName = "" Or ViewName = "Default" Then


			With GridMain

				LANRERO.Designer.JanusGrid.RedGrid(GridMain)
				.AutoSizeColumns()

				.RootTable.Columns("Color Code").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList

				' GridMain.Tag must be set, or Tag.ToString throws. The layout is saved to
				' MyDocuments\DALREREL\<Tag>.gxl.
				SaveGridLayout( _
					My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & _
					GridMain.Tag.ToString.Trim & ".gxl", GridMain)


			End With


		Else

			If Not LoadGridLayout("A1720", ViewName, GridMain) Then GoTo AGAIN


		End If


	End Sub


	Public ReadOnly Property GridMainSelectCmd() As String
		Get
			GridMainSelectCmd = "EXEC GetEDI_NRMA_Colors "
		End Get
	End Property


End Module
