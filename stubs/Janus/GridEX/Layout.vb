' Stand-in for the Janus GridEX layouts, written for this project. A layout is kept as plain XML of
' this stand-in's own making: grid settings, and per table its columns, groups and sort keys.
Imports System.Xml.Linq
Imports System.Reflection

Namespace Janus.Windows.GridEX

    Public Class GridEXLayout
        Implements ICloneable
        Public Property Key As String = ""
        Public Property Description As String = ""
        Public Property IsCurrentLayout As Boolean
        Public Property Tag As Object
        ''' <summary>The layout as XML text (see GridEXLayoutWriter).</summary>
        Public Property LayoutString As String = ""

        Public Sub New()
        End Sub
        Public Sub New(ByVal layoutString As String)
            Me.LayoutString = layoutString
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function
    End Class

    Public Class GridEXLayoutCollection
        Inherits GridEXItemCollection(Of GridEXLayout)

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As GridEXLayout
            Get
                Return Me.FirstOrDefault(Function(l) String.Equals(l.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>Writes a grid's layout to XML and applies XML back to a grid.</summary>
    Friend NotInheritable Class GridEXLayoutWriter
        ''' <summary>
        ''' Only the properties named in these three lists, plus groups, sort keys and child tables,
        ''' are written to the XML; format styles, format conditions, filter conditions and column
        ''' sets are not, whereas a Janus layout keeps them.
        ''' </summary>
        Private Shared ReadOnly GridProps() As String = {"View", "GroupByBoxVisible", "FilterMode", "AllowEdit", "AllowAddNew",
            "AllowDelete", "TotalRow", "GroupTotals", "GroupMode", "AlternatingColors", "ColumnAutoResize", "FrozenColumns",
            "Hierarchical", "HideColumnsWhenGrouped", "AutomaticSort"}
        Private Shared ReadOnly TableProps() As String = {"Key", "Caption", "DataMember", "AllowEdit", "TotalRow"}
        Private Shared ReadOnly ColumnProps() As String = {"Key", "DataMember", "Caption", "Visible", "Width", "Position",
            "FormatString", "AggregateFunction", "TotalFormatString", "EditType", "ColumnType", "ButtonStyle",
            "FilterEditType", "FilterText", "MaxLength", "InputMask", "CardCaption"}

        Public Shared Function Write(ByVal grid As GridEX) As String
            Dim root As New XElement("GridEXLayout")
            WriteProps(root, grid, GridProps)
            root.Add(WriteTable(grid.RootTable))
            Return root.ToString()
        End Function

        Private Shared Function WriteTable(ByVal t As GridEXTable) As XElement
            Dim x As New XElement("Table")
            WriteProps(x, t, TableProps)
            For Each c As GridEXColumn In t.Columns
                Dim cx As New XElement("Column")
                WriteProps(cx, c, ColumnProps)
                x.Add(cx)
            Next
            For Each g As GridEXGroup In t.Groups
                If g.Column IsNot Nothing Then x.Add(New XElement("Group", New XAttribute("Column", g.Column.Key), New XAttribute("SortOrder", g.SortOrder)))
            Next
            For Each s As GridEXSortKey In t.SortKeys
                If s.Column IsNot Nothing Then x.Add(New XElement("SortKey", New XAttribute("Column", s.Column.Key), New XAttribute("SortOrder", s.SortOrder)))
            Next
            For Each ct As GridEXTable In t.ChildTables
                x.Add(WriteTable(ct))
            Next
            Return x
        End Function

        Private Shared Sub WriteProps(ByVal x As XElement, ByVal o As Object, ByVal names() As String)
            For Each n As String In names
                Dim v As Object = o.GetType().GetProperty(n).GetValue(o, Nothing)
                If v IsNot Nothing Then x.Add(New XAttribute(n, v.ToString()))
            Next
        End Sub

        ''' <summary>Applies a layout; text that is not this stand-in's XML is left alone (returns False).</summary>
        Public Shared Function Apply(ByVal grid As GridEX, ByVal text As String) As Boolean
            If text Is Nothing OrElse Not text.TrimStart().StartsWith("<GridEXLayout") Then Return False
            Dim root As XElement = XElement.Parse(text)
            ReadProps(root, grid)
            ' The layout's drop-down grids (<DropDown Key=...><Table .../></DropDown>) are GridEX.DropDowns.
            For Each dx As XElement In root.Elements("DropDown")
                Dim dd As GridEX = grid.DropDowns.FirstOrDefault(Function(d) d.Name = CStr(dx.Attribute("Key")))
                If dd Is Nothing Then
                    dd = New GridEX With {.Name = CStr(dx.Attribute("Key"))}
                    grid.DropDowns.Add(dd)
                End If
                If dx.Element("Table") IsNot Nothing Then ReadTable(dx.Element("Table"), dd.RootTable)
            Next
            Dim tx As XElement = root.Element("Table")
            If tx IsNot Nothing Then ReadTable(tx, grid.RootTable)
            ' A column's DropDown attribute names one of them.
            For Each c As GridEXColumn In grid.RootTable.Columns
                If TypeOf c.DropDown Is String Then c.DropDown = grid.DropDowns.FirstOrDefault(Function(d) d.Name = CStr(c.DropDown))
            Next
            Return True
        End Function

        Private Shared Sub ReadTable(ByVal x As XElement, ByVal t As GridEXTable)
            ReadProps(x, t)
            For Each cx As XElement In x.Elements("Column")
                Dim key As String = CStr(cx.Attribute("Key"))
                Dim c As GridEXColumn = t.Columns.FirstOrDefault(Function(k) k.Key = key)
                If c Is Nothing Then
                    c = New GridEXColumn(key)
                    t.Columns.Add(c)
                End If
                ReadProps(cx, c)
            Next
            t.Groups.Clear()
            For Each gx As XElement In x.Elements("Group")
                Dim c As GridEXColumn = t.Columns(CStr(gx.Attribute("Column")))
                If c IsNot Nothing Then t.Groups.Add(New GridEXGroup(c, CType([Enum].Parse(GetType(SortOrder), CStr(gx.Attribute("SortOrder"))), SortOrder)))
            Next
            t.SortKeys.Clear()
            For Each sx As XElement In x.Elements("SortKey")
                Dim c As GridEXColumn = t.Columns(CStr(sx.Attribute("Column")))
                If c IsNot Nothing Then t.SortKeys.Add(New GridEXSortKey(c, CType([Enum].Parse(GetType(SortOrder), CStr(sx.Attribute("SortOrder"))), SortOrder)))
            Next
            For Each ctx As XElement In x.Elements("Table")
                Dim key As String = CStr(ctx.Attribute("Key"))
                Dim ct As GridEXTable = t.ChildTables(key)
                If ct Is Nothing Then
                    ct = New GridEXTable(key)
                    t.ChildTables.Add(ct)
                End If
                ReadTable(ctx, ct)
            Next
        End Sub

        Private Shared Sub ReadProps(ByVal x As XElement, ByVal o As Object)
            For Each a As XAttribute In x.Attributes()
                Dim p As PropertyInfo = o.GetType().GetProperty(a.Name.LocalName)
                If p Is Nothing OrElse Not p.CanWrite Then Continue For
                Dim v As Object
                If p.PropertyType.IsEnum Then
                    v = [Enum].Parse(p.PropertyType, a.Value)
                Else
                    v = Convert.ChangeType(a.Value, p.PropertyType, Globalization.CultureInfo.InvariantCulture)
                End If
                p.SetValue(o, v, Nothing)
            Next
        End Sub
    End Class
End Namespace
