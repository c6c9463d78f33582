''' <summary>
''' Shows the shared Module1.wAppMessage text, so it must be set before the dialog loads. The user's
''' choice is reported both through DialogResult and through the shared Module1.OK flag, which Load
''' resets to False so that only OK sets it True.
''' </summary>
Public Class dlgGenMsg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Module1.OK = True
        Me.Close()
    End Sub

    Private Sub dlgGenMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Module1.wAppMessage
        Module1.OK = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Module1.OK = False  'For consistency only.
        Me.Close()
    End Sub
End Class
