Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports Janus.Windows.UI.Dock
Imports System.Data
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.Schedule
Imports Janus.Windows.UI.StatusBar

Public Class UCInfoWin

    ''' <summary>
    ''' Each control instance has its own SQL object, and the InfoWin properties read and write it
    ''' directly.
    ''' </summary>
    Dim RBSSQL As New SyleVio.SQL
    Dim MyType As String
    Dim ShowIT As Boolean
    Dim M_OK As Boolean
    Dim IWValue As String
    ''' <summary>
    ''' Zero means one returned column, because the copy loops run from 0 to NoOfCol inclusive.
    ''' </summary>
    Dim NoOfCol As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The current RBSSQL connection to database.
    ''' </summary>
    ''' <value>The current RBSSQL <see cref="SyleVio.SQL.ConnectionString">connection</see> to database.</value>
    ''' <remarks>Connects to RBSSQL.ConnectionString.</remarks>
    <Category("RBSSQL"), DefaultValue(" "), Description("The current RBSSQL connection to database.")> _
    Public Property InfoWinConnectionString() As String
        Get
            Return RBSSQL.ConnectionString
        End Get
        Set(ByVal Value As String)
            RBSSQL.ConnectionString = Value
        End Set
    End Property

    ''' <summary>
    ''' The current RBSSQL Dataset.
    ''' </summary>
    ''' <value>The current RBSSQL <see cref="System.Data.DataSet">Dataset</see>.</value>
    ''' <remarks>RBSSQL._Dataset contains the data from the <b>SQLTable</b> specified by parameters specified by <b>SQLStatement</b>.</remarks>
    <Category("RBSSQL"), DefaultValue(" "), Description("The current RBSSQL Dataset.")> _
    Public Property InfoWinDataset() As System.Data.DataSet
        Get
            Return RBSSQL._Dataset
        End Get
        Set(ByVal Value As System.Data.DataSet)
            RBSSQL._Dataset = Value
        End Set
    End Property

    ''' <summary>
    ''' The current RBSSQL Transact SQL Statement.
    ''' </summary>
    ''' <value>The current RBSSQL <a href="http://en.wikipedia.org/wiki/Transact-SQL"> Transact SQL Statement</a>.</value>
    <Category("RBSSQL"), DefaultValue(" "), Description("The current RBSSQL Transact SQL Statement.")> _
    Public Property InfoWinSQLStatement() As String
        Get
            Return RBSSQL.SQLStatement
        End Get
        Set(ByVal Value As String)
            RBSSQL.SQLStatement = Value
        End Set
    End Property

    ''' <summary>
    ''' The current RBSSQL table name in the current database.
    ''' </summary>
    ''' <value>The current RBSSQL table name in the current database.</value>
    <Category("RBSSQL"), DefaultValue(" "), Description("The current RBSSQL table name in the current database.")> _
    Public Property InfoWinTable() As String
        Get
            Return RBSSQL.SQLTable
        End Get
        Set(ByVal Value As String)
            RBSSQL.SQLTable = Value
        End Set
    End Property

    ''' <summary>
    ''' Visible or invisible InfoWin
    ''' </summary>
    ''' <value>0|False is the invisible InforWin state.  1|True is the Visible InfoWin state.</value>
    ''' <remarks>By default InfoWin is false.</remarks>
    Public Property InfoWinShow() As Boolean
        Get
            Return ShowIT
        End Get
        Set(ByVal Value As Boolean)
            ShowIT = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the text for InfoWin's title bar.
    ''' </summary>
    ''' <value>The infowin { Text }.</value>
    Public Property InfoWinText() As String
        Get
            Return Text
        End Get
        Set(ByVal Value As String)
            ' This sets the control's own Text property.
            Text = Value
        End Set
    End Property

    ''' <summary>
    ''' The value returned from the Grid and the value to search for in the grid.
    ''' </summary>
    ''' <value>The string value from grid column zero.</value>
    ''' <remarks>The GridEX column 0 (zero) contains the searchable <b>value</b> which is taken from the return parameter form the <b>InfoWinSQLStatement</b>
    ''' The default value is " ".</remarks>
    <Category("RBSInfoWin"), DefaultValue(" "), Description("The value returned from the Grid and the value to search for in the grid.")> _
    Public Property InfoWinValue() As String
        Get
            Return IWValue
        End Get
        Set(ByVal Value As String)
            IWValue = Value
        End Set
    End Property

    ''' <summary>
    ''' The text displayed on the lower status bar.
    ''' </summary>
    ''' <value>The text displayed on the lower status bar.</value>
    ''' <remarks>Default text is " ".</remarks>
    <Category("RBSInfoWin"), DefaultValue(" "), Description("The text displayed on the lower status bar.")> _
    Public Property InfoWinStatusBar() As String
        Get
            Return UiStatusBar1.Text
        End Get
        Set(ByVal Value As String)
            ' This writes straight to the status bar, so the text shows at once.
            UiStatusBar1.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The number of columns from the grid for <b>InfoWinValue</b>.
    ''' </summary>
    ''' <value>The number of columns from the grid for <b>InfoWinValue</b>.</value>
    ''' <remarks>Default is 0 (zero), when the value is 1 then columns 0 (zero) to 1 are returned.  Etc.</remarks>
    <Category("RBSInfoWin"), DefaultValue(" "), Description("The number of columns from the grid for InfoWinValue.")> _
    Public Property InforWinNoOfCols() As Integer
        Get
            Return NoOfCol
        End Get

        Set(ByVal Value As Integer)
            NoOfCol = Value
        End Set
    End Property

    ''' <summary>
    ''' User has pressed the <b>Ok Button</b>, <i>or double clicked a row</i>.
    ''' </summary>
    Public Event OK_Click()
    ''' <summary>
    ''' User has pressed the <b>Cancel Button</b>, <i>or closed the InfoWin form</i>.
    ''' </summary>
    Public Event Cancel_Click()
    ''' <summary>
    ''' InfoWin has now been closed.
    ''' </summary>
    Public Event Closed()
    ''' <summary>
    ''' Establish the grid appearance.
    ''' </summary>
    Private Sub UCInfoWin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GexList.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
        GexList.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        GexList.FlatBorderColor = System.Drawing.Color.MediumBlue
        GexList.RootTable.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 168, 211, 255)
        GexList.RootTable.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        GexList.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        GexList.SelectedFormatStyle.BackColor = System.Drawing.Color.DodgerBlue
        GexList.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.SlateGray
        GexList.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 177, 182, 199)
        GexList.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.SlateGray
        GexList.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        GexList.GroupRowFormatStyle.BackColor = System.Drawing.Color.SlateGray
        GexList.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
        GexList.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsible
        ' This replaces the DarkSeaGreen alternating colour set in InitializeComponent, because
        ' Load runs after it.
        GexList.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 227, 239, 255)
        GexList.AlternatingColors = True
        GexList.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Skin
        GexList.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(255, 177, 182, 199)
        GexList.ControlStyle.ScrollBarColor = System.Drawing.Color.LightSlateGray
        GexList.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
        GexList.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.EntireRow
        ' The first two columns stay fixed during horizontal scrolling, which keeps the leading
        ' key columns in view.
        GexList.FrozenColumns = 2
        GexList.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        GexList.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
    End Sub

    ''' <summary>
    ''' Execute the SQLStatement and get the data from the SQLTable.  Find the value required and make it current.
    ''' </summary>
    ''' <remarks>
    ''' Execute the SQLStatement and get the data from the SQLTable.  Find the value required and make it current.
    ''' Execute the <b>RBSSQL.dbget</b>() method using <i>RBSSQL.flag = "SQL"</i> providing the <b>InfoWinSQLStatement</b> as <i>RBSSQL.SQLStatement</i>.  Pick up the returned table {table|dataset} 
    ''' <i>RBSSQL_Dataset</i> with the table name <i>RBSSQL.SQLTable</i>.
    ''' This table data is placed in to the {InfoWin} Grid.  Each time this {InfoWin} is used a new dataset will be returned.
    ''' The dataset returned from <b>RBSSQL.Dbget</b> is only modified in memory space, and only deleted when <i>RBSSQL.Dispose</i> is executed.
    ''' </remarks>
    ''' <seealso cref="SyleVio.SQL.dbget">RBSSQL - database retreival</seealso>
    ''' <seealso cref="System.Data.DataSet">Dataset</seealso>
    Public Sub ChooseInfo()
        ' The flag is set before dbget on every call so the fetch always runs in "SQL" mode.
        RBSSQL.flag = "SQL"
        RBSSQL.dbget()
        ' DataSource and DataMember must both be set before RetrieveStructure, so the columns are
        ' rebuilt from the table that was just fetched.
        GexList.DataSource = RBSSQL._Dataset
        GexList.DataMember = RBSSQL.SQLTable
        GexList.RetrieveStructure()

        ' Set GridEX to List View.
        GexList.View = Janus.Windows.GridEX.View.TableView
        ' M_OK is reset on every call so an accept from an earlier double-click does not carry
        ' over.
        M_OK = False
        ' The search only runs when rows exist, so an empty result never searches column 0.
        If GexList.RecordCount > 0 Then
            ' Moving to the first row before Find makes the search start from the top on every
            ' call.
            GexList.MoveFirst()
            ' Column 0 is the only column searched, so the lookup key has to be the first column
            ' returned by the statement.
            GexList.Find(GexList.RootTable.Columns.Item(0), ConditionOperator.Equal, IWValue, 1, 1)
        End If
        If ShowIT Then
            Visible = True
            Exit Sub
        Else
            ' With ShowIT False the current row is accepted at once, with no user action, and
            ' OK_Click is raised from within this call.
            M_OK = True
        End If
        If M_OK Then
            ' A nonzero count converts to True, so an empty result returns an empty value instead
            ' of reading a missing row.
            If GexList.RecordCount Then
                ' IWValue still holds the search value here, so it must be cleared before
                ' appending or the result would start with it.
                IWValue = ""
                ' The loop is inclusive, so NoOfCol 0 returns column 0 only and NoOfCol 2 joins
                ' columns 0, 1 and 2 with no separator, e.g. "AB" and "12" become "AB12".
                For i As Integer = 0 To NoOfCol
                    IWValue &= GexList.GetValue(i)
                Next
            Else
                IWValue = ""
            End If
            RaiseEvent OK_Click()
        Else
            IWValue = ""
            RaiseEvent Cancel_Click()
        End If
    End Sub

    Private Sub GexList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GexList.DoubleClick
        ' Marks the selection as accepted before the host is told through OK_Click.
        M_OK = True
        ' Cleared first so the returned value does not begin with the value that was searched for.
        IWValue = ""
        ' Same inclusive range as in ChooseInfo: NoOfCol + 1 leading columns of the current row
        ' are joined into IWValue.
        For i As Integer = 0 To NoOfCol
            IWValue &= GexList.GetValue(i)
        Next
        RaiseEvent OK_Click()

    End Sub
End Class 'UCInfoWin
