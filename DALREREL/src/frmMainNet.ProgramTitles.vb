' Turns a short program code into the display title for that program. A single function holds a
' fixed lookup table and no state, so calls can come in any order. Most titles are the code, a
' hyphen and a description, and any unrecognised code gets one generic title.
Option Strict Off
Option Explicit On
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports System.Configuration.ConfigurationSettings
Imports LANRERO.Tools.FileTools
Imports System.Data.SqlClient

Partial Public Class frmMainNet
    Inherits System.Windows.Forms.Form

#Region " Constants "
    ''' <summary>
    ''' Select Case compares prg with each Case in turn and returns at the first exact match. No
    ''' Case matches Nothing or an empty string, so these go to Case Else and return "New Program".
    ''' For example, "A8400" returns "A8400-Invoicing", and "A8401" returns "New Program".
    ''' </summary>
    Private Function GetHPProgramTitle(ByVal prg As String) As String
        Select Case prg
            ' Each returned title is the program code itself, then a hyphen, then the description.
            ' Callers can therefore show the code and its meaning in one label.
            Case "A1100" : Return "A1100-Style Master"
            Case "A8110" : Return "A8110-Table Maintenance"
            Case "A6150" : Return "A6150-Piece Goods Master"
            Case "A6170" : Return "A6170-Piece Goods Inquiry"
            Case "A6500" : Return "A6500-Piece Goods Purchase"
            Case "A6510" : Return "A6510-Piece Goods Recieving"
            Case "A6000" : Return "A6000-Piece Goods Update"
            Case "A1120" : Return "A1120-Material Cross Reference"
            Case "A1400" : Return "A1400-Style Costing"
            Case "A1110" : Return "A1110-Style Inquiry"
            Case "A5410" : Return "A5410-Style Color Inquiry"
            Case "UTL1200" : Return "UTL1200-Buyer Item Cross Reference"
            Case "A4150" : Return "A4150-Sales Person Maintenance"
            Case "A7100" : Return "A7100-Customer Maintenance"
            Case "AINQ5" : Return "AINQ5-Contact Inquiry"
            Case "A1700" : Return "A1700-EDI Maintenance"
            Case "A2000" : Return "A2000-Order Entry"
            Case "AINQ3" : Return "AINQ3-Order Inquiry"
            Case "A5001" : Return "A5001-Customer PO Inquiry"
            Case "A2100" : Return "A2100-Order Maintenance"
            Case "A2150" : Return "A2150-Customer PO Maintenance"
            Case "A2300" : Return "A2300-Mass Order Select"
            ' The title returned for A2302 starts with "A2300", not with its own code. Splitting
            ' this title at the hyphen gives A2300, so the code passed in cannot be read back from
            ' the title.
            Case "A2302" : Return "A2300-Mass Order Update"
            Case "A5220" : Return "A5220-Allocation Preview"
            Case "A5230" : Return "A5230-Open to Ship Inquiry"
            Case "A5390" : Return "A5390-Style Open To Sell"
            ' A6900 and TELRENOR return the same description, so the title alone cannot tell these
            ' two screens apart.
            Case "A6900" : Return "A6900-Vendor/Contract Maintenance"
            Case "TELRENOR" : Return "TELRENOR-Vendor/Contract Maintenance"
            Case "A3510" : Return "A3510-Contractor Inquiry"
            Case "AINQ2" : Return "AINQ2-Contractor Inquiry"
            Case "A6240" : Return "A6240-WIP Entry"
            Case "A3070" : Return "A3070-CUT Entry"
            ' A3072 also gets a title starting with "A3070", the same prefix as the CUT Entry
            ' title. Only the description tells the two apart.
            Case "A3072" : Return "A3070-CUT Inquiry"
            Case "I3080" : Return "I3080-Contract Entry"
            Case "I3200" : Return "I3200-Contract Receiving"
            Case "I3580" : Return "I3580-Contract Actual Cost"
            Case "I3380" : Return "I3380-Contract Projected Cost"
            Case "A1170" : Return "A1170-Inventory Adjust"
            Case "A3200" : Return "A3200-WIP Receiving"
            Case "AINQ1" : Return "AINQ1-Cut and Sold Inqury"
            Case "B0000" : Return "B0000-Automatic Allocation"
            Case "A9830" : Return "A9830-Picking Ticket Allocation"
            Case "A8400" : Return "A8400-Invoicing"
            Case "A8040" : Return "A8040-Credit Memo Entry"
            Case "A8430" : Return "A8430-Invoice Print"
            Case "AINQ6" : Return "AINQ6-Invoice Inquiry"
            Case "A8900" : Return "A8900-Return Authorization Entry"
            Case "AINQ7" : Return "AINQ7-Credit Memo Inquiry"
            Case "JEINV" : Return "JEINV-Email Invoices"
            ' Every code not listed above lands here. This includes codes that differ from a
            ' listed one only by letter case or added spaces, and it gives all such programs the
            ' same title.
            Case Else
                Return "New Program"
        End Select
    End Function
#End Region

#Region " Private Variables "

#End Region

#Region " Private Procedures "

#End Region

#Region " Overrides "

#End Region

End Class
