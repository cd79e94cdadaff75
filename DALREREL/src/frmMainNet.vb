' Adds to the partial main form class one field that holds a Janus button-bar item, with loose
' type checking turned off.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Janus.Windows.GridEX

Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Starts as Nothing until an item is assigned to it.
    ''' </summary>
    Dim itm As Janus.Windows.ButtonBar.ButtonBarItem

#End Region

End Class
