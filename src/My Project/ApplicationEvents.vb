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

        Private Shared showing As New HashSet(Of Binding)
        Private Shared positionKept As New HashSet(Of BindingSource)

        ' Friend, so the tests join a form to the shim as the program does.
        Friend Shared Sub writeOnChange(ByVal parent As Control)
            For Each b As Binding In parent.DataBindings
                AddHandler b.Format, AddressOf showWithoutWriting
                AddHandler b.BindingComplete, AddressOf shown
                AddHandler b.Parse, AddressOf parseAsWindows
                ' Mono's Binding drops the formattingEnabled that the designer passes.
                b.FormattingEnabled = True
                If b.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                If b.BindingManagerBase IsNot Nothing Then showRowFirst(b.BindingManagerBase)
                If TypeOf b.DataSource Is BindingSource Then keepPositionInList(b.DataSource)
            Next
            Dim grid As DataGridView = TryCast(parent, DataGridView)
            If grid IsNot Nothing Then
                AddHandler grid.MouseClick, AddressOf headerMakesRowCurrent
                If TypeOf grid.DataSource Is BindingSource Then
                    keepPositionInList(grid.DataSource)
                    showCurrentRow(grid, grid.DataSource)
                End If
            End If
            For Each c As Control In parent.Controls
                writeOnChange(c)
            Next
        End Sub

        ' Mono's grid does not make a row current when its header is clicked, as Windows' does.
        Private Shared Sub headerMakesRowCurrent(ByVal sender As Object, ByVal e As MouseEventArgs)
            Dim grid As DataGridView = sender
            Dim hit As DataGridView.HitTestInfo = grid.HitTest(e.X, e.Y)
            If hit.Type = DataGridViewHitTestType.RowHeader Then makeRowCurrent(grid, hit.RowIndex)
        End Sub

        ' A list filled again makes its first row current before Mono's grid holds it, so the grid
        ' shows no current row; as on Windows, it shows the list's, also when the shim joins it.
        Private Shared Sub showCurrentRow(ByVal grid As DataGridView, ByVal list As BindingSource)
            Dim show As ComponentModel.ListChangedEventHandler = Sub(sender, e)
                                                                     If grid.CurrentCell Is Nothing AndAlso list.Position > -1 AndAlso list.Position < grid.Rows.Count Then makeRowCurrent(grid, list.Position)
                                                                 End Sub
            AddHandler list.ListChanged, show
            show(list, Nothing)
        End Sub

        Private Shared Sub makeRowCurrent(ByVal grid As DataGridView, ByVal index As Integer)
            grid.CurrentCell = grid.Rows(index).Cells(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
        End Sub

        ''' <summary>
        ''' A binding that shows the row in its control writes nothing back until the control shows
        ''' it, as on Windows; else the formatted text (a date cut to the minute) would be written
        ''' into every row shown. A value with no format string is shown through its type converter,
        ''' as on Windows, where Mono would use its full ToString.
        ''' </summary>
        Private Shared Sub showWithoutWriting(ByVal sender As Object, ByVal e As ConvertEventArgs)
            Dim b As Binding = sender
            If b.FormatString = "" AndAlso e.DesiredType Is GetType(String) AndAlso e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
                e.Value = ComponentModel.TypeDescriptor.GetConverter(e.Value).ConvertToString(e.Value)
            End If
            If b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged AndAlso showing.Add(b) Then b.DataSourceUpdateMode = DataSourceUpdateMode.Never
        End Sub

        Private Shared Sub shown(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
            If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso showing.Remove(sender) Then CType(sender, Binding).DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        End Sub

        ''' <summary>
        ''' As on Windows, an empty box writes Null to a date or number column, a number is read with
        ''' the culture's currency sign and separators ("$.00" is 0), and text that is not a value of
        ''' the column is not written. Mono would parse "" as a date of its own, and fail on the rest.
        ''' </summary>
        Private Shared Sub parseAsWindows(ByVal sender As Object, ByVal e As ConvertEventArgs)
            If Not TypeOf e.Value Is String OrElse e.DesiredType Is GetType(String) Then Exit Sub
            Dim number As Decimal
            Dim code As TypeCode = Type.GetTypeCode(e.DesiredType)
            If CStr(e.Value) = "" Then
                e.Value = DBNull.Value
            ElseIf code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal AndAlso Decimal.TryParse(CStr(e.Value), Globalization.NumberStyles.Any, Nothing, number) Then
                e.Value = Convert.ChangeType(number, e.DesiredType)
            End If
        End Sub

        ''' <summary>
        ''' When a filter leaves fewer rows than the current position, Mono's list manager fails on
        ''' the row past the end, and the grid never hears of the filter; so the position first goes
        ''' to the last row, as on Windows. When the current row leaves the list, Mono's grid makes
        ''' current the row after it as counted before it left, one row too far; as on Windows, the
        ''' row that took its place becomes current, and the row passed over is left unchanged. When
        ''' another row takes the current row's place, or the current last row leaves, Mono does not
        ''' tell that the position changed; as on Windows, it is told. A row added by AddNew is made
        ''' current, as on Windows; Mono leaves the position where it was.
        ''' </summary>
        Private Shared Sub keepPositionInList(ByVal source As BindingSource)
            If Not positionKept.Add(source) Then Exit Sub
            Dim manager As BindingManagerBase = source.CurrencyManager
            Dim events As ComponentModel.EventHandlerList = GetType(ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(source)
            Dim key As Object = GetType(BindingSource).GetField("ListChangedEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
            Dim position As Reflection.FieldInfo = GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim wasAt As Integer
            Dim keep As ComponentModel.ListChangedEventHandler = Sub(sender, e)
                                                                     wasAt = manager.Position
                                                                     If e.ListChangedType = ComponentModel.ListChangedType.Reset AndAlso manager.Position >= source.Count Then position.SetValue(manager, source.Count - 1)
                                                                 End Sub
            Dim takeItsPlace As ComponentModel.ListChangedEventHandler = Sub(sender, e)
                                                                             If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso TryCast(source(e.NewIndex), DataRowView)?.IsNew Then manager.Position = e.NewIndex
                                                                             If e.ListChangedType <> ComponentModel.ListChangedType.ItemDeleted Then Exit Sub
                                                                             If manager.Position = e.NewIndex + 1 Then
                                                                                 TryCast(manager.Current, ComponentModel.IEditableObject)?.CancelEdit()
                                                                                 manager.Position = e.NewIndex
                                                                             ElseIf e.NewIndex = wasAt AndAlso (manager.Position = wasAt OrElse (wasAt > 0 AndAlso manager.Position = wasAt - 1)) Then
                                                                                 GetType(CurrencyManager).GetMethod("OnPositionChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(manager, New Object() {EventArgs.Empty})
                                                                             End If
                                                                         End Sub
            events(key) = [Delegate].Combine(keep, events(key), takeItsPlace)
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
            Dim manager As BindingManagerBase = sender
            ' As on Windows, the row shown is in edit: what the boxes write reaches the list (and its
            ' filter) only when the form ends the edit.
            If manager.Position > -1 AndAlso manager.Position < manager.Count Then TryCast(manager.Current, ComponentModel.IEditableObject)?.BeginEdit()
            For Each b As Binding In manager.Bindings
                If manager.Count > 0 Then
                    b.ReadValue()
                Else
                    ' As on Windows, a list with no rows shows nothing in its boxes; Mono leaves them as they were.
                    ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName).SetValue(b.Control, Nothing)
                End If
            Next
        End Sub
    End Class
End Namespace
