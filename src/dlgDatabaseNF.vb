''' <summary>
''' Shows part of the ticket database connection setting when it loads, and closes with OK or Cancel
''' as its DialogResult.
''' </summary>
Public Class dlgDatabaseNF

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        OK = True
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        OK = False
        Me.Close()
    End Sub

    Private Sub dlgDatabaseNF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OK = False
        Dim cString As String = My.Settings.TicketDBConnectionString1
        Dim sArr() As String 'To hold the split string
        ' Splits on every "=", so index 2 is the text between the second and third "=", or to the
        ' end; the setting needs at least two "=" signs.
        sArr = cString.Split("=")
        cString = sArr(2)
        ' Strips double quotes around the value before showing it.
        cString = cString.Replace("""", "")
        tbCString.Text = cString
    End Sub
End Class
