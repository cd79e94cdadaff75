''' <summary>
''' Defines a small colour palette and static theme routines that restyle a Janus GridEX grid in
''' blue, red, green or brown. Each public theme method stores the grid in the shared GridMain field
''' and then runs the same private helpers, which all read that field. They turn themed areas off;
''' set header, row, group-by, alternating-row and scroll-bar colours; then apply the column and
''' filter-row settings common to all themes. The four themes assign the same set of properties, so
''' applying one theme after another replaces every value the earlier one set. Within this class the
''' Colors values are used only by the blue theme.
''' </summary>
Public Class LANRERO
Public Class Designer

''' <summary>
''' These are public shared fields, not constants, so any code may reassign them. A change takes
''' effect the next time BlueGrid runs, because the blue helpers read the fields at each call.
''' </summary>
Public Class Colors
    ''' <summary>
    ''' The three-argument FromArgb gives a fully opaque colour, the same as the four-argument form
    ''' with alpha 255 that the other themes use.
    ''' </summary>
    Public Shared LightBlue As Color = Color.FromArgb(168, 211, 255)
    Public Shared LightGrey As Color = Color.FromArgb(177, 182, 199)
    Public Shared VeryLightBlue As Color = Color.FromArgb(227, 239, 255)
End Class

Public Class JanusGrid

    ''' <summary>
    ''' Holds the grid the current theme call is working on; every private helper reads it instead
    ''' of taking a parameter. Each public theme method sets it first, and it keeps pointing at the
    ''' last grid styled. The helpers only work after one of those methods has assigned it, and two
    ''' theme calls running at once on different threads would share it.
    ''' </summary>
    Private Shared GridMain As Janus.Windows.GridEX.GridEX

    ' ---------------------------------------------------------------------------------------------+
    Public Shared Sub BlueGrid(ByVal GridExMain As Janus.Windows.GridEX.GridEX)
        ' ---------------------------------------------------------------------------------------------+
        GridMain = GridExMain

        ' NoXPStyles turns themed areas off. The colour helpers after it each set different
        ' properties, so swapping their order would not change the result.
        NoXPStyles()
        BlueHeader()
        BlueRowFormat()
        BlueGroupBy()
        BlueAlternateRow()
        BlueScrollBar()

        ' ColumnDefaults runs after the styling and sizes columns from the cells present when it
        ' runs, so applying a theme before data is bound measures an empty or partial grid.
        ColumnDefaults()
        FilterDefaults()
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Public Shared Sub RedGrid(ByVal GridExMain As Janus.Windows.GridEX.GridEX)
        ' ---------------------------------------------------------------------------------------------+
        GridMain = GridExMain

        ' This is the same sequence as BlueGrid; only the colour helpers differ, and
        ' ColumnDefaults and FilterDefaults are shared by all four themes.
        NoXPStyles()
        RedHeader()
        RedRowFormat()
        RedGroupBy()
        RedAlternateRow()
        RedScrollBar()

        ColumnDefaults()
        FilterDefaults()
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Public Shared Sub GreenGrid(ByVal GridExMain As Janus.Windows.GridEX.GridEX)
        ' ---------------------------------------------------------------------------------------------+
        GridMain = GridExMain

        NoXPStyles()
        GreenHeader()
        GreenRowFormat()
        GreenGroupBy()
        GreenAlternateRow()
        GreenScrollBar()

        ColumnDefaults()
        FilterDefaults()
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Public Shared Sub BrownGrid(ByVal GridExMain As Janus.Windows.GridEX.GridEX)
        ' ---------------------------------------------------------------------------------------------+
        GridMain = GridExMain

        NoXPStyles()
        BrownHeader()
        BrownRowFormat()
        BrownGroupBy()
        BrownAlternateRow()
        BrownScrollBar()

        ColumnDefaults()
        FilterDefaults()
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub NoXPStyles()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.ThemedAreas = False
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub ColumnDefaults()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.AutoSizeColumns()      ' Sets the column widths to optimized sizes based on cell contents
        GridMain.CellSelectionMode = 0  ' Selects the row and not an individual cell
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub FilterDefaults()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.FilterMode = 2     'Sets the filter mode (value 2)
        ' The yellow filter row with black text is the same in every theme, because FilterDefaults
        ' is the only place it is set.
        GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
        GridMain.FilterRowFormatStyle.ForeColor = Color.Black
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    ' BLUE GRID
    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BlueHeader()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.FlatBorderColor = Color.MediumBlue
        GridMain.BackColor = Color.SlateGray          'this colour shows underneath window corners so make it a dark corner color)

        GridMain.HeaderFormatStyle.Appearance = 1     ' Display button for headers like Windows grid
        ' This uses the shared Colors.LightBlue, the same colour BlueRowFormat uses for selected
        ' rows, so headers and selection match.
        GridMain.RootTable.HeaderFormatStyle.BackColor = LANRERO.Designer.Colors.LightBlue
        GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.MediumBlue

        ' This AliceBlue is replaced by the later CardColumnHeaderFormatStyle.BackColor assignment
        ' in this method, so the grid keeps the 202, 228, 255 colour.
        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.AliceBlue
        GridMain.CardCaptionFormatStyle.Appearance = 1   'sets ability to format 
        GridMain.CardCaptionFormatStyle.BackColor = Color.DodgerBlue
        ' Alpha and BackColorAlphaMode get the same values, 100 and 3, in all four themes.
        GridMain.CardCaptionFormatStyle.Alpha = 100
        GridMain.CardCaptionFormatStyle.BackColorAlphaMode = 3
        GridMain.CardCaptionFormatStyle.ForeColor = Color.MediumBlue
        GridMain.CardCaptionFormatStyle.FontBold = 2

        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.FromArgb(255, 202, 228, 255)   'This is 10% lighter than LightBlue 

        GridMain.CardColumnHeaderFormatStyle.FontBold = 2
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BlueRowFormat()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
        ' Set colors for selected cells
        GridMain.SelectedFormatStyle.BackColor = LANRERO.Designer.Colors.LightBlue
        ' Selected rows show blue text on LightBlue, while ordinary row text stays black from the
        ' line above.
        GridMain.SelectedFormatStyle.ForeColor = Color.Blue
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BlueGroupBy()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.GroupByBoxFormatStyle.BackColor = Color.SlateGray

        ' LightGrey is the same shared colour BlueScrollBar uses for the scroll-bar control
        ' colour.
        GridMain.GroupByBoxInfoFormatStyle.BackColor = LANRERO.Designer.Colors.LightGrey
        GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
        GridMain.GroupByBoxInfoFormatStyle.FontBold = 2

        GridMain.GroupRowFormatStyle.BackColor = Color.SlateGray
        ' Group rows get yellow text on slate gray, the same slate gray as the grid back colour
        ' set in BlueHeader and the group-by box above.
        GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow

        ' GroupMode gets the same value, 2, in all four themes.
        GridMain.GroupMode = 2
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BlueAlternateRow()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.AlternatingRowFormatStyle.BackColor = LANRERO.Designer.Colors.VeryLightBlue
        ' This flag turns alternating row colours on, so the style set above is applied to every
        ' other row.
        GridMain.AlternatingColors = True
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BlueScrollBar()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.ControlStyle.ButtonAppearance = 2
        GridMain.ControlStyle.ControlColor = LANRERO.Designer.Colors.LightGrey   'set scroll thumb here
        GridMain.ControlStyle.ScrollBarColor = Color.LightSlateGray
        GridMain.ControlStyle.ControlTextColor = Color.MediumBlue
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    ' RED GRID
    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub RedHeader()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.FlatBorderColor = Color.DarkRed
        GridMain.BackColor = Color.SlateGray

        GridMain.HeaderFormatStyle.Appearance = 1     ' display button for headers like windows grid
        ' The leading 255 is the alpha channel, so this pink is fully opaque; the same holds for
        ' every four-argument FromArgb in the other themes.
        GridMain.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
        GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed

        ' As in the blue theme, this AliceBlue is overwritten by the second
        ' CardColumnHeaderFormatStyle.BackColor assignment below.
        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.AliceBlue

        ' The red theme reuses the blue theme's card caption settings unchanged: a DodgerBlue
        ' background with bold MediumBlue text.
        GridMain.CardCaptionFormatStyle.Appearance = 1 ' sets ability to format 
        GridMain.CardCaptionFormatStyle.BackColor = Color.DodgerBlue
        GridMain.CardCaptionFormatStyle.Alpha = 100
        GridMain.CardCaptionFormatStyle.BackColorAlphaMode = 3
        GridMain.CardCaptionFormatStyle.ForeColor = Color.MediumBlue
        GridMain.CardCaptionFormatStyle.FontBold = 2

        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.FromArgb(255, 202, 228, 255)   'This is 10% lighter than LightBlue 

        GridMain.CardColumnHeaderFormatStyle.FontBold = 2

    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub RedRowFormat()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
        ' Set colors for selected cells
        GridMain.SelectedFormatStyle.BackColor = Color.Brown
        ' Red selected rows use blue text on brown, while header and control text use DarkRed.
        GridMain.SelectedFormatStyle.ForeColor = Color.Blue
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub RedGroupBy()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)

        ' 187, 176, 180 is also RedScrollBar's control colour, and 135, 118, 122 is shared by the
        ' group-by box, this info text and the group rows.
        GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
        GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
        GridMain.GroupByBoxInfoFormatStyle.FontBold = 2

        GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
        GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow

        GridMain.GroupMode = 2
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub RedAlternateRow()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
        GridMain.AlternatingColors = True
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub RedScrollBar()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.ControlStyle.ButtonAppearance = 2
        GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
        GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
        GridMain.ControlStyle.ControlTextColor = Color.DarkRed
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    ' GREEN GRID
    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub GreenHeader()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.FlatBorderColor = Color.DarkGreen
        GridMain.BackColor = Color.SlateGray          'this colour shows underneath window corners so make it a dark corner color)

        GridMain.HeaderFormatStyle.Appearance = 1     ' Display button for headers like Windows grid
        ' 160, 217, 160 is also used for selected rows and group rows, giving the green theme a
        ' single highlight colour.
        GridMain.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 160, 217, 160)
        GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkGreen

        ' Honeydew is overwritten a few lines below, so card column headers end up with the same
        ' 202, 228, 255 colour as in the other themes.
        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.Honeydew
        GridMain.CardCaptionFormatStyle.Appearance = 1   'sets ability to format 
        GridMain.CardCaptionFormatStyle.BackColor = Color.Green
        GridMain.CardCaptionFormatStyle.Alpha = 100
        GridMain.CardCaptionFormatStyle.BackColorAlphaMode = 3
        ' Only the green and brown themes put white text on a green card caption.
        GridMain.CardCaptionFormatStyle.ForeColor = Color.White
        GridMain.CardCaptionFormatStyle.FontBold = 2

        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.FromArgb(255, 202, 228, 255)   'This is 10% lighter than LightBlue 

        GridMain.CardColumnHeaderFormatStyle.FontBold = 2
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub GreenRowFormat()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

        GridMain.SelectedFormatStyle.BackColor = Color.FromArgb(255, 160, 217, 160)
        GridMain.SelectedFormatStyle.ForeColor = Color.DarkGreen
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub GreenGroupBy()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.GroupByBoxFormatStyle.BackColor = Color.DarkSlateGray

        ' 176, 200, 192 is also GreenScrollBar's control colour.
        GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 176, 200, 192)
        GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.DarkSlateGray
        GridMain.GroupByBoxInfoFormatStyle.FontBold = 2

        GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 160, 217, 160)
        ' Unlike the other three themes, group-row text here is DarkGreen rather than yellow.
        GridMain.GroupRowFormatStyle.ForeColor = Color.DarkGreen

        GridMain.GroupMode = 2
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub GreenAlternateRow()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.AlternatingRowFormatStyle.BackColor = Color.Honeydew
        GridMain.AlternatingColors = True
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub GreenScrollBar()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.ControlStyle.ButtonAppearance = 2
        GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 176, 200, 192)
        GridMain.ControlStyle.ScrollBarColor = Color.DarkSeaGreen
        GridMain.ControlStyle.ControlTextColor = Color.DarkGreen
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    ' BROWN GRID 
    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BrownHeader()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.FlatBorderColor = Color.FromArgb(255, 180, 109, 14)   ' Orange
        GridMain.BackColor = Color.SlateGray          'this colour shows underneath window corners so make it a dark corner color)

        GridMain.HeaderFormatStyle.Appearance = 1     ' Display button for headers like Windows grid
        ' 224, 217, 199 is the header background; the header text on the next line reuses the 180,
        ' 109, 14 of the flat border.
        GridMain.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 224, 217, 199)
        GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.FromArgb(255, 180, 109, 14) ' Orange

        ' This is overwritten below by the shared 202, 228, 255 colour, as in the other themes.
        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.Honeydew
        ' The brown theme's card caption copies the green theme's: a green background with bold
        ' white text.
        GridMain.CardCaptionFormatStyle.Appearance = 1 ' sets ability to format 
        GridMain.CardCaptionFormatStyle.BackColor = Color.Green
        GridMain.CardCaptionFormatStyle.Alpha = 100
        GridMain.CardCaptionFormatStyle.BackColorAlphaMode = 3
        GridMain.CardCaptionFormatStyle.ForeColor = Color.White
        GridMain.CardCaptionFormatStyle.FontBold = 2

        GridMain.CardColumnHeaderFormatStyle.BackColor = Color.FromArgb(255, 202, 228, 255)   'This is 10% lighter than LightBlue 

        GridMain.CardColumnHeaderFormatStyle.FontBold = 2

    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BrownRowFormat()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

        GridMain.SelectedFormatStyle.BackColor = Color.Goldenrod
        GridMain.SelectedFormatStyle.ForeColor = Color.DarkGreen
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BrownGroupBy()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)

        ' Tan sits beside the darker 105, 104, 71, which is used for the group-by box, this info
        ' text, the group rows and BrownScrollBar's control colour.
        GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.Tan
        GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 105, 104, 71)
        GridMain.GroupByBoxInfoFormatStyle.FontBold = 2

        GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)
        GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow

        GridMain.GroupMode = 2
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BrownAlternateRow()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.AlternatingRowFormatStyle.BackColor = Color.FromArgb(255, 241, 237, 228)
        GridMain.AlternatingColors = True
    End Sub


    ' ---------------------------------------------------------------------------------------------+
    Private Shared Sub BrownScrollBar()
        ' ---------------------------------------------------------------------------------------------+
        GridMain.ControlStyle.ButtonAppearance = 2
        GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 105, 104, 71)
        ' The scroll-bar colour and control text repeat the green theme's DarkSeaGreen and
        ' DarkGreen instead of a brown shade.
        GridMain.ControlStyle.ScrollBarColor = Color.DarkSeaGreen
        GridMain.ControlStyle.ControlTextColor = Color.DarkGreen
    End Sub


End Class

End Class
End Class
