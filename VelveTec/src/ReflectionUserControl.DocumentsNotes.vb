' Sets up the document and notes panels of the user control from the current program identifier
' and the main field value, splitting that value into labeled key boxes. SetupDocumentTab fills
' the document keys and shows the report viewer, and the report button copies the keyed text back
' into HPMainFieldValue before ViewTheReports runs. SetupNotesTab fills style and color boxes and
' calls ViewNotes, which loads a style notes row by a 12-character key; the save and add buttons
' write through that same key. It also copies an embedded XML resource to the startup folder and
' declares parameterless delegates.
Imports System.IO
Imports System.Data.OleDb
Imports AltaTec
Imports ZenvoMex
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Janus.Windows.GridEX
Imports System.Xml
Imports System.Reflection

Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region "FOUR KEY FIELDS SETUP FUNCTION FOR ALL PROGRAMS"

    'To fill all the fields based on the program number.
    Protected Sub SetupDocumentTab()

        ' All three key pairs are hidden first so boxes left over from an earlier program do not
        ' stay on screen; only the matching case below shows them again, and the third pair is
        ' never shown here.
        txtKeyItem1.Visible = False
        txtKeyItem2.Visible = False
        txtKeyItem3.Visible = False
        lblKeyItem1.Visible = False
        lblKeyItem2.Visible = False
        lblKeyItem3.Visible = False

        ' In Visual Basic string comparison a Nothing value counts as empty, so an empty or
        ' Nothing main value leaves the panel closed and every key box hidden.
        If HPMainFieldValue > "" Then

            uiPanelDocs.Closed = False

            ' Characters 3 to 7 of the program name pick the layout, so "P=A1400.PUB.AMS2000"
            ' gives "A1400"; a name shorter than 7 characters throws here.
            Select Case PrgName.Substring(2, 5)

                Case "A1400"
                    lblKeyItem1.Text = "Style"
                    lblKeyItem1.Visible = True
                    ' The value is split by fixed width: 8 characters of style, then 4 of color,
                    ' so "STYLE001BLUE" gives "STYLE001" and "BLUE"; a value under 12 characters
                    ' throws.
                    txtKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtKeyItem1.Visible = True
                    lblKeyItem2.Text = "Color"
                    lblKeyItem2.Visible = True
                    txtKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtKeyItem2.Visible = True
                Case "A1900"
                    lblKeyItem1.Text = "Lot No."
                    lblKeyItem1.Visible = True
                    txtKeyItem1.Text = HPMainFieldValue
                    txtKeyItem1.Visible = True
                Case "A3070"
                    lblKeyItem1.Text = "Cut No."
                    lblKeyItem1.Visible = True
                    ' Only the first 5 characters are the cut number, and the value must hold at
                    ' least 5.
                    txtKeyItem1.Text = HPMainFieldValue.Substring(0, 5)
                    txtKeyItem1.Visible = True
                Case "A3072"
                    lblKeyItem1.Text = "Cut No."
                    lblKeyItem1.Visible = True
                    txtKeyItem1.Text = HPMainFieldValue.Substring(0, 5)
                    txtKeyItem1.Visible = True
                Case "I3080"
                    lblKeyItem1.Text = "Contract No."
                    lblKeyItem1.Visible = True
                    txtKeyItem1.Text = HPMainFieldValue.Substring(0, 5)
                    txtKeyItem1.Visible = True
                    lblKeyItem2.Text = "Split No."
                    lblKeyItem2.Visible = True
                    ' A 7-character value splits into a 5-character contract number and a
                    ' 2-character split number, so "1234501" gives "12345" and "01".
                    txtKeyItem2.Text = HPMainFieldValue.Substring(5, 2)
                    txtKeyItem2.Visible = True
                Case "A6500"
                    lblKeyItem1.Text = "PO No."
                    lblKeyItem1.Visible = True
                    txtKeyItem1.Text = HPMainFieldValue
                    txtKeyItem1.Visible = True
                Case "A6510"
                    lblKeyItem1.Text = "PO No."
                    lblKeyItem1.Visible = True
                    txtKeyItem1.Text = HPMainFieldValue
                    txtKeyItem1.Visible = True
                Case "A8900"
                    lblKeyItem1.Text = "RA No."
                    lblKeyItem1.Visible = True
                    txtKeyItem1.Text = HPMainFieldValue
                    txtKeyItem1.Visible = True
                Case "B0000"
                    lblKeyItem1.Text = "PT No."
                    lblKeyItem1.Visible = True
                    ' A single space is shown instead of the main value, so the user must key the
                    ' ticket number; the report button trims for this program, so the lone space
                    ' counts as empty.
                    txtKeyItem1.Text = " "
                    txtKeyItem1.Visible = True
            End Select
            ' The viewer is shown for any program once a main value exists, even when no case
            ' above matched.
            CrystalReportViewer1.Visible = True

        End If
    End Sub

    Private Sub UiButtonReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonReport.Click
        ' The program is taken from HPProgramName here, while the setup above reads PrgName.
        Dim PrgID As String = HPProgramName.Substring(2, 5)
        If PrgID = "A6500" Then
            ' This branch and the B0000 branch trim. The other branches below compare the text as keyed.
            If txtKeyItem1.Text.Trim > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Purchase Order Number and Click on View to your right.")
                Exit Sub
            End If
        ElseIf PrgID = "A6510" Then
            If txtKeyItem1.Text > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Purchase Order Number and Click on View to your right.")
                Exit Sub
            End If
        ElseIf PrgID = "A3072" Then
            If txtKeyItem1.Text > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Cut/Contract Number and Click on View to your right.")
                Exit Sub
            End If
        ElseIf PrgID = "A3070" Then
            If txtKeyItem1.Text > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Cut/Contract Number and Click on View to your right.")
                Exit Sub
            End If
        ElseIf PrgID = "I3080" Then
            If txtKeyItem1.Text > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Contract Number and Click on View to your right.")
                Exit Sub
            End If
        ElseIf PrgID = "A8900" Then
            If txtKeyItem1.Text > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Return Authorization number and Click on View to your right.")
                Exit Sub
            End If
        ElseIf PrgID = "B0000" Then
            If txtKeyItem1.Text.Trim > "" Then
                HPMainFieldValue = txtKeyItem1.Text
            Else
                MsgBox("Please key in a Picking Ticket number and Click on View to your right.")
                Exit Sub
            End If

        End If

        ' Programs not listed above, such as A1400 or A1900, reach this call with HPMainFieldValue
        ' unchanged.
        Call ViewTheReports()

    End Sub

