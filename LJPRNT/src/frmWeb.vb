' Shows a spooled file as a PDF and deletes that PDF once the form closes. The caller calls
' LoadPDF, which builds the path, points the browser at it and shows the form, and FileToView
' exposes the same path. Under Mono, the page text is pulled from the PDF file and shown in a text
' box laid over the browser. On closing, the browser is disposed, and after closing the file is
' deleted, with errors in either step ignored.
Imports System.IO

Public Class FrmWeb
    Private FileName As String

    Public Property FileToView() As String
        Get
            Return FileName
        End Get
        Set(ByVal value As String)
            FileName = value
        End Set
    End Property

    Private Sub FrmWeb_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Pending messages are processed before the delete is attempted.
        Application.DoEvents()
        Try
            If IO.File.Exists(FileName) Then
                IO.File.Delete(FileName)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmWeb_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            WebBrowser1.Dispose()
        Catch ex As Exception

        End Try
        Application.DoEvents()
    End Sub

    Private Sub FrmWeb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Sub LoadPDF(ByVal SpoolID As String, ByVal SpoolName As String)
        Me.Text = SpoolName
        ' For example, SpoolID "#123 " and SpoolName "RPT" give startup folder\123_RPT.pdf,
        ' because the first character of the ID is dropped and both parts are trimmed.
        FileName = Application.StartupPath & "\" & SpoolID.Substring(1).Trim & "_" & SpoolName.Trim & ".pdf"
        WebBrowser1.Navigate(New Uri(FileName))
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ShowPdfText()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Mono's WebBrowser has no engine to show a PDF, so the text of its pages is shown instead.
    ''' </summary>
    Private Sub ShowPdfText()
        ' ISO-8859-1 maps each byte to exactly one character, so binary stream data cannot fail to
        ' decode.
        Dim pdf = IO.File.ReadAllText(FileName, System.Text.Encoding.GetEncoding(28591))
        Dim pages As New System.Text.StringBuilder
        ' Captures the literal string before each Tj operator, allowing backslash-escaped
        ' characters, and also matches each page object so the pages can be separated.
        For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(pdf, "\((?<t>(?:\\.|[^\\)])*)\) Tj|/Type /Page\b")
            ' Escapes are undone by keeping the character after each backslash, so "\(" becomes
            ' "(", and each page match adds a line of 80 dashes.
            pages.AppendLine(If(m.Groups("t").Success, System.Text.RegularExpressions.Regex.Replace(m.Groups("t").Value, "\\(.)", "$1"), New String("-"c, 80)))
        Next
        Dim view As New TextBox With {.Name = "PdfText", .Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
                                      .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = pages.ToString()}
        Controls.Add(view)
        ' Brought to the front so the docked text box covers the browser.
        view.BringToFront()
    End Sub

End Class
