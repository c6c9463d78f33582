''' <summary>
''' Answers the modal windows that the program opens while a test drives a form, as a user would.
''' Each message box's text is kept in Messages and the box is answered with Reply, or with its
''' first button (OK, Yes) when Reply is None. A file dialog gets the next name from Files, or Cancel when none is left. Any
''' other dialog goes to Answer (which clicks its buttons), or is cancelled when there is none.
''' Use: <c>Using m As New Modals</c> ... <c>End Using</c>.
''' </summary>
Public NotInheritable Class Modals
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Files As New Queue(Of String)
    Public Reply As DialogResult = DialogResult.None
    Public Answer As Action(Of Form)

    Private ReadOnly _timer As New Timer With {.Interval = 50}
    Private ReadOnly _handled As New HashSet(Of Form)

    Public Sub New(Optional ByVal answer As Action(Of Form) = Nothing)
        Me.Answer = answer
        Application.DoEvents() ' takes a quit an earlier Application.Exit left, which would end the next modal loop at once
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    ''' <summary>The last message box's text.</summary>
    Public ReadOnly Property Last As String
        Get
            Return If(Messages.Count = 0, Nothing, Messages(Messages.Count - 1))
        End Get
    End Property

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse _handled.Contains(f) Then Continue For
            _handled.Add(f)
            AddHandler f.VisibleChanged, Sub() If Not f.Visible Then _handled.Remove(f)
            Dim text As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                Dim buttons As MessageBoxButtons = f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                f.DialogResult = If(Reply <> DialogResult.None, Reply, If(buttons = MessageBoxButtons.YesNo Or buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
            ElseIf f.GetType().Name = "DialogForm" AndAlso FileName(f) IsNot Nothing Then
                If Files.Count = 0 Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    FileName(f).Text = Files.Dequeue()
                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
                End If
            ElseIf Answer IsNot Nothing Then
                Answer(f)
            Else
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ' Mono's file dialog: the one editable combo box of its window is the file name.
    Private Shared Function FileName(ByVal f As Form) As ComboBox
        Return f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) And c.DropDownStyle = ComboBoxStyle.DropDown)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
