Namespace My

    Partial Friend Class MyApplication

        Private boundForms As New List(Of Form)

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.Idle, AddressOf writeOnChange
        End Sub

        ''' <summary>
        ''' The forms set bound text boxes and then end the edit, which reads the boxes back into
        ''' the row; Mono's binding source does not read them back, so every binding of an open
        ''' form writes its control's value to the row as soon as it changes.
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

        Private Sub writeOnChange(ByVal parent As Control)
            For Each b As Binding In parent.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Next
            For Each c As Control In parent.Controls
                writeOnChange(c)
            Next
        End Sub
    End Class
End Namespace
