''' <summary>
''' Lets the user choose a spooled printer and reports the choice back to the caller. On load, an
''' XML device listing in the startup folder is read, and each row of its TEXT table whose first
''' column contains "SPOOLED" becomes a Printers row with a device name and a READY or NOT READY
''' status. The caller reads SelectedPrinter and PrintIt after the form closes, and PrintIt is true
''' only if Print was clicked.
''' </summary>
Public Class frmHPprinter
    Private WillPrint As Boolean = False
    Public ReadOnly Property SelectedPrinter() As String
        Get
            Return txt_Printers.Text
        End Get
    End Property
    Public ReadOnly Property PrintIt() As Boolean
        Get
            Return WillPrint
        End Get
    End Property
    Private Sub frmHPprinter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtsDoc As New DataSet
        dtsDoc.ReadXml(Application.StartupPath & "\SHOWDEV.XML")
        ' Emptied first so that loading the form again does not add the same devices twice.
        PrinterDTS.Tables("Printers").Clear()
        For iRowCtr As Integer = 0 To dtsDoc.Tables("TEXT").Rows.Count - 1
            If dtsDoc.Tables("TEXT").Rows(iRowCtr).Item(0).ToString.Contains("SPOOLED") Then
                Dim drow As DataRow
                drow = PrinterDTS.Tables("Printers").NewRow
                ' The device is the three characters starting at index 2 of the first column, so
                ' text shorter than five characters throws here.
                drow.Item("DEVICE") = dtsDoc.Tables("TEXT").Rows(iRowCtr).Item(0).ToString.Substring(2, 3)
                ' Only the exact value "36" in the fourth column counts as ready, and any other
                ' value gives NOT READY.
                If dtsDoc.Tables("TEXT").Rows(iRowCtr).Item(3) = "36" Then
                    drow.Item("STATUS") = "READY"
                Else
                    drow.Item("STATUS") = "NOT READY"
                End If
                PrinterDTS.Tables("Printers").Rows.Add(drow)
            End If
        Next
    End Sub

    Private Sub btn_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_print.Click
        WillPrint = True
        Me.Close()
    End Sub

    Private Sub txt_Printers_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txt_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Cancel.Click
        WillPrint = False
        Me.Close()
    End Sub
End Class
