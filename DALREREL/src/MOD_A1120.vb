' Configures the A1120 grid of style-to-material cross-reference rows and supplies its table name
' and SQL. A1120_GridexView restores the view named in My.Settings.A1120LastView through
' LoadGridLayout. For an empty or "Default" name it styles the grid in code and then saves that
' layout to a file. GridMainSelectCmd runs GetXREF, while GridInfoSelectCmd builds a
' schema-qualified AMS2_XREF query for the current SQL user.
Imports System.Data.SqlClient

Imports RBS.SQL
Imports RBS.General
Imports RBS.Designer
Imports ZenvoMex


Module MOD_A1120
   Public ReadOnly Property GridMainTable() As String

      Get

         Return "STYLES"

      End Get


   End Property

   ''' <summary>
   ''' Editing is switched on first, before either branch applies a layout.
   ''' </summary>
   Public Sub A1120_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)

      GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

' When LoadGridLayout fails, control jumps back here and the view name is read again from
' settings.
AGAIN:

      Dim ViewName As String = My.Settings.A1120LastView.Trim

      ' An empty or "Default" name picks the built-in look; any other trimmed name is treated as a
      ' saved view.
      If ViewName = "" Or ViewName = "Default" Then
         With GridMain
            'Forms Theme
            .ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

            'Row Style
            .RootTable.RowFormatStyle.ForeColor = Color.Black

            'Card Caption
            .CardCaptionFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            .FlatBorderColor = Color.MediumBlue
            .CardCaptionFormatStyle.BackColor = Color.DodgerBlue
            .CardCaptionFormatStyle.Alpha = 100
            .CardCaptionFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha
            .CardCaptionFormatStyle.ForeColor = Color.MediumBlue
            .CardCaptionFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            .CardColumnHeaderFormatStyle.BackColor = Color.FromArgb(202, 228, 255)
            .CardColumnHeaderFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            'Column Headers
            .HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            .FlatBorderColor = Color.MediumBlue
            .RootTable.HeaderFormatStyle.BackColor = Color.DodgerBlue
            .RootTable.HeaderFormatStyle.Alpha = 100
            .RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha
            .RootTable.HeaderFormatStyle.ForeColor = Color.MediumBlue

            'Selected Row Color
            .SelectedFormatStyle.BackColor = Color.Blue

            .GroupByBoxFormatStyle.BackColor = Color.SlateGray

            .GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(177, 182, 199)
            .GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
            .GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            .GroupRowFormatStyle.BackColor = Color.SlateGray
            .GroupRowFormatStyle.ForeColor = Color.Yellow
            .GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

            .AlternatingRowFormatStyle.BackColor = Color.AliceBlue
            .AlternatingColors = True

            .CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.SingleCell
            .View = Janus.Windows.GridEX.View.TableView

            ' Columns are looked up by key, so "Product ID", "Yield" and "Color" must exist in the
            ' bound data; GridInfoSelectCmd produces the first two as aliases.
            .RootTable.Columns("Product ID").Visible = True
            .RootTable.Columns("Product ID").Selectable = True
            .RootTable.Columns("Product ID").CardCaption = True

            ' "###.###" shows at most three decimals with no padding zeros, so 2.5 displays as 2.5
            ' and 1.23456 as 1.235.
            .RootTable.Columns("Yield").FormatString = "###.###"

            'Filtering
            .FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            .FilterRowFormatStyle.BackColor = Color.Yellow
            .FilterRowFormatStyle.ForeColor = Color.Black
            .RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList

            ' This writes MyDocuments\DALREREL\<Tag>.gxl. GridMain.Tag must be set, or Tag.ToString
            ' throws NullReferenceException.
            SaveGridLayout( _
               My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & _
               GridMain.Tag.ToString.Trim & ".gxl", GridMain)


         End With


      Else

         Dim ok As Boolean = LoadGridLayout("A1120", ViewName, GridMain)
         If Not ok Then GoTo AGAIN

      End If
   End Sub

   Public ReadOnly Property GridMainSelectCmd() As String
      Get
         GridMainSelectCmd = "EXEC GetXREF "
      End Get
   End Property

	Public ReadOnly Property GridInfoSelectCmd() As String
		Get
			Dim SQLcmd As String
			Dim User As String
			Dim p As New Profiler
			' The SQL login name becomes the schema prefix; the sa login is mapped to dbo.
			User = Profiler.SQLUserName
			If User = "sa" Then User = "dbo"
			' Doubling ] keeps the name inside one bracketed identifier: a user a]b becomes
			' [a]]b].
			User = User.Replace("]", "]]")

			' QTY-PER-UNIT and UNIT-COST are divided by 100 after casting, so a stored 250 gives a
			' Yield of 2.5 or a cost of 2.50; rows are sorted by product, then group.
			SQLcmd = "SELECT [" & User.Trim & "].AMS2_XREF.[STYLE/CLR] AS [Product ID]," & _
				"[" & User.Trim & "].AMS2_XREF.[FABRIC/CLR] AS [Material ID],[" & User.Trim & "].AMS2_XREF.[FAB-BASE]" & _
				"AS [Group],CAST([" & User.Trim & "].AMS2_XREF.[QTY-PER-UNIT] AS DECIMAL)/100 AS [Yield],CAST([" & User.Trim & "].AMS2_XREF.[UNIT-COST] AS MONEY)/100 AS [Material Cost],[" & User.Trim & "].AMS2_XREF.[MILL-NAME] AS [Vendor]" & _
				"FROM [" & User.Trim & "].AMS2_XREF ORDER BY [" & User.Trim & "].AMS2_XREF.[STYLE/CLR],[" & User.Trim & "].AMS2_XREF.[FAB-BASE]"


			Return SQLcmd
		End Get

	End Property


End Module
