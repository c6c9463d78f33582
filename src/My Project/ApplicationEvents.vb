Namespace My

    Partial Friend Class MyApplication

        Private boundForms As New List(Of Form)

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.Idle, AddressOf writeOnChange
        End Sub

        ''' <summary>
        ''' The forms set bound text boxes and then end the edit, which reads the boxes back into
        ''' the row; Mono's binding source does not read them back, so every binding of an open
        ''' form writes its control's value to the row as soon as it changes. Mono's binding source also
        ''' raises CurrentChanged and PositionChanged before the boxes show the new row, so each binding
        ''' manager first shows the new row in its boxes, as Windows does before the forms' handlers run.
        ''' </summary>
        Private Sub writeOnChange(ByVal sender As Object, ByVal e As EventArgs)
            boundForms.RemoveAll(Function(f) f.IsDisposed)
            For Each f As Form In System.Windows.Forms.Application.OpenForms
                If Not boundForms.Contains(f) Then
                    boundForms.Add(f)
                    writeOnChange(f)
                End If
            Next
        End Sub

        ' Friend, so the tests join a form to the shim as the program does.
        Friend Shared Sub writeOnChange(ByVal parent As Control)
            For Each b As Binding In parent.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                AddHandler b.Parse, AddressOf emptyIsNull
                If b.BindingManagerBase IsNot Nothing Then showRowFirst(b.BindingManagerBase)
            Next
            For Each c As Control In parent.Controls
                writeOnChange(c)
            Next
        End Sub

        ''' <summary>
        ''' An empty box writes Null to a date or number column, as on Windows; Mono would parse ""
        ''' as a date of its own, or fail on a number.
        ''' </summary>
        Private Shared Sub emptyIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
            If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
        End Sub

        Private Shared Sub showRowFirst(ByVal manager As BindingManagerBase)
            Dim show As EventHandler = AddressOf showRow
            For Each name As String In New String() {"onCurrentChangedHandler", "onPositionChangedHandler"}
                Dim field As Reflection.FieldInfo = GetType(BindingManagerBase).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim handlers As [Delegate] = field.GetValue(manager)
                If handlers Is Nothing OrElse Not handlers.GetInvocationList()(0).Equals(show) Then field.SetValue(manager, [Delegate].Combine(show, handlers))
            Next
        End Sub

        Private Shared Sub showRow(ByVal sender As Object, ByVal e As EventArgs)
            For Each b As Binding In CType(sender, BindingManagerBase).Bindings
                b.ReadValue()
            Next
        End Sub
    End Class
End Namespace
