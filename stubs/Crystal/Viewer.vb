' A stand-in for CrystalDecisions.Windows.Forms (the Crystal Reports viewer), written for this project.
Imports System.Data
Imports System.Text.RegularExpressions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Shows its report as a plain page: the report's title, its rows in a read-only grid (filtered
    ''' by the selection formula) and the record count. A failure to read the rows is shown on the page.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly page As New System.Windows.Forms.Panel
        Private ReadOnly titleLabel As New System.Windows.Forms.Label
        Private ReadOnly grid As New System.Windows.Forms.DataGridView
        Private ReadOnly statusLabel As New System.Windows.Forms.Label
        Private source As Object
        Private selection As String = ""

        Public Property LogOnInfo As TableLogOnInfos
        ''' <summary>
        ''' DisplayGroupTree, DisplayToolbar and ActiveViewIndex are only stored in this stub; it
        ''' draws no group tree or toolbar, unlike the Crystal viewer, which shows them when these
        ''' are True.
        ''' </summary>
        Public Property DisplayGroupTree As Boolean = True
        Public Property DisplayToolbar As Boolean = True
        Public Property ActiveViewIndex As Integer = -1

        Public Sub New()
            titleLabel.Dock = System.Windows.Forms.DockStyle.Top
            titleLabel.Height = 36
            titleLabel.Font = New Font("Arial", 14, FontStyle.Bold)
            titleLabel.TextAlign = ContentAlignment.MiddleLeft
            titleLabel.ForeColor = Color.Black
            grid.Dock = System.Windows.Forms.DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.RowHeadersVisible = False
            grid.BackgroundColor = Color.White
            grid.BorderStyle = System.Windows.Forms.BorderStyle.None
            AddHandler grid.DataError, Sub(s, e) e.ThrowException = False
            statusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
            statusLabel.Height = 20
            statusLabel.ForeColor = Color.Black
            page.Dock = System.Windows.Forms.DockStyle.Fill
            page.BackColor = Color.White
            page.Padding = New System.Windows.Forms.Padding(12)
            page.Controls.Add(grid)
            page.Controls.Add(titleLabel)
            page.Controls.Add(statusLabel)
            Controls.Add(page)
        End Sub

        ''' <summary>A ReportDocument, or an ICachedReport that makes one.</summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is CrystalDecisions.ReportSource.ICachedReport Then
                    value = DirectCast(value, CrystalDecisions.ReportSource.ICachedReport).CreateReport()
                End If
                source = value
                ShowReport()
            End Set
        End Property

        ''' <summary>A record selection such as {Proc;1.PO-NO} like 'X' AND {Proc;1.QTY}>0.</summary>
        Public Property SelectionFormula As String
            Get
                Return selection
            End Get
            Set(ByVal value As String)
                selection = If(value, "")
                If source IsNot Nothing Then ShowReport()
            End Set
        End Property

        Public Property DisplayStatusBar As Boolean
            Get
                Return statusLabel.Visible
            End Get
            Set(ByVal value As Boolean)
                statusLabel.Visible = value
            End Set
        End Property

        ''' <summary>Reads the report's rows again and redraws.</summary>
        Public Overrides Sub Refresh()
            Dim doc As ReportDocument = TryCast(source, ReportDocument)
            If doc IsNot Nothing Then doc.Refresh()
            ShowReport()
            MyBase.Refresh()
        End Sub

        Private Sub ShowReport()
            Dim doc As ReportDocument = TryCast(source, ReportDocument)
            grid.DataSource = Nothing
            If doc Is Nothing Then
                titleLabel.Text = ""
                statusLabel.Text = ""
                Return
            End If
            titleLabel.Text = doc.Title()
            Try
                Dim view As New DataView(doc.GetData(LogOnInfo))
                If selection.Trim <> "" Then view.RowFilter = ToRowFilter(selection)
                grid.DataSource = view
                grid.AutoResizeColumns(System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells)
                grid.ClearSelection()
                statusLabel.Text = "Records: " & view.Count
            Catch ex As Exception
                statusLabel.Text = ex.Message
            End Try
        End Sub

        ''' <summary>{Table;1.FIELD} becomes [FIELD]; the rest of the formula is read as a RowFilter.</summary>
        Private Shared Function ToRowFilter(ByVal formula As String) As String
            ' Only the {…} field references are rewritten; the rest of a Crystal formula goes to
            ' DataView.RowFilter as it stands, so syntax the two do not share makes the filter
            ' throw and its message lands in the status line, where the Crystal engine would
            ' evaluate the whole formula itself.
            Return Regex.Replace(formula, "\{(?:[^}]*\.)?([^}.]+)\}", " [$1] ").Trim
        End Function
    End Class

End Namespace
