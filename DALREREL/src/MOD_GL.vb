''' <summary>
''' Configures the GL grid, whose table name and both select commands all point at GetGLView.
''' GL_GridexView reads the last view name from the registry rather than My.Settings. A named view
''' is restored through LoadGridLayout, retrying from AGAIN when it fails. An empty or "Default"
''' name gets a brown-and-tan style set in code. Unlike A1120, A1720 and A1730, the default branch
''' here writes no layout file.
''' </summary>
Module MOD_GL

   Public ReadOnly Property GridMainTable() As String

      Get
         Return "GetGLView"
      End Get

   End Property


   Public Sub GL_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
      GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

AGAIN:
      ' The GL view name is read with GetSetting (registry section DALREREL\GL), not My.Settings. It
      ' returns "" when missing. Unlike the other modules it isn't trimmed, so " Default" is
      ' treated as a named layout.
      Dim ViewName As String = GetSetting("DALREREL", "GL", "LastView")

      If ViewName = "" Or ViewName = "Default" Then

         With GridMain
            'Forms Theme
            .ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

            'Row Style
            .RootTable.RowFormatStyle.ForeColor = Color.Black

            .HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            .FlatBorderColor = Color.FromArgb(180, 109, 14)

            'Column Headers
            .RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(224, 217, 199)

            ' Both header colours are drawn opaque, so no Alpha blending applies to the header
            ' background or text.
            .RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Opaque
            .RootTable.HeaderFormatStyle.ForeColor = Color.FromArgb(180, 109, 14)
            .RootTable.HeaderFormatStyle.ForeColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Opaque

            'Selected Row Color
            .SelectedFormatStyle.BackColor = Color.Goldenrod

            ' The four-argument FromArgb with alpha 255 is fully opaque, the same colour as
            ' FromArgb(105, 104, 71) used below for the info text and group rows.
            .GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)

            .GroupByBoxInfoFormatStyle.BackColor = Color.Tan
            .GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(105, 104, 71)
            .GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            .GroupRowFormatStyle.BackColor = Color.FromArgb(105, 104, 71)
            .GroupRowFormatStyle.ForeColor = Color.Yellow
            ' Grouped rows start collapsed, so a group must be expanded to see its detail rows.
            .GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

            .AlternatingRowFormatStyle.BackColor = Color.FromArgb(241, 237, 228)
            .AlternatingColors = True

            .FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            .FilterRowFormatStyle.BackColor = Color.Yellow
            .FilterRowFormatStyle.ForeColor = Color.Black

         End With

      Else
            Dim ok As Boolean = LoadGridLayout("GL", ViewName, GridMain)
            If Not ok Then GoTo AGAIN

      End If
   End Sub

   Public ReadOnly Property GridMainSelectCmd() As String
      Get
         Return "EXEC GetGLView"
      End Get

   End Property

   Public ReadOnly Property GridInfoSelectCmd() As String
      Get
         Return "EXEC GetGLView"

      End Get

   End Property

End Module
