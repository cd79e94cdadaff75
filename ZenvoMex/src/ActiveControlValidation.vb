Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Mono's ContainerControl.Validate does nothing (it logs "not yet implemented"), so the box that
''' still has the focus is not written into its row before a save. The forms and controls that save
''' call this through their own Validate: as .NET's Validate, it raises Validating and Validated on
''' the active control and the controls it sits in, so that their bindings write the value into the row.
''' </summary>
Public Module ActiveControlValidation

    Public Function ValidateActiveControl(ByVal container As ContainerControl) As Boolean
        Dim c As Control = container.ActiveControl
        Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
            c = CType(c, ContainerControl).ActiveControl
        Loop
        Do Until c Is Nothing OrElse c Is container
            If c.CausesValidation Then
                ' Mono's binding writes in its own Validating handler and sets e.Cancel to whether that failed,
                ' which undoes the Cancel of a handler raised before it (.NET's binding only sets it): the
                ' bindings that write on validation wait while Validating is raised and write after it.
                Dim e As New CancelEventArgs
                Dim waiting = c.DataBindings.Cast(Of Binding)().Where(Function(b) b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation).ToList()
                Dim failed As BindingCompleteEventHandler = Sub(b, r) e.Cancel = e.Cancel OrElse r.BindingCompleteState <> BindingCompleteState.Success
                waiting.ForEach(Sub(b) b.DataSourceUpdateMode = DataSourceUpdateMode.Never)
                Try
                    GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
                Finally
                    waiting.ForEach(Sub(b) b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation)
                End Try
                For Each b In waiting
                    AddHandler b.BindingComplete, failed
                    b.WriteValue()
                    RemoveHandler b.BindingComplete, failed
                Next
                If e.Cancel Then Return False
                GetType(Control).GetMethod("OnValidated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
            End If
            c = c.Parent
        Loop
        WriteWaiting(container)
        Return True
    End Function

    ' A binding that waits for Validate (DataSourceUpdateMode.Never, where a form keeps Mono's bindings
    ' from writing an unchanged value on every focus change) writes a value that differs from its row.
    Private Sub WriteWaiting(ByVal parent As Control)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                If b.DataSourceUpdateMode <> DataSourceUpdateMode.Never OrElse b.BindingManagerBase Is Nothing OrElse b.BindingManagerBase.Position < 0 Then Continue For
                Dim rowValue = b.BindingManagerBase.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True).GetValue(b.BindingManagerBase.Current)
                If Convert.ToString(TypeDescriptor.GetProperties(c)(b.PropertyName).GetValue(c)) <> Convert.ToString(rowValue) Then b.WriteValue()
            Next
            WriteWaiting(c)
        Next
    End Sub

End Module