#End Region

#Region "NOTES FIELD SETUP FUNCTION FOR ALL PROGRAMS"

    Private Sub SetupNotesTab()

        ' All note boxes are hidden first; only A1100 and A1400 show style and color again.
        lblNoteItem1.Visible = False
        lblNoteItem2.Visible = False
        lblNoteItem3.Visible = False
        txtNoteItem1.Visible = False
        txtNoteItem2.Visible = False
        txtNoteItem3.Visible = False

        If HPMainFieldValue > "" Then

            Select Case PrgName.Substring(2, 5)

                Case "A1100"
                    lblNoteItem1.Text = "Style"
                    lblNoteItem2.Text = "Color"
                    lblNoteItem1.Visible = True
                    lblNoteItem2.Visible = True
                    txtNoteItem1.Visible = True
                    ' MaxLength matches the key widths of 8 and 4, so typed values fit the key
                    ' that ViewNotes builds.
                    txtNoteItem1.MaxLength = 8
                    txtNoteItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtNoteItem2.Visible = True
                    txtNoteItem2.MaxLength = 4
                    txtNoteItem2.Text = HPMainFieldValue.Substring(8, 4)

                Case "A1400"
                    lblNoteItem1.Text = "Style"
                    lblNoteItem2.Text = "Color"
                    lblNoteItem1.Visible = True
                    lblNoteItem2.Visible = True
                    txtNoteItem1.Visible = True
                    txtNoteItem1.MaxLength = 8
                    txtNoteItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtNoteItem2.Visible = True
                    txtNoteItem2.MaxLength = 4
                    txtNoteItem2.Text = HPMainFieldValue.Substring(8, 4)

            End Select

            ViewNotes()

        End If
    End Sub

    Private Sub ViewNotes()

        ' Both style and color must be non-blank before any lookup is made.
        If txtNoteItem1.Text.Trim = "" Then
            Exit Sub
        End If

        If txtNoteItem2.Text.Trim = "" Then
            Exit Sub
        End If

        If HPProgramName.Trim = "P=A1100.PUB.AMS2000" Or HPProgramName.Trim = "P=A1400.PUB.AMS2000" Then

            'Notes to Style table, only 2 columns, User control binding does not work, doing manually here
            AMS2_STYLES_NETTableAdapter.Connection = New SqlClient.SqlConnection(Profiler.SQLConnection)
            ' LSet pads with spaces or cuts to the given length, so style "AB" and color "RED"
            ' make the key "AB      RED " of exactly 12 characters, the same layout as the main
            ' value.
            AMS2_STYLES_NETTableAdapter.Fill(StyleNotesDataSet.AMS2_STYLES_NET, LSet(txtNoteItem1.Text, 8) & LSet(txtNoteItem2.Text, 4))
            ' The notes panel opens only for these two programs.
            uiPanelNotes.Closed = False

        End If

    End Sub

    ' Save the title notes
    Private Sub AMS2_STYLES_NETBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMS2_STYLES_NETBindingNavigatorSaveItem.Click

        UpdateNotes()


    End Sub

    ' Insert a new record for new title
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        ' A row is inserted only when nothing was loaded for the current key, so a second click
        ' after an existing row was found adds nothing.
        If Me.StyleNotesDataSet.Tables(0).Rows.Count = 0 Then
            AMS2_STYLES_NETTableAdapter.Insert(Me.txt_Notes.Text, LSet(Me.txtNoteItem1.Text, 8) & LSet(Me.txtNoteItem2.Text, 4))
        End If

    End Sub

    Private Sub UpdateNotes()

        ' If control validation fails, nothing is written.
        If Me.Validate Then
            'Required for Privious Notes
            AMS2_STYLES_NETBindingSource.EndEdit()
            ' updating back to the database
            AMS2_STYLES_NETTableAdapter.Update(Me.txt_Notes.Text, LSet(Me.txtNoteItem1.Text, 8) & LSet(Me.txtNoteItem2.Text, 4))

        End If

    End Sub

    ''' <summary>
    ''' Loads an XML document from a resource embedded in this assembly; an unknown resource name
    ''' gives no stream, and the StreamReader constructor then throws, which the caller below
    ''' catches.
    ''' </summary>
    Private Function GetXML(ByVal strIdentifier As String) As System.Xml.XmlDocument

        Dim Result As New XmlDocument
        Dim objReader As System.IO.StreamReader
        objReader = New System.IO.StreamReader( _
        System.Reflection.Assembly.GetExecutingAssembly. _
        GetManifestResourceStream(strIdentifier))

        ' The document is read from the underlying stream, not through the reader's decoding.
        Result.Load(objReader.BaseStream)
        objReader.Close()
        objReader = Nothing

        Return Result

    End Function

    Private Sub SaveXMLFileforRefelection(ByVal ProgramName As String)

        Try

            ' The resource name is the namespace, the trimmed program name and ".xml", so "A1400"
            ' gives "VelveTec.A1400.xml".
            Dim doc As XmlDocument = GetXML("VelveTec." & ProgramName.Trim & ".xml")
            ' The copy lands in the application's startup folder as the trimmed program name plus
            ' ".xml", overwriting any file of that name; any failure, such as a missing resource
            ' or a denied write, is swallowed by the empty Catch, so the caller gets no signal.
            doc.Save(Application.StartupPath & "\" & ProgramName.Trim & ".xml")

        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "CUSTOM EVENTS DECLARED"

    ''' <summary>
    ''' Each delegate takes no arguments, so handlers for these events receive no sender or event
    ''' data.
    ''' </summary>
    Public Delegate Sub ReportCompleteEventHandler()
    Public Delegate Sub LoggedOnEventHandler()
    Public Delegate Sub EndofProgramEventHandler()
    Public Delegate Sub ProgramRunningEventHandler()
    Public Delegate Sub F11keyPressedEventHandler()
    Public Delegate Sub F12keyPressedEventHandler()


#End Region

End Class
