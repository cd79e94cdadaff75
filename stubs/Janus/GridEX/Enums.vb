' Stand-in for the enums of the Janus GridEX library, written for this project from the values its files use.
Namespace Janus.Windows.GridEX
    Public Enum InheritableBoolean
        [Default] = -1
        [False] = 0
        [True] = 1
    End Enum
    Public Enum TriState
        Empty = 0
        [False] = 1
        [True] = 2
    End Enum
    Public Enum AggregateFunction
        None
        Count
        Sum
        Average
        Min
        Max
    End Enum
    Public Enum AlphaMode
        Opaque
        Transparent
        UseAlpha
        UseTransparent
        AlphaTransparent
        Always
        Translucent
        Low
        Medium
    End Enum
    Public Enum Appearance
        Flat
        Raised
        Sunken
        Manual
    End Enum
    Public Enum BackgroundGradientMode
        None
        Horizontal
        Vertical
    End Enum
    Public Enum BackgroundImageDrawMode
        [Default]
        Tile
        Scaled
        BehindEverything
    End Enum
    Public Enum BorderStyle
        None
        Flat
        FixedSingle
        Fixed3D
        RaisedBevel
        SunkenLight3D
    End Enum
    Public Enum ButtonAppearance
        [Default]
        Flat
        Regular
        Standard
        Std3D
        PopUp
        Skin
        Office2007Professional
    End Enum
    Public Enum ButtonStyle
        NoButton
        ButtonCell
        Ellipsis
        DropDown
        TextBox
        EditBox
        TextBoxAndButton
    End Enum
    Public Enum CellButtonDisplayMode
        Always
        OnHover
        MouseEnter
        MouseOver
    End Enum
    Public Enum CellLayoutMode
        FixedSize
        UseColumnSets
    End Enum
    Public Enum CellSelectionMode
        None
        SingleCell
        EntireRow
    End Enum
    Public Enum ColumnType
        Text
        CheckBox
        Image
        ImageAndText
        Link
    End Enum
    Public Enum ConditionOperator
        Equal = 1
        NotEqual = 2
        GreaterThan = 3
        GreaterThanOrEqualTo = 4
        LessThan = 5
        LessThanOrEqualTo = 6
        Contains = 7
        NotContains = 8
        BeginsWith = 9
        EndsWith = 10
        [Like] = 11
        IsEmpty = 12
        NotIsEmpty = 13
        Between = 14
    End Enum
    Public Enum ControlThemedAreas
        None = 0
        NoAreas = 0
        Borders = 1
        Button = 2
        [Default] = 3
    End Enum
    Public Enum EditType
        [Default]
        NoEdit
        TextBox
        CheckBox
        Combo
        DropDownList
        CalendarCombo
        MultiColumnCombo
    End Enum
    Public Enum FilterEditType
        [Default]
        TextBox
        Combo
        DropDown
        DropDownList
        CheckList
        NoEdit
    End Enum
    Public Enum FilterMode
        None
        Automatic
        Manual
    End Enum
    Public Enum FitColumnsMode
        NoFit
        SizingColumns
        Zooming
    End Enum
    Public Enum FormatMode
        UseIFormattable
        UseStringFormat
        UserDefined
    End Enum
    Public Enum GridArea
        Nowhere = 0
        GroupByBox = 1
        ColumnHeader = 2
        RowHeader = 3
        GroupRow = 4
        TotalRow = 5
        FilterRow = 6
        NewRow = 7
        ' a click on a record's cell: the files test both names for it
        Record = 9
        Cell = 9
    End Enum
    Public Enum GridLineStyle
        Solid
        Dotted
    End Enum
    Public Enum GridLines
        [Default]
        None
        Horizontal
        Vertical
        Both
    End Enum
    Public Enum GroupMode
        [Default]
        Expanded
        Collapsed
        Collapsible
    End Enum
    Public Enum GroupTotals
        [Default]
        Never
        Always
        Automatic
        ExpandedGroup
        ExpandedGroups
        ExpandedAndCollapsedGroups
    End Enum
    Public Enum ImageHorizontalAlignment
        Near
        Center
        Far
    End Enum
    Public Enum NumericEditFormatMask
        General
        Currency
        [Decimal]
        Percent
        Custom
    End Enum
    Public Enum RowType
        Record
        GroupHeader
        GroupFooter
        GroupTotalRow
        TotalRow
        FilterRow
        NewRecord
    End Enum
    Public Enum ScrollBars
        None
        Horizontal
        Vertical
        Both
        Automatic
    End Enum
    Public Enum SelectionMode
        SingleSelection
        MultipleSelection
    End Enum
    Public Enum SortOrder
        None
        Ascending
        Descending
    End Enum
    Public Enum TextAlignment
        Empty
        Near
        Center
        Far
    End Enum
    Public Enum ThemedArea
        None = 0
        Headers = 1
        ScrollBars = 2
        EditControls = 4
        ControlBorder = 8
        CheckBoxes = 16
        All = 31
    End Enum
    Public Enum View
        TableView
        CardView
        SingleCard
    End Enum
    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
        VS2005
    End Enum
End Namespace
