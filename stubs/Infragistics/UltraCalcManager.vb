' A stand-in for Infragistics.Win.UltraWinCalcManager (UltraCalcManager), written for this project.
Imports System.ComponentModel
Imports System.Globalization

Namespace Infragistics.Win.UltraWinCalcManager

    Public Enum CalcErrorIconAlignment
        TopLeft
        TopRight
        MiddleLeft
        MiddleRight
        BottomLeft
        BottomRight
    End Enum

    ''' <summary>A control's calculation settings: its alias, its formula, the property the result goes to.</summary>
    Public Class CalcSettings
        ''' <summary>
        ''' Only the alias, formula and property name are kept; the data type, error-icon alignment
        ''' and value converter arguments are dropped in this stub.
        ''' </summary>
        Public Sub New(ByVal [alias] As String, ByVal dataType As Object, ByVal formula As String, ByVal propertyName As String,
                       ByVal errorIconAlignment As CalcErrorIconAlignment, ByVal valueConverter As Object)
            Me.Alias = [alias]
            Me.Formula = formula
            Me.PropertyName = If(propertyName, "Text")
        End Sub

        Public Property [Alias] As String
        Public Property Formula As String
        Public Property PropertyName As String
    End Class

    ''' <summary>
    ''' Works out the formulas of its controls, such as "[//Inv1] + [//txt_Wip1] - [//txt_Ord1]":
    ''' numbers, + - * / and parentheses over references [//name] to a control's alias or name (within
    ''' ContainingControl). Each change of a registered control's text works them out again.
    ''' </summary>
    Public Class UltraCalcManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly settings As New Dictionary(Of Control, CalcSettings)
        Private initializing As Boolean
        Private calculating As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContainingControl As Control

        Public Sub SetCalcSettings(ByVal control As Control, ByVal calc As CalcSettings)
            If Not settings.ContainsKey(control) Then AddHandler control.TextChanged, AddressOf SourceChanged
            settings(control) = calc
            If Not initializing Then Recalculate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Recalculate()
        End Sub

        Private Sub SourceChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not initializing Then Recalculate()
        End Sub

        ''' <summary>Works out every formula, again while results change (formulas over formulas).</summary>
        Private Sub Recalculate()
            If calculating Then Return
            calculating = True
            Try
                ' Formulas are reworked in up to five passes rather than in dependency order, so a
                ' chain of formulas more than five deep, or a cycle, can stop before the results
                ' settle.
                For pass As Integer = 1 To 5
                    Dim changed As Boolean = False
                    For Each kv In settings
                        If String.IsNullOrEmpty(kv.Value.Formula) Then Continue For
                        Dim text As String
                        Try
                            text = New Parser(kv.Value.Formula, AddressOf ValueOf).Evaluate().ToString(CultureInfo.CurrentCulture)
                        Catch ex As Exception
                            ' A failing formula writes #Error into the target property itself,
                            ' where Infragistics marks the control with an error icon placed by
                            ' its alignment setting.
                            text = "#Error"
                        End Try
                        Dim prop = kv.Key.GetType().GetProperty(kv.Value.PropertyName)
                        If Not String.Equals(CStr(prop.GetValue(kv.Key, Nothing)), text) Then
                            prop.SetValue(kv.Key, text, Nothing)
                            changed = True
                        End If
                    Next
                    If Not changed Then Exit For
                Next
            Finally
                calculating = False
            End Try
        End Sub

        ''' <summary>The number in the referenced control's text (0 when blank).</summary>
        Private Function ValueOf(ByVal reference As String) As Double
            Dim target As Control = Nothing
            For Each kv In settings
                If String.Equals(kv.Value.Alias, reference, StringComparison.OrdinalIgnoreCase) Then target = kv.Key : Exit For
            Next
            If target Is Nothing Then
                For Each kv In settings
                    If String.Equals(kv.Key.Name, reference, StringComparison.OrdinalIgnoreCase) Then target = kv.Key : Exit For
                Next
            End If
            If target Is Nothing AndAlso ContainingControl IsNot Nothing Then
                Dim found As Control() = ContainingControl.Controls.Find(reference, True)
                If found.Length > 0 Then target = found(0)
            End If
            If target Is Nothing Then Throw New ArgumentException("Unknown reference " & reference)
            Dim propName As String = If(settings.ContainsKey(target), settings(target).PropertyName, "Text")
            Dim text As String = CStr(target.GetType().GetProperty(propName).GetValue(target, Nothing))
            Dim v As Double
            If Double.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, v) Then Return v
            Return 0
        End Function

        ''' <summary>expr := term {(+|-) term}; term := factor {(*|/) factor}; factor := number | [//ref] | (expr) | -factor.</summary>
        Private Class Parser
            Private ReadOnly s As String
            Private ReadOnly lookup As Func(Of String, Double)
            Private pos As Integer

            Public Sub New(ByVal formula As String, ByVal lookup As Func(Of String, Double))
                s = formula
                Me.lookup = lookup
            End Sub

            Public Function Evaluate() As Double
                Dim v As Double = Expr()
                SkipSpace()
                If pos < s.Length Then Throw New FormatException("Unexpected " & s.Substring(pos))
                Return v
            End Function

            Private Sub SkipSpace()
                While pos < s.Length AndAlso Char.IsWhiteSpace(s(pos))
                    pos += 1
                End While
            End Sub

            Private Function Expr() As Double
                Dim v As Double = Term()
                Do
                    SkipSpace()
                    If pos < s.Length AndAlso s(pos) = "+"c Then
                        pos += 1 : v += Term()
                    ElseIf pos < s.Length AndAlso s(pos) = "-"c Then
                        pos += 1 : v -= Term()
                    Else
                        Return v
                    End If
                Loop
            End Function

            Private Function Term() As Double
                Dim v As Double = Factor()
                Do
                    SkipSpace()
                    If pos < s.Length AndAlso s(pos) = "*"c Then
                        pos += 1 : v *= Factor()
                    ElseIf pos < s.Length AndAlso s(pos) = "/"c Then
                        pos += 1 : v /= Factor()
                    Else
                        Return v
                    End If
                Loop
            End Function

            Private Function Factor() As Double
                SkipSpace()
                If pos >= s.Length Then Throw New FormatException("Formula ends early")
                Dim c As Char = s(pos)
                If c = "-"c Then
                    pos += 1
                    Return -Factor()
                ElseIf c = "("c Then
                    pos += 1
                    Dim v As Double = Expr()
                    SkipSpace()
                    If pos >= s.Length OrElse s(pos) <> ")"c Then Throw New FormatException("Missing )")
                    pos += 1
                    Return v
                ElseIf c = "["c Then
                    Dim close As Integer = s.IndexOf("]"c, pos)
                    If close < 0 Then Throw New FormatException("Missing ]")
                    Dim name As String = s.Substring(pos + 1, close - pos - 1).Trim.TrimStart("/"c)
                    pos = close + 1
                    Return lookup(name)
                Else
                    Dim start As Integer = pos
                    While pos < s.Length AndAlso (Char.IsDigit(s(pos)) OrElse s(pos) = "."c)
                        pos += 1
                    End While
                    If pos = start Then Throw New FormatException("Unexpected " & c)
                    Return Double.Parse(s.Substring(start, pos - start), CultureInfo.InvariantCulture)
                End If
            End Function
        End Class
    End Class

End Namespace
