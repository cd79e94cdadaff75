' Declares private state for a Windows Forms user control: three strings for a select command, a
' table and a program description, another string, and a thread reference; Option Strict Off
' allows late binding and implicit narrowing in this file.
Option Strict Off
Option Explicit On

Imports SyleVio.ClassSQL
Imports ZenvoMex.Profiler
Imports System.Drawing.Printing
Partial Public Class UCGridMain
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Gwhat As String

    Private SelectCommand As String
    Private Table As String
    Private ProgramDescr As String

    Private CmpSQLThread As System.Threading.Thread


#Region "Event Declarations"
#End Region


End Class
