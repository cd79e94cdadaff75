' A stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports), written for this project.
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' A report: its rows come either from SetDataSource or, as a Crystal report bound to stored
    ''' procedures does, from its first table's procedure, run with the report's parameter values on
    ''' the database of the log-on applied to that table (or given to the viewer).
    ''' </summary>
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly parameterValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private dataSource As DataTable
        Private fetched As DataTable

        Public ReadOnly Property Database As New Database
        Public ReadOnly Property Subreports As New Subreports
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property SummaryInfo As New SummaryInfo
        Public Property FileName As String = ""

        ''' <summary>The stand-in reads no layout from the file; it only checks that the file is there.</summary>
        Public Overridable Sub Load(ByVal filename As String)
            If Not IO.File.Exists(filename) Then Throw New IO.FileNotFoundException("Load report failed.", filename)
            Me.FileName = filename
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            parameterValues(name) = val
            fetched = Nothing
        End Sub

        ''' <summary>Takes a DataTable, the first table of a DataSet, or a DataView.</summary>
        Public Sub SetDataSource(ByVal val As Object)
            If TypeOf val Is DataSet Then
                dataSource = DirectCast(val, DataSet).Tables(0)
            ElseIf TypeOf val Is DataView Then
                dataSource = DirectCast(val, DataView).ToTable()
            Else
                dataSource = DirectCast(val, DataTable)
            End If
        End Sub

        ''' <summary>Drops the rows read from the database, so that they are read again.</summary>
        Public Overridable Sub Refresh()
            fetched = Nothing
        End Sub

        ''' <summary>
        ''' Stands for the table list of the report's layout: the report reads the named stored
        ''' procedure (Crystal names it "Proc;1"), passing the named report parameters to it.
        ''' </summary>
        Protected Sub DefineTable(ByVal procedure As String, ByVal ParamArray parameterNames() As String)
            Database.Tables.Add(New Table(procedure, parameterNames))
        End Sub

        ''' <summary>The title the viewer shows.</summary>
        Friend Function Title() As String
            If Not String.IsNullOrEmpty(SummaryInfo.ReportTitle) Then Return SummaryInfo.ReportTitle
            If FileName <> "" Then Return IO.Path.GetFileNameWithoutExtension(FileName)
            Return Me.GetType().Name
        End Function

        ''' <summary>The report's rows; logOn is the viewer's list, used where no table has its own.</summary>
        Friend Function GetData(ByVal logOn As TableLogOnInfos) As DataTable
            If dataSource IsNot Nothing Then Return dataSource
            If fetched IsNot Nothing Then Return fetched
            If Database.Tables.Count = 0 Then Return New DataTable
            Dim tbl As Table = Database.Tables(0)
            Dim info As TableLogOnInfo = tbl.LogOnInfo
            If info Is Nothing AndAlso logOn IsNot Nothing Then
                For Each i As TableLogOnInfo In logOn
                    If info Is Nothing OrElse String.Equals(i.TableName, tbl.Name, StringComparison.OrdinalIgnoreCase) Then info = i
                Next
            End If
            If info Is Nothing Then Throw New InvalidOperationException("Database logon failed: no log-on for table " & tbl.Name)
            Dim procedure As String = If(String.IsNullOrEmpty(tbl.Location), tbl.Name, tbl.Location).Split(";"c)(0)
            Using cn As New SqlConnection(info.ConnectionInfo.ConnectionString())
                Using cmd As New SqlCommand(procedure, cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    For Each p As String In tbl.ParameterNames
                        Dim v As Object = Nothing
                        parameterValues.TryGetValue(p, v)
                        cmd.Parameters.AddWithValue(p, If(v, DBNull.Value))
                    Next
                    Dim result As New DataTable(procedure)
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(result)
                    End Using
                    fetched = result
                End Using
            End Using
            Return fetched
        End Function
    End Class

    ''' <summary>The base of the report classes generated for each report layout.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Private resName As String

        Public Overridable Property ResourceName As String
            Get
                Return If(resName, Me.GetType().Name & ".rpt")
            End Get
            Set(ByVal value As String)
                resName = value
            End Set
        End Property
    End Class

    Public Class SummaryInfo
        Public Property ReportTitle As String
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits System.Collections.ObjectModel.Collection(Of Table)
    End Class

    Public Class Table
        Friend ReadOnly ParameterNames As String()
        Friend LogOnInfo As TableLogOnInfo

        Friend Sub New(ByVal name As String, ByVal parameterNames As String())
            Me.Name = name
            Me.Location = name
            Me.ParameterNames = parameterNames
        End Sub

        Public ReadOnly Property Name As String
        ''' <summary>The procedure read (a trailing ";1" is dropped).</summary>
        Public Property Location As String

        Public Sub ApplyLogOnInfo(ByVal info As TableLogOnInfo)
            LogOnInfo = info
        End Sub
    End Class

    Public Class Subreports
        Inherits System.Collections.ObjectModel.Collection(Of ReportDocument)
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    ''' <summary>The five sections of a plain layout, in Crystal's order.</summary>
    Public Class Sections
        Inherits System.Collections.ObjectModel.Collection(Of Section)
        Public Sub New()
            For Each n As String In {"ReportHeaderSection1", "PageHeaderSection1", "DetailSection1", "ReportFooterSection1", "PageFooterSection1"}
                Add(New Section With {.Name = n})
            Next
        End Sub
    End Class

    Public Class Section
        Public Property Name As String
    End Class

    Public Class FieldDefinition
        Public Property Name As String
    End Class

End Namespace
