Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class frmInfoWin
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
    ''' <summary>
    ''' Connection string, dataset, statement and table live on this object, and the InfoWin
    ''' properties below read and write it directly.
    ''' </summary>
    Dim RBSSQL As New SyleVio.SQL()
    Dim MyType As String
    Dim ShowIT As Boolean
    Dim M_OK As Boolean
    Dim IWValue As String
    Dim NoOfCol As Integer = 0
    Dim ProgramN As String
    'Declares the user defined events we will raise
    Public Event OK_Click()
    Public Event Cancel_Click()

    ' Property for SQL Connectionstring (make it as visible as possible)
    Public Property InfoWinConnectionString() As String
        Get
            InfoWinConnectionString = RBSSQL.ConnectionString
        End Get
        Set(ByVal Value As String)
            RBSSQL.ConnectionString = Value
        End Set
    End Property
    ' Property for SQL Dataset (make it as visible as possible)
    Public Property InfoWinDataset() As DataSet
        Get
            InfoWinDataset = RBSSQL._Dataset
        End Get
        Set(ByVal Value As DataSet)
            RBSSQL._Dataset = Value
        End Set
    End Property
    ' Property for SQL Statement (make it as visible as possible)
    Public Property InfoWinSQLStatement() As String
        Get
            InfoWinSQLStatement = RBSSQL.SQLStatement
        End Get
        Set(ByVal Value As String)
            RBSSQL.SQLStatement = Value
        End Set
    End Property
    ' Property for SQL Table (make it as visible as possible)
    Public Property InfoWinTable() As String
        Get
            InfoWinTable = RBSSQL.SQLTable
        End Get
        Set(ByVal Value As String)
            RBSSQL.SQLTable = Value
        End Set
    End Property
    ' Property for check if this form is to be displayed or not
    Public Property InfoWinShow() As Boolean
        Get
            InfoWinShow = ShowIT
        End Get
        Set(ByVal Value As Boolean)
            ShowIT = Value
        End Set
    End Property
    ' Property for the Text or Caption on the form
    Public Property InfoWinText() As String
        Get
            InfoWinText = Me.Text
        End Get
        Set(ByVal Value As String)
            Me.Text = Value
        End Set
    End Property
    ' Property  returnvalue of the information window
    Public Property InfoWinValue() As String
        Get
            InfoWinValue = IWValue
        End Get
        Set(ByVal Value As String)
            IWValue = Value
        End Set
    End Property
    Public Property InfoWinStatusBar() As String
        Get
            InfoWinStatusBar = UiStatusBar1.Panels(0).Text
        End Get
        Set(ByVal Value As String)
            UiStatusBar1.Panels(0).Text = Value
        End Set
    End Property
    Public Property InforWinNoOfCols() As Integer
        Get
            InforWinNoOfCols = NoOfCol
        End Get
        Set(ByVal Value As Integer)
            NoOfCol = Value
        End Set
    End Property
    ' Property to set SQL program name collumn from the Listema table
    Public Property ProgramName() As String
        Get
            ProgramName = ProgramN
        End Get
        Set(ByVal Value As String)
            ProgramN = Value
        End Set
    End Property
    ' Function for to list the SQL informationWindow
    Public Sub ChooseInfo()
        UserControlInfoGrid1.WhatToList = InfoWinTable
        UserControlInfoGrid1.ProgramName = ProgramName
        AddHandler UserControlInfoGrid1.GridDoubleClick, AddressOf GexList_DoubleClick
        UserControlInfoGrid1.LoadPanelInfo()
        ' Cleared before the dialog opens so only OK or a double-click can set it; closing the
        ' window any other way counts as cancel.
        M_OK = False

        ' With an empty grid there is nothing to position on, so the search is skipped.
        If UserControlInfoGrid1.GridEXInfo.RecordCount > 0 Then
            ' ID column will always be the first
            UserControlInfoGrid1.GridEXInfo.MoveFirst()
            ' Finds out were in to list is this for position
            UserControlInfoGrid1.GridEXInfo.Find(UserControlInfoGrid1.GridEXInfo.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Equal, IWValue, 1, 1)
        End If
        If ShowIT Then
            ShowDialog()
        Else
            ' Hidden mode acts as an OK without showing the form, so the current value goes back
            ' to the caller.
            M_OK = True
        End If
        If M_OK Then
            ' With no records the result is blanked rather than left at the value passed in.
            If UserControlInfoGrid1.GridEXInfo.RecordCount <> 0 Then
                UserControlInfoGrid1.ReturnValues()
            Else
                IWValue = ""
            End If
            RaiseEvent OK_Click()
        Else
            ' Cancel always returns an empty value.
            IWValue = ""
            RaiseEvent Cancel_Click()
        End If
        Me.Close()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Buttons are matched by their caption, so renaming "OK" or "CANCEL" stops them from
        ' working. ChooseInfo raises OK_Click or Cancel_Click once the dialog has closed.
        Select Case e.Button.Text
            Case "OK"
                M_OK = True
                Me.Close()
            Case "CANCEL"
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' The double-clicked grid value becomes the result directly.
    ''' </summary>
    Private Sub GexList_DoubleClick(ByVal gridValue As String)
        M_OK = True
        IWValue = gridValue
        Me.Close()
    End Sub

End Class
